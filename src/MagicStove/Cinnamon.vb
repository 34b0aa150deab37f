''' <summary>
''' Ingredient named Cinnamon; ingredient stock lookups match it by its type.
''' </summary>
Public Class Cinnamon
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Cinnamon"
        End Get
    End Property
End Class
