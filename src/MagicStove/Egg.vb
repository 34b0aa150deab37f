''' <summary>
''' Ingredient named Egg, which ToString also returns through the shared base.
''' </summary>
Public Class Egg
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Egg"
        End Get
    End Property
End Class
