''' <summary>
''' Ingredient named Tomato; ingredient stock lookups match it by its type.
''' </summary>
Public Class Tomato
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Tomato"
        End Get
    End Property
End Class
