''' <summary>
''' Defines the banana bread recipe. The constructor fills a temporary Ingredients with 2 flour, 1
''' salt, 2 eggs and 3 bananas, then keeps a ReadOnlyIngredients copy of it for NeededIngredients.
''' CookMeal yields a fresh BananaBreadMeal.
''' </summary>
Public Class BananaBreadRecipe
    Inherits BaseRecipe

    Public Sub New()
        Dim temp As New Ingredients()
        temp.Add(New Flour(), 2)
        temp.Add(New Salt(), 1)
        temp.Add(New Egg(), 2)
        temp.Add(New Banana(), 3)

        _ingredients = New ReadOnlyIngredients(temp)
    End Sub

    Protected Overrides Function CookMeal() As IMeal
        Return New BananaBreadMeal()
    End Function

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Banana bread"
        End Get
    End Property

    Private _ingredients As ReadOnlyIngredients


    Public Overrides ReadOnly Property NeededIngredients As ReadOnlyIngredients
        Get
            Return _ingredients
        End Get
    End Property
End Class
