' Browses the exercise sessions saved as folders under the user's profile: it scans those folders
' into a grid, totals them, and shows the chosen session's figures and charts. Load runs
' LoadSessions, which fills the grid through ReadSessionFileList, sorts it newest first and
' restores the saved chart view. Selecting, sorting or deleting a row ends in the parameterless
' UpdateView, which reads the row's folder (its Tag) into the shared oSessionData. UpdateDisplay
' then copies that object into labels and has UpdateGraph redraw the chart. The radio buttons and
' settings dialog choose which of the two chart areas is shown through UpdateView(Integer), which
' also saves the choice.
Imports System.Environment
Imports System.IO
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ViewerMainWindow
    ''' <summary>
    ''' One instance is reused for every read, both ReadSessionSummary while the grid is built and
    ''' ReadFiles for the selected row, so the display code shows whatever the most recent of those
    ''' calls left in it.
    ''' </summary>
    Dim oSessionData As New SessionData
    ''' <summary>
    ''' Running totals rebuilt from disk by each ReadSessionFileList call; TotalSessions also
    ''' decides whether UpdateDisplay shows real data or placeholders, and DeleteSession decrements
    ''' it.
    ''' </summary>
    Dim TotalSessions As Integer
    Dim TotalTime As Double
    Dim TotalDistance As Double
    Dim TotalCals As Double
    Dim TotalStrokes As Integer
    Dim DeviceStrings() As String = {"None", "4 Level IPM", "16 Level IPM", "20 Level IPM", "4 Level Console", _
                                     "16 Level Console", "16 Level Row GX", "4 Level Row HX"}
    ''' <summary>
    ''' Maps SessionDevice minus 1 to a DeviceStrings index: device 4 gives entry 3, '20 Level IPM',
    ''' device 12 gives entry 6, '16 Level Row GX', and devices 1, 2, 3, 10 and 11 all show 'None'.
    ''' </summary>
    Dim DeviceTypeIndexes() As Integer = {0, 0, 0, 3, 2, 2, 1, 4, 5, 0, 0, 6}

    '*** Initial Display Load Function
    Private Sub ViewerMainWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load is the only caller of LoadSessions, so grid rows are added once; later deletes only
        ' recount the totals.
        LoadSessions()

    End Sub

    ' Write View Selection To Settings
    Private Sub UpdateSettings(ByVal df As Integer)
        ' DefaultView holds 0, 1 or any other value, matching UpdateView's three branches; Save
        ' persists it so LoadSessions restores it on the next start.
        My.Settings.DefaultView = df
        My.Settings.Save()
    End Sub

    '*** Update Display View (Charts ..etc)
    Private Sub UpdateView(ByVal newView As Integer)

        ' View 0 shows only chart area 0, the time-based chart; 1 shows only area 1, the
        ' stroke-number chart; any other value shows both. Checking the matching radio button can
        ' raise its CheckedChanged handler, which calls back here with the same value; that second
        ' pass finds the button already checked, so the recursion stops after one level.
        If newView = 0 Then
            SessionChart.ChartAreas(1).Visible = False
            SessionChart.ChartAreas(0).Visible = True
            ShowSpeedHR.Checked = True
        Else
            If newView = 1 Then
                SessionChart.ChartAreas(0).Visible = False
                SessionChart.ChartAreas(1).Visible = True
                ShowPowerSPM.Checked = True
            Else
                SessionChart.ChartAreas(0).Visible = True
                SessionChart.ChartAreas(1).Visible = True
                ShowBoth.Checked = True
            End If
        End If
        ' Returns focus to the grid after a radio button click.
        SessionList.Select()

        ' Every view change, including those made during startup, is written back to settings.
        UpdateSettings(newView)

    End Sub

    '*** Load Sessions (Initial Set, Called After Sessions Saved)
    Private Sub LoadSessions()
        '*** Read Saved Session Folders, Display Data
        Call ReadSessionFileList(False)

        ' Column 0 holds SessionDate, so the descending sort puts the newest session first. The
        ' sort raises SessionList_Sorted, which already selects row 0 and loads it; the steps
        ' below repeat that selection.
        If TotalSessions > 0 Then
            Me.SessionList.Sort(Me.SessionList.Columns(0), System.ComponentModel.ListSortDirection.Descending)
            Me.SessionList.Rows(0).Cells(0).Selected = True
            Me.SessionList.Refresh()
            Me.SessionList.Select()
        End If

        ' Read & Restore Default View
        If My.Settings.DefaultView = 0 Then
            ShowSpeedHR.Checked = True
        Else
            If My.Settings.DefaultView = 1 Then
                ShowPowerSPM.Checked = True
            Else
                ShowBoth.Checked = True
            End If
        End If

        Call UpdateView(My.Settings.DefaultView)

        ' Guarded because a current row exists only when at least one session was added.
        If TotalSessions > 0 Then Call oSessionData.ReadFiles(SessionList.CurrentRow.Tag.ToString)

        ' Display Data To Statistics
        UpdateDisplay()

    End Sub

    '*** ReadSessionFileList
    Private Sub ReadSessionFileList(ByVal bRefresh As Boolean)
        ' Integer, so the seconds-per-500 m value is rounded on assignment; it stays 0 when no
        ' distance was logged.
        Dim avgSpeed As Integer
        Dim DataFolders() As String
        Dim rowIdx As Integer
        Dim sessionFolder As String

        'If desired directory is not present we are creating it here
        If Directory.Exists(GetEnvironmentVariable("USERPROFILE") & SESSION_FOLDER) = False Then
            Try
                Directory.CreateDirectory(GetEnvironmentVariable("USERPROFILE") & SESSION_FOLDER)
            Catch excpt As Exception
                MessageBox.Show("Cannot Create Session Data Folder", "Session Folder Error", MessageBoxButtons.OK)
                Exit Sub
            End Try
        End If

        ' Read List Of Data Folders
        DataFolders = Directory.GetDirectories(GetEnvironmentVariable("USERPROFILE") & SESSION_FOLDER)

        '*** Read & Total Sessions
        ' Manage New Sessions vs Restoring Backup
        TotalSessions = 0
        ' All totals restart at zero, so a refresh after a delete recounts only what is left on
        ' disk.
        TotalTime = 0
        TotalDistance = 0
        TotalCals = 0
        TotalStrokes = 0
        For Each sessionFolder In DataFolders
            ' Handle Temp Backup Folder 
            If Path.GetFileName(sessionFolder) = "tmp" Then Continue For
            ' A folder counts only if it holds either summary file and its summary gives a
            ' positive duration; the tmp backup folder is skipped just above so it is never
            ' counted as a session.
            If (File.Exists(sessionFolder & "\" & SESSION_SUMMARY_FILE) Or File.Exists(sessionFolder & "\" & FDF_SESSION_SUMMARY_FILE)) Then
                ' Process Valid Session Data Folders
                Call oSessionData.ReadSessionSummary(sessionFolder)
                If oSessionData.SessionDuration > 0 Then
                    ' Process New Data To Display
                    If Not bRefresh Then
                        ' With bRefresh True, as after a delete, the rows already exist, so only
                        ' the totals are recomputed; with False one row is added for each valid
                        ' folder.
                        rowIdx = Me.SessionList.Rows.Add
                        Me.SessionList.Rows(rowIdx).Cells(0).Value = oSessionData.SessionDate
                        ' Seconds become h:mm:ss from one hour up and m:ss below: 3725 gives
                        ' '1:02:05' and 125 gives '2:05'. SessionList_SortCompare depends on these
                        ' exact string shapes.
                        If oSessionData.SessionDuration >= 3600.0 Then
                            ' Sessions > 1 Hour
                            Me.SessionList.Rows(rowIdx).Cells(1).Value = _
                                Format(Int(oSessionData.SessionDuration / 3600.0), "#0:") & _
                                Format(Int(oSessionData.SessionDuration / 60.0) Mod 60, "#00:") & _
                                Format(Int(oSessionData.SessionDuration) Mod 60.0, "00")
                        Else
                            Me.SessionList.Rows(rowIdx).Cells(1).Value = _
                                Format(Int(oSessionData.SessionDuration / 60.0), "#0:") & _
                                 Format(Int(oSessionData.SessionDuration) Mod 60.0, "00")
                        End If
                        Me.SessionList.Rows(rowIdx).Cells(2).Value = oSessionData.SessionDistance
                        Me.SessionList.Rows(rowIdx).Cells(3).Value = Math.Round(oSessionData.SessionCals, 0)
                        Me.SessionList.Rows(rowIdx).Cells(4).Value = oSessionData.HRAvg
                        ' The folder path in Tag is how selection, loading and deletion find the
                        ' session's files.
                        Me.SessionList.Rows(rowIdx).Tag = sessionFolder
                    End If
                    TotalSessions += 1
                    TotalTime += oSessionData.SessionDuration
                    TotalDistance += oSessionData.SessionDistance
                    TotalCals += oSessionData.SessionCals
                    TotalStrokes += oSessionData.SessionStrokes
                End If
            End If
        Next

        ' If Distance Is Zero, Then Don't Bother (Div By Zero Error)
        If TotalDistance > 0.0 Then avgSpeed = 500.0 * TotalTime / TotalDistance

        ' Display Summary Totaals
        SummarySessions.Text = TotalSessions.ToString
        ' Total time shows hours and minutes only, so 5400 s gives '1:30'; distance is metres
        ' shown as kilometres, so 6000 gives '6.0'.
        SummaryDuration.Text = Format(Int(TotalTime / 3600.0), "#0") & ":" & Format(Int(TotalTime / 60.0) Mod 60.0, "00")
        SummaryDistance.Text = Format(TotalDistance / 1000.0, "#0.0")
        SummaryCals.Text = Format(TotalCals, "#0")
        SummaryStrokes.Text = TotalStrokes.ToString
        ' avgSpeed is seconds per 500 m across all sessions: 1800 s over 6000 m gives 150, shown
        ' as '2:30'.
        SummaryAvgSpeed.Text = Format(Int(avgSpeed / 60.0), "#0") & ":" & Format((avgSpeed Mod 60), "00")

    End Sub

    '*** Update Chart Graph Using Stroke & HR Data
    Private Sub UpdateGraph()
        ' XCount numbers strokes from 1, matching the stroke axis minimum set below.
        Dim XCount As Integer = 1
        Dim sLabel As String
        Dim tLabel As Double = 0
        ' Starting tops for the heart-rate and power axes, raised below to fit the session's
        ' maxima.
        Dim MaxHR As Integer = 125
        Dim MaxPower As Integer = 200

        ' Erase All Previous Data 
        SessionChart.Series(0).Points.Clear()
        SessionChart.Series(1).Points.Clear()
        SessionChart.Series(2).Points.Clear()
        SessionChart.Series(3).Points.Clear()
        ' Custom labels are added only in the ten-minute branch below, so clearing them here keeps
        ' a long session's labels off a short one; everything is cleared before the early exit, so
        ' an empty session leaves a blank chart.
        SessionChart.ChartAreas(0).AxisX.CustomLabels.Clear()

        ' Should We Do Anything At All ?
        If oSessionData.SessionStrokes = 0 Or oSessionData.SessionDistance = 0 Or oSessionData.SessionDuration = 0 Then Exit Sub

        '================================================================================================        
        tLabel = oSessionData.ActualSessionDuration

        ' Sessions of 600 s or more get 11 hand-made labels at 0, d/10, and so on up to d, each
        ' spanning half an interval either side so its text centres on the tick: d = 1200 gives
        ' 0:00, 2:00, up to 20:00. Shorter sessions use the chart's own numeric labels in seconds.
        If tLabel >= 600 Then
            '*** We Define Range And Filling Areas On Speed Graph, So Our Ranges Are Static
            Dim LabelTickInterval As Double
            Dim labelTime As Double
            LabelTickInterval = tLabel / 10
            labelTime = 0

            ' From an hour up the labels switch to h:mm:ss: at d = 7200 the sixth label, at 3600
            ' s, reads '1:00:00'.
            SessionChart.ChartAreas(0).AxisX.Title = IIf(tLabel >= 3600, "Time (h:mm:ss)", "Time (m:ss)")
            '*** Set up 10 on each axis, 
            Dim i As Integer = 0
            Do
                'Checking the live data If the duration is greater 1 hr than how it will be 
                'displayed on the time Axis
                If tLabel >= 3600 Then
                    sLabel = String.Format("{0}:{1:00}:{2:00}", Int(labelTime / 3600), Int((labelTime Mod 3600) / 60), Int(labelTime Mod 60))
                Else
                    sLabel = String.Format("{0}:{1:00}", Int(labelTime / 60), Int(labelTime Mod 60))
                End If
                'Actual command For setting the time Axis
                SessionChart.ChartAreas(0).AxisX.CustomLabels.Add(labelTime - (LabelTickInterval / 2), _
                                                                labelTime + (LabelTickInterval / 2), sLabel,
                                                                0, DataVisualization.Charting.LabelMarkStyle.None)
                'Calc the actual displayed time to be displayed on the time Axis
                labelTime = labelTime + LabelTickInterval

                i = i + 1
            Loop Until i > 10

            '*** Set Time Range And Lines
            SessionChart.ChartAreas(0).AxisX.Minimum = 0
            SessionChart.ChartAreas(0).AxisX.Maximum = oSessionData.ActualSessionDuration
            SessionChart.ChartAreas(0).AxisX.MajorGrid.Interval = (oSessionData.ActualSessionDuration / 10)
            SessionChart.ChartAreas(0).AxisX.Interval = (oSessionData.ActualSessionDuration / 10)
        Else
            ' Below ten minutes, grid lines fall every fifth of the session and axis labels every
            ' tenth.
            SessionChart.ChartAreas(0).AxisX.Title = "Time (seconds)"

            '*** Set Time Range And Lines
            SessionChart.ChartAreas(0).AxisX.Minimum = 0
            SessionChart.ChartAreas(0).AxisX.Maximum = oSessionData.ActualSessionDuration
            SessionChart.ChartAreas(0).AxisX.MajorGrid.Interval = (oSessionData.ActualSessionDuration / 5)
            SessionChart.ChartAreas(0).AxisX.Interval = (oSessionData.ActualSessionDuration / 10)
        End If


        '================================================================================================
        '*** Set Speed & HR, Range Is 0 - 300 for Speed, `50 - 175 for HR
        SessionChart.ChartAreas(0).AxisY.Minimum = 0
        ' The speed axis is fixed at 0 to 300 in steps of 30, whatever the session's values.
        SessionChart.ChartAreas(0).AxisY.Maximum = 300
        SessionChart.ChartAreas(0).AxisY.Interval = 30
        ' The heart-rate top starts at 125 and rises by 50 until it reaches HRMax: HRMax 160 gives
        ' 175 and 190 gives 225. Its five divisions run from the fixed bottom of 50, so a top of
        ' 175 gives steps of 25.
        Do While MaxHR < oSessionData.HRMax
            MaxHR = MaxHR + 50
        Loop

        SessionChart.ChartAreas(0).AxisY2.Minimum = 50
        SessionChart.ChartAreas(0).AxisY2.Maximum = MaxHR
        SessionChart.ChartAreas(0).AxisY2.MajorGrid.Interval = (MaxHR - 50) / 5
        SessionChart.ChartAreas(0).AxisY2.Interval = (MaxHR - 50) / 5

        '================================================================================================
        '*** Set Power & SPM, Range is 0 - 1000 for Power, 0 - 50 for SPM
        ' Set Ranges For Power And SPM Based On Data
        SessionChart.ChartAreas(1).AxisX.Minimum = 1
        ' The stroke axis runs from stroke 1 to the last stroke, split into five intervals.
        SessionChart.ChartAreas(1).AxisX.Maximum = oSessionData.SessionStrokes
        SessionChart.ChartAreas(1).AxisX.MajorGrid.Interval = (oSessionData.SessionStrokes - 1) / 5
        SessionChart.ChartAreas(1).AxisX.Interval = (oSessionData.SessionStrokes - 1) / 5

        ' The power top becomes 200, 500 or 1000: PowerMax 350 gives 500 and 700 gives 1000, while
        ' anything past 1000 still gets 1000. The second test can pass only after the first has
        ' raised the limit to 500.
        If oSessionData.PowerMax > MaxPower Then MaxPower = 500
        If oSessionData.PowerMax > MaxPower Then MaxPower = 1000

        SessionChart.ChartAreas(1).AxisY.Minimum = 0
        SessionChart.ChartAreas(1).AxisY.Maximum = MaxPower
        SessionChart.ChartAreas(1).AxisY.Interval = MaxPower / 5
        ' Below a 1000 top, the label format adds a leading space.
        SessionChart.ChartAreas(1).AxisY.LabelStyle.Format = IIf(MaxPower < 1000, " #0", "#0")

        SessionChart.ChartAreas(1).AxisY2.Minimum = 0
        ' The SPM axis is fixed at 0 to 50.
        SessionChart.ChartAreas(1).AxisY2.Maximum = 50

        '================================================================================================
        '*** Load Speed & HR Data From Data Files
        If (oSessionData.StrokeData.Count > 1) Then
            For Each tStroke As StrokeInstance In oSessionData.StrokeData
                SessionChart.Series("500m Time").Points.AddXY(tStroke.Time, tStroke.Speed)
                SessionChart.Series("Power").Points.AddXY(XCount, tStroke.Power)
                SessionChart.Series("SPM").Points.AddXY(XCount, tStroke.SPM)
                XCount += 1
            Next
        End If

        ' Heart rate comes from its own list with its own time values, so it is plotted
        ' independently of the strokes.
        If (oSessionData.HRData.Count > 1) Then
            For Each tHRStat As HRInstance In oSessionData.HRData
                SessionChart.Series("Heart Rate").Points.AddXY(tHRStat.Time, tHRStat.HR)
            Next
        End If
      
    End Sub

    '*** UpdateDisplay - Update Forms Display With Current Data 
    Private Sub UpdateDisplay()

        ' No Data Use Default Display Data
        If TotalSessions = 0 Then
            ' With no sessions every label shows '...' and each series gets one zero point, the
            ' fourth at x = 1, then the method returns before anything in oSessionData is read.
            SessionDate.Text = "..."
            SessionTime.Text = "..."
            SessionDuration.Text = "..."
            SessionDistance.Text = "..."
            SessionCals.Text = "..."
            SessionStrokes.Text = "..."
            SessionLevel.Text = "..."
            SessionDevice.Text = "..."

            SpeedMin.Text = "..."
            SpeedMax.Text = "..."
            SpeedAvg.Text = "..."

            HRMin.Text = "..."
            HRMax.Text = "..."
            HRAvg.Text = "..."

            SPMMin.Text = "..."
            SPMMax.Text = "..."
            SPMAvg.Text = "..."

            PowerMin.Text = "..."
            PowerMax.Text = "..."
            PowerAvg.Text = "..."

            CalsMin.Text = "..."
            CalsMax.Text = "..."
            CalsAvg.Text = "..."

            SessionChart.Series(0).Points.Clear()
            SessionChart.Series(1).Points.Clear()
            SessionChart.Series(2).Points.Clear()
            SessionChart.Series(3).Points.Clear()

            SessionChart.Series(0).Points.AddXY(0, 0)
            SessionChart.Series(1).Points.AddXY(0, 0)
            SessionChart.Series(2).Points.AddXY(0, 0)
            SessionChart.Series(3).Points.AddXY(1, 0)

            Exit Sub
        End If

        ' Update Session Information
        SessionDate.Text = Format(oSessionData.SessionDate, "d/M/yyyy")
        SessionTime.Text = Format(oSessionData.SessionDate, "HH:mm")

        ' Same h:mm:ss or m:ss split as the grid's duration column, giving the same strings.
        If oSessionData.SessionDuration >= 3600.0 Then
            ' Sessions > 1 Hour
            SessionDuration.Text = Format(Int(oSessionData.SessionDuration / 3600.0), "#0:") & _
                                   Format(Int(oSessionData.SessionDuration / 60.0) Mod 60, "#00:") & _
                                   Format(Int(oSessionData.SessionDuration) Mod 60.0, "00")
        Else
            SessionDuration.Text = Format(Int(oSessionData.SessionDuration / 60.0), "#0") & ":" & _
                                   Format(Int(oSessionData.SessionDuration) Mod 60.0, "#00")
        End If
        SessionDistance.Text = Format(oSessionData.SessionDistance, "#,##0")
        SessionCals.Text = Format(oSessionData.SessionCals, "###0")
        SessionStrokes.Text = Format(oSessionData.SessionStrokes, "##0")

        SessionLevel.Text = Format(oSessionData.SessionLevel, "#0")
        ' SessionDevice must be 1 to 12 for the DeviceTypeIndexes lookup to stay in range.
        SessionDevice.Text = DeviceStrings(DeviceTypeIndexes(oSessionData.SessionDevice - 1))

        ' Update Statistics Summary Totals
        SpeedMin.Text = Format(Int(oSessionData.SpeedMin / 60.0), "#0") & ":" & Format((Int(oSessionData.SpeedMin) Mod 60.0), "#00")
        ' Each speed value is taken as seconds and shown as m:ss with the fraction dropped, so
        ' 125.7 gives '2:05'.
        SpeedMax.Text = Format(Int(oSessionData.SpeedMax / 60.0), "#0") & ":" & Format((Int(oSessionData.SpeedMax) Mod 60.0), "#00")
        SpeedAvg.Text = Format(Int(oSessionData.SpeedAvg / 60.0), "#0") & ":" & Format((Int(oSessionData.SpeedAvg) Mod 60.0), "#00")

        HRMin.Text = Format(oSessionData.HRMin, "#0")
        HRMax.Text = Format(oSessionData.HRMax, "#0")
        HRAvg.Text = Format(oSessionData.HRAvg, "#0")

        SPMMin.Text = Format(oSessionData.SPMMin, "#0")
        SPMMax.Text = Format(oSessionData.SPMMax, "#0")
        SPMAvg.Text = Format(oSessionData.SPMAvg, "#0")

        PowerMin.Text = Format(oSessionData.PowerMin, "#0")
        PowerMax.Text = Format(oSessionData.PowerMax, "#0")
        PowerAvg.Text = Format(oSessionData.PowerAvg, "#0")

        CalsMin.Text = Format(oSessionData.CalsMin, "#0")
        CalsMax.Text = Format(oSessionData.CalsMax, "#0")
        CalsAvg.Text = Format(oSessionData.CalsAvg, "#0")

        ' The chart is redrawn only for real data; the placeholder branch above sets its own
        ' points.
        UpdateGraph()

    End Sub

    '*** UpdateView() - Update Displayed Forms, Selected Row Has Changed
    Private Sub UpdateView()

        ' Open With Anything ?
        If Not SessionList.CurrentRow Is Nothing Then
            ' A Nothing Tag skips the read, so UpdateDisplay reuses whatever oSessionData already
            ' holds.
            Dim fs As String
            fs = SessionList.CurrentRow.Tag
            If Not fs Is Nothing Then Call oSessionData.ReadFiles(fs)
        End If

        ' Runs even with no current row, so the labels follow TotalSessions.
        UpdateDisplay()

    End Sub

    '*** SessionList Row Changed
    Private Sub SessionList_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SessionList.SelectionChanged
        UpdateView()
    End Sub

    '*** SessionList Sorted
    Private Sub SessionList_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles SessionList.Sorted

        ' Fix First Row 
        If SessionList.RowCount = 0 Then Exit Sub

        ' After any sort the first row becomes current and its session is reloaded, since the old
        ' selection may have moved.
        SessionList.ClearSelection()

        ' Update Default Selection And Display
        SessionList.CurrentCell = SessionList.Rows(0).Cells(0)
        SessionList.Select()

        UpdateView()
    End Sub

    '*** Show Speed & HR Changed
    Private Sub ShowSpeedHR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowSpeedHR.CheckedChanged
        ' Only the button that became checked acts; the button being unchecked raises the same
        ' event with Checked False and is ignored.
        If (ShowSpeedHR.Checked) Then UpdateView(0)
    End Sub

    '*** Show Power & SPM Changed
    Private Sub ShowPowerSPM_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowPowerSPM.CheckedChanged
        If (ShowPowerSPM.Checked) Then UpdateView(1)
    End Sub

    '*** Show Both Changed
    Private Sub ShowBoth_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowBoth.CheckedChanged
        If (ShowBoth.Checked) Then UpdateView(2)
    End Sub

    '*** Classic Quit & New Session Button Handlers
    Private Sub Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quit.Click
        Me.Close()
    End Sub

    Private Sub NewSession_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewSession.Click
        ' The relative path resolves against the current working directory; this window closes
        ' right after the launch.
        System.Diagnostics.Process.Start(".\SessionRecorder.exe")
        Me.Close()
    End Sub

    '*** Delete Selected Session Data - Also Delete Data Folder
    Private Sub DeleteSession_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteSession.Click
        Dim ConfirmDlg As DialogResult

        ' Display Confirmation Dialog
        ConfirmDlg = MessageBox.Show("Delete Selected Session", "Delete Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ConfirmDlg = Windows.Forms.DialogResult.Yes Then
            ' Get & Confirm Folder
            Dim folder As String
            Dim files() As String
            Dim dataFile As String

            If Me.SessionList.CurrentRow Is Nothing Then Exit Sub
            ' The Tag is the folder path stored by ReadSessionFileList.
            folder = Me.SessionList.CurrentRow.Tag.ToString
            ' Process Valid Data Folders
            If Directory.Exists(folder) Then
                ' Erase All Of Data Files First, Then Folder
                Try
                    ' Only files directly in the folder are deleted, and the non-recursive
                    ' Directory.Delete then needs the folder empty. Any exception, such as from a
                    ' subfolder or a locked file, goes to the Catch, which leaves the row and
                    ' totals untouched, and files already deleted stay deleted.
                    files = Directory.GetFiles(folder)

                    ' Delete All Of The Data Files
                    For Each dataFile In files
                        File.Delete(dataFile)
                    Next

                    ' Delete The Data Folder
                    Directory.Delete(folder)

                    ' Remove From Sessions
                    TotalSessions -= 1
                    ' The folder is gone, so a selection change while the row goes must not read it.
                    Me.SessionList.CurrentRow.Tag = Nothing

                    ' With other rows left, removing the current one moves the selection and
                    ' SelectionChanged loads the next session. When the last row goes there is no
                    ' other row to load, so UpdateDisplay is called directly and, with
                    ' TotalSessions now 0, shows placeholders.
                    If Me.SessionList.RowCount > 1 Then
                        ' Remove Selected
                        Me.SessionList.Rows.Remove(Me.SessionList.CurrentRow)
                    Else
                        ' Remove Last Entry And Update Display
                        Me.SessionList.Rows.Remove(Me.SessionList.CurrentRow)
                        UpdateDisplay()
                    End If

                    ' Update Summary
                    ReadSessionFileList(True)

                Catch excpt As Exception
                    MessageBox.Show("Delete Session Error", "Error!", MessageBoxButtons.OK)
                End Try
            End If
        End If
    End Sub

    '*** Open Setting Dialog - Update Default View Setting Option
    Private Sub Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings.Click
        ' The view is reapplied only on OK, using whatever DefaultView holds once the dialog has
        ' closed.
        If (SettingsDlg.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            UpdateView(My.Settings.DefaultView)
        End If
    End Sub

    '*** Sort Rows Based On Time Only Values, 0:22 - 0:59 = < 1:00, 1:00 >...etc
    Private Sub SessionList_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles SessionList.SortCompare
        '*** Use It For Duration Column Sort, But Not The Rest
        If (e.Column.Index = 1) Then
            ' Duration cells hold the strings built in ReadSessionFileList, and a text sort would
            ' put '10:00' before '9:59'. Both values are instead padded to hh:mm:ss and compared
            ' as seconds: '5:07' becomes '00:05:07', '12:34' becomes '00:12:34' and '1:02:05'
            ' becomes '01:02:05'.
            Dim value1, value2 As Integer
            Dim t1, t2 As String

            t1 = e.CellValue1
            t2 = e.CellValue2
            If t1.Length = 4 Then t1 = "00:0" & t1
            If t1.Length = 5 Then t1 = "00:" & t1
            If t1.Length = 7 Then t1 = "0" & t1

            If t2.Length = 4 Then t2 = "00:0" & t2
            If t2.Length = 5 Then t2 = "00:" & t2
            If t2.Length = 7 Then t2 = "0" & t2

            ' '59:59' gives 3599 and '1:00:00' gives 3600, so the hour-long session sorts after.
            value1 = TimeSpan.Parse(t1).TotalSeconds
            value2 = TimeSpan.Parse(t2).TotalSeconds

            ' Handled is set only for column 1, so every other column keeps the grid's default
            ' comparison.
            e.SortResult = IIf(value1 = value2, 0, IIf(value1 > value2, 1, -1))
            e.Handled = True

        End If

    End Sub
End Class
