''' <summary>
''' Contract for a recipe: its name, the amounts it requires, and Cook applied to supplied stock.
''' </summary>
Public Interface IRecipe
    ReadOnly Property Name As String

    ReadOnly Property NeededIngredients As ReadOnlyIngredients

    Function Cook(ingredients As Ingredients) As IMeal

End Interface
