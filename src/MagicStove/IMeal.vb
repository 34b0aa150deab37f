''' <summary>
''' Contract for a cooked result, which exposes its name and its calorie count.
''' </summary>
Public Interface IMeal
    ReadOnly Property Name As String
    ReadOnly Property Calories As Integer
End Interface
