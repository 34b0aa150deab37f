''' <summary>
''' Holds ingredient stock as an Ingredients collection and cooks on its own whenever cooking may
''' have become possible: registering recipes, an Add with a positive amount, or an indexer write
''' that raises a count each call CookMeals. CookMeals walks the recipes in the order they were
''' registered and checks every needed amount with Contains. For each recipe that passes, it calls
''' Cook with the stove itself, raises MealCooked with the result, and then rescans from the first
''' recipe. Lowering a count never starts cooking.
''' </summary>
Public Class Stove
    Inherits Ingredients

    Private _recipes As List(Of IRecipe)

    Public Event MealCooked(ByVal sender As Object, ByVal e As MealCookedEventArgs)

    Public Sub New()
        _recipes = New List(Of IRecipe)()
    End Sub

    Public Sub AddRecipes(ByVal recipes As IEnumerable(Of IRecipe))
        _recipes.AddRange(recipes)

        CookMeals()
    End Sub

    Public Sub AddRecipes(ByVal recipe As IRecipe)
        _recipes.Add(recipe)

        CookMeals()
    End Sub

    Private Sub CookMeals()
        For Each recipe As IRecipe In _recipes
            Dim canCook As Boolean = True

            For Each ingredient In recipe.NeededIngredients
                If Not Me.Contains(ingredient.Key, ingredient.Value) Then
                    canCook = False
                End If
            Next

            If canCook Then
                RaiseEvent MealCooked(Me, New MealCookedEventArgs(recipe.Cook(Me)))

                CookMeals()
            End If
        Next
    End Sub

    Public Overrides Sub Add(key As IIngredient, value As Integer)
        MyBase.Add(key, value)

        If value > 0 Then
            CookMeals()
        End If
    End Sub

    Default Public Overrides Property Item(key As IIngredient) As Integer
        Get
            Return MyBase.Item(key)
        End Get
        Set(value As Integer)
            Dim reCook = Me(key) < value

            MyBase.Item(key) = value

            If reCook Then
                CookMeals()
            End If
        End Set
    End Property

End Class
