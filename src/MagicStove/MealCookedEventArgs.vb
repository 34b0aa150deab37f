''' <summary>
''' Carries the cooked meal to event handlers; the meal is fixed at construction.
''' </summary>
Public Class MealCookedEventArgs
    Inherits EventArgs

    Private _meal As IMeal

    Public ReadOnly Property Meal As IMeal
        Get
            Return _meal
        End Get
    End Property

    ''' <param name="meal">The meal to be passed along with the EventArgs</param>
    Public Sub New(ByVal meal As IMeal)
        _meal = meal
    End Sub
End Class
