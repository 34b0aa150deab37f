<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window as My.Application does.
''' </summary>
Friend Class StartedApplication
    Inherits Global.FunWithCollectionsVB.My.MyApplication

    Friend Function CreateMainForm() As Form
        OnCreateMainForm()
        Return MainForm
    End Function
End Class

Friend Module Windows
    ''' <summary>
    ''' Closes what is open, then clicks a button of a new main window and returns the one window it opened.
    ''' </summary>
    Friend Function OpenFromMain(Of T As Form)(ByVal button As Func(Of frmMain, Button)) As T
        For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
            openForm.Dispose()
        Next

        Dim main As New frmMain()
        main.Show()
        button(main).PerformClick()
        Return Assert.Single(Application.OpenForms.OfType(Of T)())
    End Function
End Module

Public Class MainWindowTests
    <Fact>
    Public Sub StartOpensTheMainWindowWhoseButtonsOpenTheirWindows()
        Dim main = New StartedApplication().CreateMainForm()
        main.Show()
        Assert.Equal("Fun with Collections", main.Text)

        Assert.Equal("Alphabet", OpenFromMain(Of frmAlphabet)(Function(m) m.btnAlphabet).Text)
        Assert.Equal("Cult", OpenFromMain(Of frmCult)(Function(m) m.btnCult).Text)
        Assert.Equal("Organised Cult", OpenFromMain(Of frmOrganisedCult)(Function(m) m.btnOrganisedCult).Text)
        Assert.Equal("Magic Stove", OpenFromMain(Of frmMagicStove)(Function(m) m.btnMagicStove).Text)
    End Sub
End Class
