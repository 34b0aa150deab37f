''' <summary>
''' Contract for an ingredient, which exposes only a read-only display name.
''' </summary>
Public Interface IIngredient
    ReadOnly Property Name As String
End Interface
