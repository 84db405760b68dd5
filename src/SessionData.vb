Imports System.IO

Partial Public Class SessionData
    ''' <summary>
    ''' One reader is shared by every read method, so only one file may be open at a time.
    ''' </summary>
    Private fileReader As StreamReader

    ' Session Summary Data
    Public SessionDate As Date          ' Date of Rowing State
    Public SessionDuration As Double    ' duration of Rowing Session in seconds
    Public ActualSessionDuration As Double ' time of last stroke
    Public SessionDistance As Double   ' Distance of Rowing Session ( in meters )
    Public SessionCals As Double        ' Number of calories Burned in this session
    Public SessionStrokes As Integer    ' Number of strokes per minute at end of session
    Public SessionLevel As Integer      ' Level ( intesity ) of this session
    Public SessionDevice As Integer     ' Device Used to record session

    'Min, Max and Average of Stroke related data
    Public SpeedMin, SpeedMax, SpeedAvg As Double
    Public SPMMin, SPMMax, SPMAvg As Double
    Public CalsMin, CalsMax, CalsAvg As Double
    Public PowerMin, PowerMax, PowerAvg As Double
    Public HRMin, HRMax, HRAvg As Double

    Public StrokeData As New List(Of StrokeInstance) 'List of stroke instances
    Public HRData As New List(Of HRInstance)  ' List of heart rate instances

    ' reads a line from a file and extracts fields delimited by commas, spaces or quotes
    Private Function ReadLine() As String()
        Dim ln As String = fileReader.ReadLine()

        ' Nothing marks end of file for the calling loops.
        If ln Is Nothing Then Return Nothing

        ' empty entries are dropped, so ", " between values counts as one delimiter; 99 caps the
        ' field count.
        Return ln.Split(New Char() {","c, " "c, "'"c}, 99, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ' extract stroke data from a data file fields
    Private Function NewStroke(ByRef strFields() As String) As StrokeInstance
        Dim stroke As New StrokeInstance()

        ' Fields are expected as time, distance, speed, SPM, power, calories. CDbl uses the
        ' current culture and throws on a non-numeric or empty field.
        stroke.Time = CDbl(strFields(0))
        stroke.Distance = CDbl(strFields(1))
        stroke.Speed = CDbl(strFields(2))
        stroke.SPM = CDbl(strFields(3))
        stroke.Power = CDbl(strFields(4))
        stroke.Cals = CDbl(strFields(5))

        ' Keeps the largest stroke time seen, not the last line's, so out-of-order lines still
        ' give the maximum.
        If (stroke.Time > ActualSessionDuration) Then ActualSessionDuration = stroke.Time

        Return stroke
    End Function

    Public Sub ReadSessionSummary(ByVal dir As String)
        Dim fileName = dir & "\" & SESSION_SUMMARY_FILE

        If Not File.Exists(fileName) Then
            fileName = dir & "\" & FDF_SESSION_SUMMARY_FILE
        End If
        ' open input file and check for open errors
        Try
            fileReader = New StreamReader(fileName)

        Catch ex As Exception
            MessageBox.Show("Cannot Open Data File : " & fileName, "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End Try


        Try
            ReadStats()
        Finally
            ' close data file
            fileReader.Close()
        End Try
    End Sub

    ' read session data file
    Private Sub ReadSessionData(ByVal dir As String)
        Dim fileName = dir + "\" & SESSION_DATA_FILE

        If Not File.Exists(fileName) Then
            fileName = dir & "\" & FDF_SESSION_DATA_FILE
        End If

        ' clear the current stroke data list
        StrokeData.Clear()

        ' StrokeData is cleared before the open, so a failed open leaves an empty list.
        Try
            ' create a stream reader and verify the file is open
            fileReader = New StreamReader(fileName)

        Catch ex As Exception
            MessageBox.Show("Cannot Open Data File : " & fileName, "File Open Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End Try

        ' Initialize actual session duration varioable
        ActualSessionDuration = 0

        ' bump past the header line to the data
        fileReader.ReadLine()

        ' process Each data line
        Try
            While (True)
                ' read the next line from the data file and translate it into a string array
                Dim dataFields() As String = ReadLine()

                ' test for end of file (ReadLine Function Returns Nothing)

                If IsNothing(dataFields) Then Exit While

                ' if the line has the correct format, convert to a New stroke
                If dataFields.Count >= 6 Then
                    ' Lines with fewer than six fields are skipped without notice.
                    Dim stroke As StrokeInstance = NewStroke(dataFields)
                    StrokeData.Add(stroke)
                End If
            End While

        Finally
            ' close the file
            fileReader.Close()
        End Try
    End Sub

    ' read heart rate data file
    Private Sub ReadHeartRateData(ByVal dir As String)
        ' Open Heart Rate Data File
        Dim fileName As String = dir & "\" & HEART_RATE_DATA_FILE
        Dim hrTotal As Double = 0.0
        Dim hrValue As Double
        Dim hr As HRInstance
        Dim hrCount As Integer = 0

        ' Clear list
        HRData.Clear()

        ' if HeartRateData.cbx does not exist, try the fdf version instead
        If Not File.Exists(fileName) Then
            fileName = dir & "\" & FDF_HEART_RATE_DATA_FILE
        End If

        ' open input file and check for open errors
        Try
            ' A missing heart-rate file is optional and not reported. HRData is already cleared,
            ' but HRMin, HRMax and HRAvg keep their earlier values.
            fileReader = New StreamReader(fileName)

        Catch ex As Exception
            ' File may not exist - Can live with that. Return
            Exit Sub

        End Try

        ' Initialize HR Min, Max, Average
        HRMin = 0.0
        HRMax = 0.0
        HRAvg = 0.0

        ' bump past the header line to the data
        fileReader.ReadLine()

        ' Read first line of file
        Dim dataFields() As String = ReadLine()

        Try
            ' Process Data Until end of File
            While (Not (dataFields Is Nothing))

                ' if the line has the correct format, convert to a new HR instance
                If dataFields.Length >= 2 Then
                    hr.Time = CDbl(dataFields(0))
                    hr.HR = CDbl(dataFields(1))
                    HRData.Add(hr)

                    ' use HR value to determine new min, max
                    hrValue = hr.HR
                    ' The first valid reading seeds min and max, so the initial zeros never count as a
                    ' reading.
                    If (hrCount = 0) Then
                        ' first time through, initialize min and max
                        HRMin = hrValue
                        HRMax = hrValue
                    End If

                    ' check for new min and max
                    If (hrValue < HRMin) Then
                        HRMin = hrValue
                    End If
                    If (hrValue > HRMax) Then
                        HRMax = hrValue
                    End If

                    ' total heart rates for average
                    hrTotal = hrTotal + hrValue
                    hrCount = hrCount + 1
                End If

                ' Read the next line from the data file and translate it into a string array
                dataFields = ReadLine()
            End While

            ' get average HR value
            If (hrCount > 0) Then
                ' Guarded so an empty file leaves all three at zero. Readings 120, 130, 140 give min
                ' 120, max 140, average 130.
                HRAvg = hrTotal / hrCount
            End If
        Finally
            ' close the file
            fileReader.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Runs sequentially because each step reuses the shared reader. A failed summary open does not
    ''' stop the stroke and heart-rate reads.
    ''' </summary>
    Public Sub ReadFiles(ByVal dir As String)
        ' read session summary file
        ReadSessionSummary(dir)

        ' read session detail file
        ReadSessionData(dir)

        ' read heart rate data file
        ReadHeartRateData(dir)
    End Sub
End Class
