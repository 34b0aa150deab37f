''' <summary>
''' Adds members to a Cult (ICollection(Of T)) and removes them by name.
''' </summary>
Public Class frmCult

    ''' <summary>
    ''' Each window holds its own Cult, so two open Cult windows keep separate members.
    ''' </summary>
    Private _cult As New Cult

    ''' <summary>
    ''' Rebuilds the list box from scratch after every change, in the Cult's enumeration order, and
    ''' shows the count, e.g. "Members: 2".
    ''' </summary>
    Private Sub FillMembers()
        lstMembers.Items.Clear()
        ' ToArray copies the members out through the Cult's enumerator, so the list box holds a
        ' snapshot rather than the collection itself.
        lstMembers.Items.AddRange(_cult.ToArray())
        lblCount.Text = "Members: " & _cult.Count
    End Sub

    ''' <summary>
    ''' Setting e.Cancel makes ValidateChildren return False, which both button handlers check
    ''' before touching the Cult.
    ''' </summary>
    Private Sub txtName_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating

        If String.IsNullOrWhiteSpace(txtName.Text) Then
            errorProvider.SetError(txtName, "Please provide a name.")
            e.Cancel = True
        Else
            errorProvider.SetError(txtName, String.Empty)
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Validates the name also when the box never had the focus.
        If Not ValidateChildren() Then Exit Sub

        _cult.Add(txtName.Text)
        FillMembers()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If Not ValidateChildren() Then Exit Sub

        ' The text is not trimmed, so " Ann" is not a match for "Ann". On False the Cult is
        ' unchanged, which is why the refresh is skipped.
        If Not _cult.Remove(txtName.Text) Then
            MessageBox.Show(txtName.Text & " is not a member of the cult.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        FillMembers()
    End Sub
End Class
