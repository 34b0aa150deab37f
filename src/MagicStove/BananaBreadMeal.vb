''' <summary>
''' Meal with the fixed name Banana bread and a constant 250 calories; it holds no state, so every
''' instance reports the same values.
''' </summary>
Public Class BananaBreadMeal
    Implements IMeal

    Public ReadOnly Property Name As String Implements IMeal.Name
        Get
            Return "Banana bread"
        End Get
    End Property

    Public ReadOnly Property Calories As Integer Implements IMeal.Calories
        Get
            Return 250
        End Get
    End Property
End Class
