''' <summary>
''' Ingredient named Minced meat, which ToString also returns through the shared base.
''' </summary>
Public Class MincedMeat
    Inherits BaseIngredient

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Minced meat"
        End Get
    End Property
End Class
