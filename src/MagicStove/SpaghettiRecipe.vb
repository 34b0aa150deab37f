''' <summary>
''' Defines the spaghetti recipe. The constructor records 5 spaghetti, 3 tomatoes and 1 minced meat
''' in a temporary Ingredients and keeps them as a ReadOnlyIngredients for NeededIngredients.
''' CookMeal returns a new SpaghettiMeal.
''' </summary>
Public Class SpaghettiRecipe
    Inherits BaseRecipe

    Private _ingredients As ReadOnlyIngredients

    Public Sub New()
        Dim temp As New Ingredients()
        temp.Add(New Spaghetti(), 5)
        temp.Add(New Tomato(), 3)
        temp.Add(New MincedMeat(), 1)

        _ingredients = New ReadOnlyIngredients(temp)
    End Sub

    Protected Overrides Function CookMeal() As IMeal
        Return New SpaghettiMeal()
    End Function

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Spaghetti"
        End Get
    End Property

    Public Overrides ReadOnly Property NeededIngredients As ReadOnlyIngredients
        Get
            Return _ingredients
        End Get
    End Property

End Class
