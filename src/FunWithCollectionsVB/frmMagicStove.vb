' Lets the user stock a stove with ingredients and shows both its contents and the meals it has
' cooked. On load it registers three recipes, adds starting stock, fills the stock grid and builds
' the ingredient list by reflection. Adding an ingredient pushes the chosen amount into the stove
' and rebuilds the grid. Each MealCooked event appends its meal to a list bound to the
' cooked-meals grid.
Imports System.ComponentModel
Imports System.Reflection
Imports MagicStove

Public Class frmMagicStove

    Private _stove As Stove
    Private _meals As List(Of IMeal)

    Sub New()
        InitializeComponent()

        _stove = New Stove
        ' The handler is attached before Load adds stock, so any meal the stove reports during
        ' those first Add calls still reaches the list.
        AddHandler _stove.MealCooked, AddressOf Stove_MealCooked

        _meals = New List(Of IMeal)
    End Sub

    Private Sub FillMagicStoveGrid()
        dgvMagicStove.SuspendLayout()
        Try
            ' Rows are rebuilt from scratch on every call from the stove's key/value pairs: column
            ' 0 gets the key's Name and column 1 the pair's value.
            dgvMagicStove.Rows.Clear()
            For Each item In _stove
                Dim row As New DataGridViewRow()
                row.CreateCells(dgvMagicStove)

                row.Cells(0).Value = item.Key.Name
                row.Cells(1).Value = item.Value

                dgvMagicStove.Rows.Add(row)
            Next
        Finally
            dgvMagicStove.ResumeLayout()
        End Try
    End Sub

    Private Sub frmMagicStove_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        bndMeals.DataSource = _meals

        _stove.AddRecipes(New ApplePieRecipe())
        _stove.AddRecipes(New SpaghettiRecipe())
        _stove.AddRecipes(New BananaBreadRecipe())

        _stove.Add(New Flour, 4)
        _stove.Add(New Spaghetti, 10)
        _stove.Add(New Banana, 3)

        FillMagicStoveGrid()

        ' Only types whose direct base type is BaseIngredient are listed. Each one needs a
        ' parameterless constructor for CreateInstance.
        For Each ingredientType In From assemblyType In [Assembly].GetAssembly(GetType(Stove)).GetTypes() Where assemblyType.BaseType Is GetType(BaseIngredient) Order By assemblyType.Name
            cbxIngredients.Items.Add(Activator.CreateInstance(ingredientType))
        Next
    End Sub

    Private Sub Stove_MealCooked(sender As Object, e As MealCookedEventArgs)
        _meals.Add(e.Meal)

        dgvCookedMeals.SuspendLayout()
        Try
            ' A plain List raises no change notifications, so the binding source must be reset
            ' before the new meal appears.
            bndMeals.ResetBindings(False)
            dgvCookedMeals.Refresh()
        Finally
            dgvCookedMeals.ResumeLayout()
        End Try
    End Sub

    Private Sub txtAmount_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles txtAmount.Validating
        Dim amount As Integer

        ' Text such as "abc" or "0" is rejected. Cancelling keeps focus in the box until the text
        ' is corrected.
        If Not Int32.TryParse(txtAmount.Text, amount) OrElse amount <= 0 Then
            errorProvider.SetError(txtAmount, "Please provide a valid amount (a number greater than 0).")
            e.Cancel = True

            Exit Sub
        End If

        errorProvider.SetError(txtAmount, String.Empty)
    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Try
            If cbxIngredients.SelectedItem Is Nothing OrElse String.IsNullOrWhiteSpace(txtAmount.Text) Then
                MessageBox.Show("Please make sure you have an ingredient selected and an amount filled in.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' A non-numeric amount makes CInt throw, and the Catch below reports it in a message
            ' box.
            _stove.Add(CType(cbxIngredients.SelectedItem, IIngredient), CInt(txtAmount.Text))
            FillMagicStoveGrid()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
