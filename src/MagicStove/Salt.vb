''' <summary>
''' Ingredient named Salt; ingredient stock lookups match it by its type.
''' </summary>
Public Class Salt
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Salt"
        End Get
    End Property
End Class
