' Read-only list of ingredient and amount pairs, copied through ToList from an Ingredients when it
' is constructed.
Imports System.Collections.ObjectModel

Public Class ReadOnlyIngredients
    Inherits ReadOnlyCollection(Of KeyValuePair(Of IIngredient, Integer))

    Public Sub New(ingredients As Ingredients)
        MyBase.New(ingredients.ToList())
    End Sub

End Class
