''' <summary>
''' Checks the Magic Stove window through its grid, combo box and Add button. Stock flattens each
''' stock row to "name amount" text. AddIngredient picks an ingredient by name and adds an amount.
''' The main test starts from the initial stock and checks that supplying what the spaghetti recipe
''' lacks cooks one meal.
''' </summary>
Public Class MagicStoveTests
    Private Shared Function Stock(ByVal form As frmMagicStove) As String()
        ' Cells 0 and 1 hold name and amount, joined into text such as "Flour 4".
        Return (From row In form.dgvMagicStove.Rows.Cast(Of DataGridViewRow)() Select CStr(row.Cells(0).Value) & " " & CStr(row.Cells(1).Value)).ToArray()
    End Function

    Private Shared Sub AddIngredient(ByVal form As frmMagicStove, ByVal name As String, ByVal amount As String)
        ' Single throws unless exactly one item has that name, so a misspelt name fails the test
        ' here.
        form.cbxIngredients.SelectedItem = form.cbxIngredients.Items.Cast(Of IIngredient)().Single(Function(i) i.Name = name)
        form.txtAmount.Text = amount
        form.btnAdd.PerformClick()
    End Sub

    <Fact>
    Public Sub AddingWhatARecipeLacksCooksItAndListsTheMeal()
        Dim form = OpenFromMain(Of frmMagicStove)(Function(m) m.btnMagicStove)
        Assert.Equal({"Flour 4", "Spaghetti 10", "Banana 3"}, Stock(form))
        Assert.Equal({"Apple", "Banana", "Cinnamon", "Egg", "Flour", "Minced meat", "Salt", "Spaghetti", "Tomato"},
                     form.cbxIngredients.Items.Cast(Of IIngredient)().Select(Function(i) i.Name))

        AddIngredient(form, "Minced meat", "1")
        AddIngredient(form, "Tomato", "3")

        ' Trace: adding 1 minced meat and 3 tomato lets one meal cook, taking 5 spaghetti, 3
        ' tomato and 1 minced meat. That leaves Spaghetti 5, and the new rows stay listed at 0.
        Assert.Equal({"Flour 4", "Spaghetti 5", "Banana 3", "Minced meat 0", "Tomato 0"}, Stock(form))
        Dim meal = Assert.Single(form.dgvCookedMeals.Rows.Cast(Of DataGridViewRow)())
        Assert.Equal("Spaghetti", meal.Cells("colMealName").Value)
        Assert.Equal(500, meal.Cells("colMealCalories").Value)
    End Sub

    <Fact>
    Public Sub AnAmountThatIsNoWholeNumberAboveZeroGetsTheErrorMessage()
        Dim form = OpenFromMain(Of frmMagicStove)(Function(m) m.btnMagicStove)

        ' "0" parses as a whole number but is not above zero.
        form.txtAmount.Text = "0"

        Assert.False(form.ValidateChildren())
        Assert.Equal("Please provide a valid amount (a number greater than 0).", form.errorProvider.GetError(form.txtAmount))
    End Sub
End Class
