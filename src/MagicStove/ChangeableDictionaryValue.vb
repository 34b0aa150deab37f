''' <summary>
''' Mutable box, so a copied KeyValuePair still reaches the stored amount.
''' </summary>
Public Class ChangeableDictionaryValue(Of T)
    Public Property Value As T

    ''' <param name="value">The value to set Value to.</param>
    Public Sub New(ByVal value As T)
        Me.Value = value
    End Sub
End Class
