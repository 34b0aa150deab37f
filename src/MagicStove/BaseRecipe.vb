''' <summary>
''' Cooks a meal from a shared ingredient stock in two passes. The first pass checks each needed
''' amount and throws NotEnoughIngredientsException if any is short, so a failed cook leaves the
''' stock unchanged. The second pass subtracts the needed amounts. For example, needing 2 eggs with
''' 3 in stock leaves 1 egg. The subclass's CookMeal runs only after that.
''' </summary>
Public MustInherit Class BaseRecipe
    Implements IRecipe

    Public MustOverride ReadOnly Property Name As String Implements IRecipe.Name
    Public MustOverride ReadOnly Property NeededIngredients As ReadOnlyIngredients Implements IRecipe.NeededIngredients
    Protected MustOverride Function CookMeal() As IMeal

    Public Sub New()
    End Sub

    Public Function Cook(ByVal ingredients As Ingredients) As IMeal Implements IRecipe.Cook
        For Each neededIngredientKV As KeyValuePair(Of IIngredient, Integer) In Me.NeededIngredients
            If Not ingredients.Contains(neededIngredientKV) Then Throw New NotEnoughIngredientsException(Me)
        Next

        For Each neededIngredientKV As KeyValuePair(Of IIngredient, Integer) In Me.NeededIngredients
            'Subtract the amount of ingredientamount once all the requirements are met
            ingredients.Add(neededIngredientKV.Key, -neededIngredientKV.Value)
        Next

        Return CookMeal()
    End Function
End Class
