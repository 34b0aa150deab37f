''' <summary>
''' The cult's members by name.
''' </summary>
Public Class Cult
    Implements ICollection(Of String)

    ' Protected so that OrganisedCult can reach members by index.
    Protected _members As New List(Of String)

    ''' <summary>
    ''' Duplicates are kept: each Add appends at the end, so a name added twice is held twice and
    ''' shows twice in any enumeration.
    ''' </summary>
    Public Sub Add(ByVal item As String) Implements ICollection(Of String).Add
        _members.Add(item)
    End Sub

    ''' <returns>False, and nothing changes, if item is no member.</returns>
    Public Function Remove(ByVal item As String) As Boolean Implements ICollection(Of String).Remove
        ' List.Remove takes out only the first equal entry, so with "Ann" held twice one call
        ' leaves one "Ann" behind.
        Return _members.Remove(item)
    End Function

    Public Function Contains(ByVal item As String) As Boolean Implements ICollection(Of String).Contains
        ' Matching uses the default string equality, which is case-sensitive: "ann" does not match
        ' "Ann".
        Return _members.Contains(item)
    End Function

    Public Sub Clear() Implements ICollection(Of String).Clear
        _members.Clear()
    End Sub

    Public ReadOnly Property Count As Integer Implements ICollection(Of String).Count
        Get
            Return _members.Count
        End Get
    End Property

    Public ReadOnly Property IsReadOnly As Boolean Implements ICollection(Of String).IsReadOnly
        Get
            ' Always False, so callers may Add, Remove and Clear at any time.
            Return False
        End Get
    End Property

    Public Sub CopyTo(ByVal array() As String, ByVal arrayIndex As Integer) Implements ICollection(Of String).CopyTo
        ' List.CopyTo throws ArgumentException if the array has fewer than Count slots from
        ' arrayIndex on.
        _members.CopyTo(array, arrayIndex)
    End Sub

    Public Function GetEnumerator() As IEnumerator(Of String) Implements IEnumerable(Of String).GetEnumerator
        ' This hands out the list's own enumerator, so adding or removing members during a For
        ' Each over the Cult throws InvalidOperationException on the next step.
        Return _members.GetEnumerator()
    End Function

    Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
        ' The non-generic walk delegates to the generic one, so both yield the same sequence.
        Return GetEnumerator()
    End Function
End Class
