''' <summary>
''' Ingredient named Apple; ingredient stock lookups match it by its type, not its instance.
''' </summary>
Public Class Apple
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Apple"
        End Get
    End Property
End Class
