' Walks a sequence by an integer position, fetching each element by index rather than through the
' sequence's own enumerator. MoveNext advances up to a last index fixed at construction, and Reset
' rewinds.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Linq
Public Class GenericEnumerator (Of T)
    Implements Generic.IEnumerator(Of T)
    Private _collection As IEnumerable(Of T)
    Private _position As Integer
    Private _max As Integer

    Public Sub New(ByVal collection As IEnumerable(Of T))
        _collection = collection
        _position = -1
        ' Count is taken only once, so an empty sequence gives -1 and the first MoveNext returns
        ' False.
        _max = _collection.Count - 1
    End Sub

    Public ReadOnly Property Current As T Implements IEnumerator(Of T).Current
        Get
            Return _collection(_position)
        End Get
    End Property

    Private ReadOnly Property IEnumerator_Current As Object Implements IEnumerator.Current
        Get
            Return _collection(_position)
        End Get
    End Property

    Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
        ' Once the position reaches _max it stays there, so later calls return False until Reset.
        If _position < _max Then
            _position += 1
            Return True
        End If

        Return False
    End Function

    Public Sub Reset() Implements IEnumerator.Reset
        _position = -1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
