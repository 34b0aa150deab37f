''' <summary>
''' Ingredient named Flour; ingredient stock lookups match it by its type.
''' </summary>
Public Class Flour
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Flour"
        End Get
    End Property
End Class
