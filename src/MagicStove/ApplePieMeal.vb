''' <summary>
''' Meal with the fixed name Apple pie and a constant 1680 calories; it holds no state, so every
''' instance reports the same values.
''' </summary>
Public Class ApplePieMeal
    Implements IMeal

    Public ReadOnly Property Name As String Implements IMeal.Name
        Get
            Return "Apple pie"
        End Get
    End Property

    Public ReadOnly Property Calories As Integer Implements IMeal.Calories
        Get
            Return 1680
        End Get
    End Property
End Class
