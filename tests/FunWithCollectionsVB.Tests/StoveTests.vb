''' <summary>
''' Checks the stock, recipe and stove rules without any window. Ingredients acts as a dictionary
''' keyed by ingredient type whose amounts never go below zero. SpaghettiRecipe.Cook takes all of
''' its needs or none. Stove cooks again after an addition while the needs are met and reports each
''' meal through MealCooked.
''' </summary>
Public Class StoveTests
    <Fact>
    Public Sub StockIsKeyedByIngredientType()
        Dim stock As New Ingredients()

        stock.Add(New Apple(), 2)
        ' A second, separate Apple lands on the same key, so keys match by type and not by
        ' instance: 2 + 3 gives one entry of 5.
        stock.Add(New Apple(), 3)

        Assert.Equal(1, stock.Count)
        Assert.Equal(5, stock(New Apple()))
    End Sub

    <Fact>
    Public Sub AnAdditionThatWouldGoNegativeThrowsAndLeavesTheStock()
        Dim stock As New Ingredients()
        stock.Add(New Apple(), 3)

        ' 3 + -4 would be -1, and an absent Egg counts from 0, so -1 also goes negative. The
        ' asserts below show nothing changed and Egg was not added.
        Assert.Throws(Of InvalidOperationException)(Sub() stock.Add(New Apple(), -4))
        Assert.Throws(Of InvalidOperationException)(Sub() stock.Add(New Egg(), -1))

        Assert.Equal(3, stock(New Apple()))
        Assert.False(stock.ContainsKey(New Egg()))
    End Sub

    <Fact>
    Public Sub SettingANegativeAmountThrowsAndLeavesTheStock()
        Dim stock As New Ingredients()
        stock.Add(New Apple(), 3)

        Assert.Throws(Of InvalidOperationException)(Sub() stock(New Apple()) = -1)

        Assert.Equal(3, stock(New Apple()))
    End Sub

    <Fact>
    Public Sub ContainsIsAnAtLeastTest()
        Dim stock As New Ingredients()
        stock.Add(New Apple(), 3)

        ' Contains means at least: 3 covers 3 but not 4, and a missing Egg fails even for 0.
        Assert.True(stock.Contains(New Apple(), 3))
        Assert.False(stock.Contains(New Apple(), 4))
        Assert.False(stock.Contains(New Egg(), 0))
    End Sub

    <Fact>
    Public Sub CookTakesTheRecipesNeeds()
        Dim stock As New Ingredients()
        stock.Add(New Spaghetti(), 6)
        stock.Add(New Tomato(), 3)
        stock.Add(New MincedMeat(), 1)

        ' The needs follow from the amounts: 6-1 = 5 spaghetti, 3 tomato and 1 minced meat per
        ' meal.
        Assert.IsType(Of SpaghettiMeal)(New SpaghettiRecipe().Cook(stock))

        Assert.Equal(1, stock(New Spaghetti()))
        Assert.Equal(0, stock(New Tomato()))
        Assert.Equal(0, stock(New MincedMeat()))
    End Sub

    <Fact>
    Public Sub CookWithoutTheNeedsThrowsNotEnoughIngredientsAndTakesNothing()
        Dim stock As New Ingredients()
        stock.Add(New Spaghetti(), 5)
        stock.Add(New Tomato(), 3)

        ' The spaghetti and tomato would suffice, but there is no minced meat, so Cook throws and
        ' neither amount is touched.
        Assert.Throws(Of NotEnoughIngredientsException)(Sub() Call New SpaghettiRecipe().Cook(stock))

        Assert.Equal(5, stock(New Spaghetti()))
        Assert.Equal(3, stock(New Tomato()))
    End Sub

    <Fact>
    Public Sub TheStoveCooksAgainWhileTheNeedsAreMetAndRaisesMealCookedForEachMeal()
        Dim stove As New Stove()
        Dim meals As New List(Of IMeal)
        AddHandler stove.MealCooked, Sub(sender, e) meals.Add(e.Meal)
        stove.AddRecipes(New SpaghettiRecipe())
        stove.Add(New Spaghetti(), 11)
        stove.Add(New Tomato(), 6)

        ' Trace: 2 minced meat allows two meals, 11-5-5 = 1 spaghetti, 6-3-3 = 0 tomato, 2-1-1 = 0
        ' meat. A third meal would need 5 spaghetti, so cooking stops.
        stove.Add(New MincedMeat(), 2)

        Assert.Equal(2, meals.Count)
        Assert.Equal(1, stove(New Spaghetti()))
    End Sub
End Class
