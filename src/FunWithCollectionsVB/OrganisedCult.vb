''' <summary>
''' The cult's members in their order.
''' </summary>
Public Class OrganisedCult
    Inherits Cult
    Implements IList(Of String)

    ''' <exception cref="System.ArgumentOutOfRangeException">If index is outside the members.</exception>
    Default Public Property Item(ByVal index As Integer) As String Implements IList(Of String).Item
        Get
            Return _members(index)
        End Get
        Set(ByVal value As String)
            _members(index) = value
        End Set
    End Property

    Public Function IndexOf(ByVal item As String) As Integer Implements IList(Of String).IndexOf
        Return _members.IndexOf(item)
    End Function

    ''' <exception cref="System.ArgumentOutOfRangeException">If index is below 0 or above Count.</exception>
    Public Sub Insert(ByVal index As Integer, ByVal item As String) Implements IList(Of String).Insert
        _members.Insert(index, item)
    End Sub

    ''' <exception cref="System.ArgumentOutOfRangeException">If index is outside the members.</exception>
    Public Sub RemoveAt(ByVal index As Integer) Implements IList(Of String).RemoveAt
        _members.RemoveAt(index)
    End Sub
End Class
