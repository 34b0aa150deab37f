Namespace Alphabet
    ''' <summary>
    ''' The 26 letters A to Z; only enumerable, so Count and ElementAtOrDefault walk it through
    ''' GenericEnumerator.
    ''' </summary>
    Public Class WesternAlphabet
        Implements IEnumerable(Of Char)

        Private _letters As Char() = "ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray()

        Public Function GetEnumerator() As IEnumerator(Of Char) Implements IEnumerable(Of Char).GetEnumerator
            Return New GenericEnumerator(Of Char)(_letters)
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class
End Namespace
