''' <summary>
''' Exception whose message is built from the recipe's Name. The one-argument constructor passes
''' Nothing as the inner exception.
''' </summary>
Public Class NotEnoughIngredientsException
    Inherits Exception

    Public Sub New(recipe As IRecipe)
        Me.New(recipe, Nothing)
    End Sub

    Public Sub New(recipe As IRecipe, innerException As Exception)
        MyBase.New("Not enough ingredients to cook " & recipe.Name & ".", innerException)
    End Sub

End Class
