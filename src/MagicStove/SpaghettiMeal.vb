''' <summary>
''' Meal with the fixed name Spaghetti and a constant 500 calories; it holds no state, so every
''' instance reports the same values.
''' </summary>
Public Class SpaghettiMeal
    Implements IMeal

    Public ReadOnly Property Name As String Implements IMeal.Name
        Get
            Return "Spaghetti"
        End Get
    End Property

    Public ReadOnly Property Calories As Integer Implements IMeal.Calories
        Get
            Return 500
        End Get
    End Property
End Class
