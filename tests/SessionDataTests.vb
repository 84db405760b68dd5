''' <summary>
''' Checks that SessionData.ReadFiles fills the summary figures, strokes and heart-rate readings
''' from folders written by the base class. It covers the fdf extension, comma-and-space separators,
''' a missing heart-rate file and short lines. The last test reuses one object to show that a second
''' summary read resets the duration.
''' </summary>
Public Class SessionDataTests
    Inherits SessionFolderTest

    <Fact>
    Public Sub ReadFilesReadsSummaryStrokesAndHeartRate()
        Dim dir As String = WriteSession("S1", ExampleSummary)
        Dim data As New SessionData

        data.ReadFiles(dir)

        Assert.Equal(New Date(2026, 12, 1, 7, 30, 0), data.SessionDate)
        Assert.Equal(1250.0, data.SessionDuration)
        Assert.Equal(5000.0, data.SessionDistance)
        Assert.Equal(4, data.SessionDevice)
        Assert.Equal(125.0, data.SpeedAvg)
        Assert.Equal(350.0, data.PowerMax)
        Assert.Equal(3, data.StrokeData.Count)
        ' WriteSession puts its last stroke at the summary duration, 1250.
        Assert.Equal(1250.0, data.ActualSessionDuration)
        ' the heart-rate file replaces the summary's HR figures
        Assert.Equal(3, data.HRData.Count)
        ' Readings 120, 130 and 140 give 120, 140 and 130, not the summary's 110, 165 and 140.
        Assert.Equal(120.0, data.HRMin)
        Assert.Equal(140.0, data.HRMax)
        Assert.Equal(130.0, data.HRAvg)

        ' values separated by a comma and a space read the same
        For Each f As String In Directory.GetFiles(dir)
            File.WriteAllText(f, File.ReadAllText(f).Replace(",", ", "))
        Next
        data = New SessionData
        data.ReadFiles(dir)

        Assert.Equal(New Date(2026, 12, 1, 7, 30, 0), data.SessionDate)
        Assert.Equal(350.0, data.PowerMax)
        Assert.Equal(1250.0, data.ActualSessionDuration)
        Assert.Equal(130.0, data.HRAvg)
    End Sub

    <Fact>
    Public Sub ReadFilesFallsBackToFdfFiles()
        Dim dir As String = WriteSession("S1", ExampleSummary, "fdf")
        Dim data As New SessionData

        data.ReadFiles(dir)

        Assert.Equal(5000.0, data.SessionDistance)
        Assert.Equal(3, data.StrokeData.Count)
        Assert.Equal(3, data.HRData.Count)
    End Sub

    <Fact>
    Public Sub MissingHeartRateFileKeepsSummaryFigures()
        Dim dir As String = WriteSession("S1", ExampleSummary, withHeartRate:=False)
        Dim data As New SessionData

        data.ReadFiles(dir)

        Assert.Empty(data.HRData)
        ' The summary's last three fields, 110, 165 and 140, stay as the HR figures.
        Assert.Equal(110.0, data.HRMin)
        Assert.Equal(140.0, data.HRAvg)
    End Sub

    <Fact>
    Public Sub LinesWithTooFewFieldsAreSkipped()
        ' After the header, ReadStats meets this three-field line (date and time count as two) and
        ' skips on to the full line.
        Dim dir As String = WriteSession("S1", "2026-12-01 07:30:00,1250" & vbLf & ExampleSummary)
        ' A two-field stroke line must not add a fourth stroke.
        File.AppendAllText(Path.Combine(dir, "RowerSessionFile.cbx"), "1300,5100" & vbLf)
        Dim data As New SessionData

        data.ReadFiles(dir)

        Assert.Equal(5000.0, data.SessionDistance)
        Assert.Equal(3, data.StrokeData.Count)
    End Sub

    <Fact>
    Public Sub SummaryWithoutDataLineGivesZeroDuration()
        Dim data As New SessionData
        data.ReadFiles(WriteSession("S1", ExampleSummary))

        ' A summary with no full line resets SessionDuration from 1250 to 0.
        data.ReadSessionSummary(WriteSession("S2", "2026-12-01 07:30:00,1250"))

        Assert.Equal(0.0, data.SessionDuration)
    End Sub
End Class
