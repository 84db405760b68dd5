' The tests share the process's USERPROFILE, current folder and settings, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Base for tests that need session folders: each test gets its own USERPROFILE folder.
Public MustInherit Class SessionFolderTest
    Implements IDisposable

    Public Const ExampleSummary As String = "2026-12-01 07:30:00,1250,5000,320,540,3,4,98,140,125,20,30,26,0.5,0.9,0.6,120,350,210,110,165,140"
    Protected ReadOnly Profile As String = Path.Combine(Path.GetTempPath(), "SessionViewerTests", Guid.NewGuid().ToString())

    Protected Sub New()
        Environment.SetEnvironmentVariable("USERPROFILE", Profile)
    End Sub

    ' Writes a session folder in the documented formats: the summary's data line as given,
    ' three strokes ending at the summary's duration and, when asked, three heart-rate readings.
    Protected Function WriteSession(ByVal name As String, ByVal summary As String,
                                    Optional ByVal ext As String = "cbx",
                                    Optional ByVal withHeartRate As Boolean = True) As String
        Dim dir As String = Path.Combine(Profile, "LanvaroSavedSessions", name)
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "SessionSummary." & ext), "Date,Duration,Distance" & vbLf & summary & vbLf)
        Dim duration As Double = Val(summary.Split(","c)(1))
        File.WriteAllText(Path.Combine(dir, "RowerSessionFile." & ext),
                          "Time,Distance,Speed,SPM,Power,Cals" & vbLf & duration / 3 & ",1600,130,24,200,0.5" & vbLf &
                          2 * duration / 3 & ",3200,125,26,210,0.6" & vbLf & duration & ",5000,120,28,220,0.7" & vbLf)
        If withHeartRate Then
            File.WriteAllText(Path.Combine(dir, "HeartRateData." & ext), "Time,HR" & vbLf & "0,120" & vbLf & "600,130" & vbLf & "1200,140" & vbLf)
        End If
        Return dir
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(Profile) Then Directory.Delete(Profile, True)
    End Sub
End Class
