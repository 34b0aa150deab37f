''' <summary>
''' Defines the apple pie recipe. The constructor builds its needed amounts once (5 apples, 1 flour,
''' 1 egg, 3 cinnamon) and wraps them in a ReadOnlyIngredients that NeededIngredients returns.
''' CookMeal supplies a new ApplePieMeal on each call.
''' </summary>
Public Class ApplePieRecipe
    Inherits BaseRecipe

    Private _ingredients As ReadOnlyIngredients

    Public Sub New()
        Dim temp As New Ingredients()
        temp.Add(New Apple(), 5)
        temp.Add(New Flour(), 1)
        temp.Add(New Egg(), 1)
        temp.Add(New Cinnamon(), 3)

        _ingredients = New ReadOnlyIngredients(temp)
    End Sub

    Protected Overrides Function CookMeal() As IMeal
        Return New ApplePieMeal()
    End Function

    Public Overrides ReadOnly Property NeededIngredients As ReadOnlyIngredients
        Get
            Return _ingredients
        End Get
    End Property

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Apple pie"
        End Get
    End Property

End Class
