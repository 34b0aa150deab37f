''' <summary>
''' Drives the Alphabet window through its buttons and checks GenericEnumerator directly. The window
''' test lists every letter and picks index 7, which is H because A is index 0. The other tests
''' cover rejected index text, an empty array and Reset.
''' </summary>
Public Class AlphabetTests
    <Fact>
    Public Sub GetAlphabetListsTheLettersAndGetCharacterTheOneAtTheIndex()
        Dim form = OpenFromMain(Of frmAlphabet)(Function(m) m.btnAlphabet)

        form.btnGetAlphabet.PerformClick()
        form.txtIndex.Text = "7"
        ' The index text is set before the click, so GetChar reads "7".
        form.btnGetChar.PerformClick()

        Assert.Equal("A, B, C, D, E, F, G, H, I, J, K, L, M, N, O, P, Q, R, S, T, U, V, W, X, Y, Z", form.txtAlphabet.Text)
        Assert.Equal("H", form.txtChar.Text)
    End Sub

    <Theory>
    <InlineData("x")>
    <InlineData("-1")>
    Public Sub AnIndexThatIsNoWholeNumberOfZeroOrMoreGetsTheErrorMessage(ByVal index As String)
        Dim form = OpenFromMain(Of frmAlphabet)(Function(m) m.btnAlphabet)

        form.txtIndex.Text = index

        ' ValidateChildren runs every child's Validating handler and returns False if any of them
        ' cancels.
        Assert.False(form.ValidateChildren())
        Assert.Equal("Please provide a valid zero-based index.", form.errorProvider.GetError(form.txtIndex))
    End Sub

    <Fact>
    Public Sub AnEmptyCollectionGivesNoItem()
        Assert.False(New GenericEnumerator(Of Char)(New Char() {}).MoveNext())
    End Sub

    <Fact>
    Public Sub ResetStartsTheWalkAgain()
        Dim enumerator As New GenericEnumerator(Of Char)("AB".ToCharArray())
        enumerator.MoveNext()
        enumerator.MoveNext()
        ' After A and B the third MoveNext returns False because the end is reached.
        Assert.False(enumerator.MoveNext())

        enumerator.Reset()

        ' Reset moves back before the first element, so the next MoveNext yields A again.
        Assert.True(enumerator.MoveNext())
        Assert.Equal("A"c, enumerator.Current)
    End Sub
End Class
