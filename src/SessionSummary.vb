Partial Public Class SessionData
    ' read the session summary from the open file: a header line, then one data line holding
    ' date time, duration, distance, calories, strokes, level, device and the Min, Max and
    ' Average of speed, SPM, calories, power and heart rate
    Private Sub ReadStats()
        ' a summary without a data line leaves a zero duration, so the session is not listed
        SessionDuration = 0

        ' bump past the header line to the data
        fileReader.ReadLine()

        ' skip lines with too few fields (the date and time count as two)
        Dim f() As String = ReadLine()
        While Not (f Is Nothing) AndAlso f.Length < 23
            f = ReadLine()
        End While
        If f Is Nothing Then Exit Sub

        SessionDate = CDate(f(0) & " " & f(1))
        SessionDuration = CDbl(f(2))
        SessionDistance = CDbl(f(3))
        SessionCals = CDbl(f(4))
        SessionStrokes = CInt(f(5))
        SessionLevel = CInt(f(6))
        SessionDevice = CInt(f(7))
        SpeedMin = CDbl(f(8))
        SpeedMax = CDbl(f(9))
        SpeedAvg = CDbl(f(10))
        SPMMin = CDbl(f(11))
        SPMMax = CDbl(f(12))
        SPMAvg = CDbl(f(13))
        CalsMin = CDbl(f(14))
        CalsMax = CDbl(f(15))
        CalsAvg = CDbl(f(16))
        PowerMin = CDbl(f(17))
        PowerMax = CDbl(f(18))
        PowerAvg = CDbl(f(19))
        HRMin = CDbl(f(20))
        HRMax = CDbl(f(21))
        HRAvg = CDbl(f(22))
    End Sub
End Class
