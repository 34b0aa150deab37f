''' <summary>
''' Ingredient named Spaghetti; unlike the meal of the same name, it is stocked.
''' </summary>
Public Class Spaghetti
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Spaghetti"
        End Get
    End Property
End Class
