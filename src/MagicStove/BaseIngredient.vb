''' <summary>
''' Base for ingredients: subclasses supply only a name, which ToString also returns.
''' </summary>
Public MustInherit Class BaseIngredient
    Implements IIngredient

    Public MustOverride ReadOnly Property Name As String Implements IIngredient.Name

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class
