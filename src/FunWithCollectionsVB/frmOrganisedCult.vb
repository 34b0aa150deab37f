''' <summary>
''' Inserts members into an OrganisedCult (IList(Of T)) at an index and removes them by index.
''' </summary>
Public Class frmOrganisedCult

    ''' <summary>
    ''' Each window holds its own OrganisedCult, separate from any other window's.
    ''' </summary>
    Private _cult As New OrganisedCult

    ''' <summary>
    ''' The list box shows index 0 at the top, so a row's position is the index to type for Insert
    ''' or RemoveAt.
    ''' </summary>
    Private Sub FillMembers()
        lstMembers.Items.Clear()
        lstMembers.Items.AddRange(_cult.ToArray())
    End Sub

    ''' <summary>
    ''' Only non-integers and negative numbers are rejected here. The upper bound depends on the
    ''' current Count, so with two members "5" passes and fails later, in Insert or RemoveAt.
    ''' </summary>
    Private Sub txtIndex_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIndex.Validating
        Dim idx As Integer

        If Not Integer.TryParse(txtIndex.Text, idx) OrElse idx < 0 Then
            errorProvider.SetError(txtIndex, "Please provide a valid zero-based index.")
            e.Cancel = True
        Else
            errorProvider.SetError(txtIndex, String.Empty)
        End If

    End Sub

    ''' <summary>
    ''' This handler does not call ValidateChildren, so the index rule above runs only when the
    ''' index box loses focus; the Catch covers whatever gets past it.
    ''' </summary>
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Try
            If String.IsNullOrWhiteSpace(txtName.Text) Then
                MessageBox.Show("Please make sure you have a name filled in.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' A bad index, or one out of range, goes to the message box below.
            _cult.Insert(CInt(txtIndex.Text), txtName.Text)
            FillMembers()
        Catch ex As Exception
            ' CInt("x") throws InvalidCastException and an index past Count throws
            ' ArgumentOutOfRangeException; both end here with the list unchanged. CInt("2.6")
            ' rounds to 3 rather than failing.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnRemoveAt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAt.Click
        Try
            ' Valid indexes run from 0 to Count-1; with two members "2" throws and nothing is
            ' removed.
            _cult.RemoveAt(CInt(txtIndex.Text))
            FillMembers()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
