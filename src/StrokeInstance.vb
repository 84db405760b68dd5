''' <summary>
''' Groups a Time with Distance, Speed, SPM, Power and Cals, all Doubles, as one value-type record.
''' </summary>
Public Structure StrokeInstance
    Public Time As Double
    Public Distance As Double
    Public Speed As Double
    Public SPM As Double
    Public Power As Double
    Public Cals As Double
End Structure
