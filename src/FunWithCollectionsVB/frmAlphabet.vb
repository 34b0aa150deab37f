''' <summary>
''' Lists the letters of a WesternAlphabet collection, which is created when the form loads. One
''' button joins every element into a comma-separated string, and the other shows the single element
''' at the index typed in txtIndex, which validation limits to non-negative integers.
''' </summary>
Public Class frmAlphabet

    Private _alphabet As Alphabet.WesternAlphabet

    Private Sub frmAlphabet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _alphabet = New Alphabet.WesternAlphabet()
    End Sub

    Private Sub btnGetAlphabet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGetAlphabet.Click

        txtAlphabet.Text = String.Empty

        Dim lastIndex = _alphabet.Count - 2 'doing at least 1 for last item, and 2 (3 - 1) because of 0-based index

        For i = 0 To lastIndex
            txtAlphabet.Text &= _alphabet.ElementAtOrDefault(i) & ", "
        Next

        txtAlphabet.Text &= _alphabet.ElementAtOrDefault(lastIndex + 1)

    End Sub

    Private Sub txtIndex_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIndex.Validating

        Dim idx As Integer

        If Not Integer.TryParse(txtIndex.Text, idx) OrElse idx < 0 Then

            errorProvider.SetError(txtIndex, "Please provide a valid zero-based index.")
            ' Cancelling keeps focus in txtIndex, so a blank entry also fails TryParse.
            e.Cancel = True
        Else
            errorProvider.SetError(txtIndex, String.Empty)
        End If

    End Sub

    Private Sub btnGetChar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetChar.Click

        ' An index past the end yields the default value instead of throwing.
        If txtIndex.Text <> String.Empty Then txtChar.Text = _alphabet.ElementAtOrDefault(CInt(txtIndex.Text))

    End Sub
End Class
