''' <summary>
''' Ingredient named Banana, which ToString also returns through the shared base.
''' </summary>
Public Class Banana
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Banana"
        End Get
    End Property
End Class
