''' <summary>
''' Pairs a Time value with an HR value, both Doubles, in a value type.
''' </summary>
Public Structure HRInstance
    Public Time As Double
    Public HR As Double
End Structure
