''' <summary>
''' Checks both cult windows through their buttons and both collection classes directly. The window
''' tests type into the boxes, PerformClick, then read the list box. The direct tests check that a
''' failing Remove, Insert or RemoveAt leaves the members as they were.
''' </summary>
Public Class CultTests
    <Fact>
    Public Sub CultWindowAddsAndRemovesMembers()
        Dim form = OpenFromMain(Of frmCult)(Function(m) m.btnCult)

        For Each name In {"Ann", "Bob", "Cid"}
            form.txtName.Text = name
            form.btnAdd.PerformClick()
        Next
        form.txtName.Text = "Bob"
        ' Removing the middle member keeps the others in their order.
        form.btnRemove.PerformClick()

        Assert.Equal({"Ann", "Cid"}, form.lstMembers.Items.Cast(Of String)())
        Assert.Equal("Members: 2", form.lblCount.Text)
    End Sub

    <Fact>
    Public Sub CultWindowRefusesAnEmptyName()
        Dim form = OpenFromMain(Of frmCult)(Function(m) m.btnCult)

        form.txtName.Text = " "
        ' " " is whitespace only, so validation cancels and Add never reaches the Cult.
        form.btnAdd.PerformClick()

        Assert.Equal("Please provide a name.", form.errorProvider.GetError(form.txtName))
        Assert.Empty(form.lstMembers.Items)
    End Sub

    <Fact>
    Public Sub OrganisedCultWindowInsertsAndRemovesAtAnIndex()
        Dim form = OpenFromMain(Of frmOrganisedCult)(Function(m) m.btnOrganisedCult)

        ' Trace: Ann at 0 gives [Ann]; Bob at 0 gives [Bob, Ann]; Cid at 1 gives [Bob, Cid, Ann];
        ' RemoveAt 2 then drops Ann, leaving [Bob, Cid].
        For Each nameAtIndex In {"Ann 0", "Bob 0", "Cid 1"}
            form.txtName.Text = nameAtIndex.Split(" "c)(0)
            form.txtIndex.Text = nameAtIndex.Split(" "c)(1)
            form.btnInsert.PerformClick()
        Next
        form.txtIndex.Text = "2"
        form.btnRemoveAt.PerformClick()

        Assert.Equal({"Bob", "Cid"}, form.lstMembers.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub OrganisedCultWindowGivesABadIndexTheErrorMessage()
        Dim form = OpenFromMain(Of frmOrganisedCult)(Function(m) m.btnOrganisedCult)

        form.txtIndex.Text = "x"

        ' "x" fails Integer.TryParse, so the index box's Validating handler cancels.
        Assert.False(form.ValidateChildren())
        Assert.Equal("Please provide a valid zero-based index.", form.errorProvider.GetError(form.txtIndex))
    End Sub

    <Fact>
    Public Sub RemoveOfANonMemberReturnsFalseAndChangesNothing()
        Dim cult As New Cult()
        cult.Add("Ann")

        Assert.False(cult.Remove("Bob"))
        ' Assert.Equal compares the Cult as a sequence through its enumerator.
        Assert.Equal({"Ann"}, cult)
    End Sub

    <Fact>
    Public Sub InsertAndRemoveAtOutsideTheRangeThrow()
        Dim cult As New OrganisedCult()
        cult.Add("Ann")

        ' With one member, Insert accepts only 0 and 1 (1 appends) and RemoveAt only 0, so 2 and 1
        ' lie just past each range.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() cult.Insert(2, "Bob"))
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() cult.RemoveAt(1))
        Assert.Equal({"Ann"}, cult)
    End Sub
End Class
