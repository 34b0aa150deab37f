''' <summary>
''' Main menu form whose four buttons each open a separate demo form in a new window.
''' </summary>
Public Class frmMain
    'Alphabet class
    Private Sub btnAlphabet_Click(sender As Object, e As EventArgs) Handles btnAlphabet.Click
        Dim frmAlpha As New frmAlphabet
        ' Show is modeless, so the main form stays usable and each click opens another independent
        ' window rather than reusing one.
        frmAlpha.Show()
    End Sub

    'Cult class
    Private Sub btnCult_Click(sender As Object, e As EventArgs) Handles btnCult.Click
        Dim frmCultMembers As New frmCult
        frmCultMembers.Show()
    End Sub

    'Organised cult code
    Private Sub btnOrganisedCult_Click(sender As Object, e As EventArgs) Handles btnOrganisedCult.Click
        Dim frmOrganised As New frmOrganisedCult
        frmOrganised.Show()
    End Sub

    'MagicStove class
    Private Sub btnMagicStove_Click(sender As Object, e As EventArgs) Handles btnMagicStove.Click
        ' As with the other buttons, each click creates a fresh form instance.
        Dim frmStove As New frmMagicStove
        frmStove.Show()
    End Sub
End Class
