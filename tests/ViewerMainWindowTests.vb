' Drives the main window and the settings dialog as a person would; each test runs on one
' thread with the window shown under the X server.
Public Class ViewerMainWindowTests
    Inherits SessionFolderTest

    ' over an hour, and of about five minutes
    Private Const LongSummary As String = "2026-12-05 18:00:00,3725,14000,900,1600,3,7,98,140,125,20,30,26,0.5,0.9,0.6,120,350,210,110,165,150"
    ''' <summary>
    ''' 307 seconds shows as 5:07 and LongSummary's 3725 as 1:02:05; the last field, the HR average,
    ''' fills the list's fifth column.
    ''' </summary>
    Private Const ShortSummary As String = "2026-11-20 06:45:00,307,1200,100,130,3,4,98,140,125,20,30,26,0.5,0.9,0.6,120,350,210,110,165,120"

    Private window As ViewerMainWindow
    Private modalTimer As Timer
    ''' <summary>
    ''' Dialogs already answered; tests count them to check that a click raised exactly one dialog.
    ''' </summary>
    Private ReadOnly answered As New List(Of Form)

    ''' <summary>
    ''' The window is kept in a field so that Dispose can close it, and Show raises Load before the
    ''' test reads the window.
    ''' </summary>
    Private Function Open() As ViewerMainWindow
        window = New ViewerMainWindow
        window.Show()
        Return window
    End Function

    ' Answers every modal dialog (a message box or the settings dialog) from a timer, as a
    ' person would, and keeps each one answered, so that no test waits on a dialog.
    Private Sub AnswerModal(ByVal answer As Action(Of Form))
        ' Clearing makes the count cover only the dialogs raised by the next action.
        answered.Clear()
        ' Only one timer answers at a time; an old one would go on giving the previous answer.
        If modalTimer IsNot Nothing Then modalTimer.Dispose()
        ' A WinForms timer ticks on the UI thread, so it still runs inside the modal dialog's
        ' message loop while PerformClick waits for that dialog to close.
        modalTimer = New Timer With {.Interval = 50}
        AddHandler modalTimer.Tick, Sub()
                                        ' The list is copied first because answering can close a
                                        ' dialog and change OpenForms during the loop.
                                        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If dialog.Modal AndAlso Not answered.Contains(dialog) Then
                                                answered.Add(dialog)
                                                ' Setting DialogResult closes a modal form, which
                                                ' returns control to the click that opened it.
                                                answer(dialog)
                                            End If
                                        Next
                                    End Sub
        modalTimer.Start()
    End Sub

    Private Shared Function Column(ByVal w As ViewerMainWindow, ByVal index As Integer) As String()
        ' FormattedValue gives the text as shown, such as 1:02:05 for 3725 seconds.
        Return w.SessionList.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(index).FormattedValue)).ToArray()
    End Function

    Public Overrides Sub Dispose()
        ' Quit and New Session leave the window already disposed, so only a window that is still
        ' open is closed.
        If window IsNot Nothing AndAlso Not window.IsDisposed Then window.Close()
        If modalTimer IsNot Nothing Then modalTimer.Dispose()
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub StartWithoutSessionsCreatesFolderAndShowsNothing()
        Dim w As ViewerMainWindow = Open()

        ' Opening creates the sessions folder under this test's USERPROFILE even when there are no
        ' sessions.
        Assert.True(Directory.Exists(Path.Combine(Profile, "LanvaroSavedSessions")))
        Assert.Equal(0, w.SessionList.RowCount)
        Assert.Equal("0", w.SummarySessions.Text)
        Assert.Equal("0:00", w.SummaryDuration.Text)
        Assert.Equal("...", w.SessionDuration.Text)
        Assert.Equal("...", w.SpeedAvg.Text)
    End Sub

    <Fact>
    Public Sub ListShowsSessionsNewestFirstWithTotals()
        WriteSession("A", ExampleSummary)
        WriteSession("B", LongSummary, withHeartRate:=False)
        WriteSession("C", ShortSummary, "fdf")
        ' D has a zero duration and tmp is the name of the last folder; neither is expected in the
        ' list, which keeps three rows.
        WriteSession("D", "2026-12-10 06:45:00,0,0,0,0,3,4,98,140,125,20,30,26,0.5,0.9,0.6,120,350,210,110,165,120")
        WriteSession("tmp", ExampleSummary)

        Dim w As ViewerMainWindow = Open()

        ' Newest first: 5 Dec, 1 Dec, 20 Nov, so 3725, 1250 and 307 seconds.
        Assert.Equal({"1:02:05", "20:50", "5:07"}, Column(w, 1))
        Assert.Equal({"14,000", "5,000", "1,200"}, Column(w, 2))
        Assert.Equal({"150", "140", "120"}, Column(w, 4))
        Assert.Equal("3", w.SummarySessions.Text)
        ' 3725 + 1250 + 307 = 5282 s, about 88 minutes, shown as 1:28; 14000 + 5000 + 1200 = 20200
        ' m shows as 20.2.
        Assert.Equal("1:28", w.SummaryDuration.Text)
        Assert.Equal("20.2", w.SummaryDistance.Text)
        Assert.Equal("1320", w.SummaryCals.Text)
        Assert.Equal("2270", w.SummaryStrokes.Text)
        ' 5282 s over 20200 m is 130.7 s per 500 m, shown rounded as 2:11.
        Assert.Equal("2:11", w.SummaryAvgSpeed.Text)
    End Sub

    <Fact>
    Public Sub SelectingARowShowsItsFiguresAndChart()
        WriteSession("A", ExampleSummary)
        WriteSession("B", LongSummary, withHeartRate:=False)
        Dim w As ViewerMainWindow = Open()

        ' Row 1 is A, since B's later date puts B first.
        w.SessionList.CurrentCell = w.SessionList.Rows(1).Cells(0)

        Assert.Equal("1/12/2026", w.SessionDate.Text)
        Assert.Equal("07:30", w.SessionTime.Text)
        Assert.Equal("20:50", w.SessionDuration.Text)
        Assert.Equal("5,000", w.SessionDistance.Text)
        Assert.Equal("540", w.SessionStrokes.Text)
        Assert.Equal("20 Level IPM", w.SessionDevice.Text)
        ' Speed figures 98, 140 and 125 seconds show as m:ss.
        Assert.Equal({"1:38", "2:20", "2:05"}, {w.SpeedMin.Text, w.SpeedMax.Text, w.SpeedAvg.Text})
        ' A has a heart-rate file, so its readings (120, 140, 130) are shown rather than the
        ' summary's 110, 165 and 140.
        Assert.Equal({"120", "140", "130"}, {w.HRMin.Text, w.HRMax.Text, w.HRAvg.Text})
        Dim chart As Chart = w.SessionChart
        Assert.Equal(3, chart.Series("500m Time").Points.Count)
        Assert.Equal(3, chart.Series("Heart Rate").Points.Count)
        Assert.Equal(1250.0, chart.ChartAreas(0).AxisX.Maximum)
        Assert.Equal(175.0, chart.ChartAreas(0).AxisY2.Maximum)
        Assert.Equal(540.0, chart.ChartAreas(1).AxisX.Maximum)
        Assert.Equal(500.0, chart.ChartAreas(1).AxisY.Maximum)
        Assert.Equal("Time (m:ss)", chart.ChartAreas(0).AxisX.Title)
        ' Eleven labels, the last (index 10) standing at the full 1250 s and reading 20:50.
        Assert.Equal(11, chart.ChartAreas(0).AxisX.CustomLabels.Count)
        Assert.Equal("20:50", chart.ChartAreas(0).AxisX.CustomLabels(10).Text)
    End Sub

    <Fact>
    Public Sub ChartTimeAxisAndScalesFollowTheSession()
        ' Long, shown first, has PowerMax 900 and HRMax 190 with no heart-rate file; Short has
        ' PowerMax 150 and a heart-rate file.
        WriteSession("Long", "2026-12-05 18:00:00,3725,14000,900,1600,3,7,98,140,125,20,30,26,0.5,0.9,0.6,120,900,210,110,190,150", withHeartRate:=False)
        WriteSession("Short", "2026-11-20 06:45:00,307,1200,100,130,3,4,98,140,125,20,30,26,0.5,0.9,0.6,120,150,110,110,165,120")
        Dim w As ViewerMainWindow = Open()
        Dim area As ChartArea = w.SessionChart.ChartAreas(0)

        ' Over an hour, the time axis title and labels switch to h:mm:ss.
        Assert.Equal("Time (h:mm:ss)", area.AxisX.Title)
        Assert.Equal("1:02:05", area.AxisX.CustomLabels(10).Text)
        Assert.Equal(225.0, area.AxisY2.Maximum)
        Assert.Equal(1000.0, w.SessionChart.ChartAreas(1).AxisY.Maximum)
        Assert.Empty(w.SessionChart.Series("Heart Rate").Points)

        w.SessionList.CurrentCell = w.SessionList.Rows(1).Cells(0)

        ' At 307 s the axis uses plain seconds, and the earlier session's custom labels are
        ' removed.
        Assert.Equal("Time (seconds)", area.AxisX.Title)
        Assert.Empty(area.AxisX.CustomLabels)
        Assert.Equal(200.0, w.SessionChart.ChartAreas(1).AxisY.Maximum)
    End Sub

    <Fact>
    Public Sub ChartViewButtonsShowTheirAreasAndTheChoiceIsRestored()
        ' The click overwrites the stored 2 with 1.
        My.Settings.DefaultView = 2
        Open().ShowPowerSPM.PerformClick()

        Assert.False(window.SessionChart.ChartAreas(0).Visible)
        Assert.True(window.SessionChart.ChartAreas(1).Visible)
        Assert.Equal(1, My.Settings.DefaultView)

        window.Close()
        ' A new window reads the saved view back and checks the matching button.
        Dim w As ViewerMainWindow = Open()

        Assert.True(w.ShowPowerSPM.Checked)
        Assert.False(w.SessionChart.ChartAreas(0).Visible)
        ' ShowSpeedHR shows area 0 only.
        w.ShowSpeedHR.PerformClick()
        Assert.True(w.SessionChart.ChartAreas(0).Visible)
        Assert.False(w.SessionChart.ChartAreas(1).Visible)
    End Sub

    <Fact>
    Public Sub SortingByDurationUsesTimeValueAndShowsTopRow()
        WriteSession("A", ExampleSummary)
        WriteSession("B", LongSummary)
        WriteSession("C", ShortSummary)
        WriteSession("D", "2026-11-21 06:45:00,599,2400,100,260,3,4,98,140,125,20,30,26,0.5,0.9,0.6,120,350,210,110,165,120")
        Dim w As ViewerMainWindow = Open()
        ' A row other than the top one is selected first, so that the test sees the selection move
        ' after the sort.
        w.SessionList.CurrentCell = w.SessionList.Rows(2).Cells(0)

        ' The values sort as 307 < 599 < 1250 < 3725, not by text, which would put 1:02:05 first;
        ' this is the column's first sort, so ascending is not flipped.
        w.SessionList.Sort(w.SessionList.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        Assert.Equal({"5:07", "9:59", "20:50", "1:02:05"}, Column(w, 1))
        Assert.Equal(0, w.SessionList.CurrentRow.Index)
        Assert.Equal("5:07", w.SessionDuration.Text)
    End Sub

    <Fact>
    Public Sub DeleteAsksThenRemovesTheSessionAndBlanksAfterTheLast()
        WriteSession("A", ExampleSummary)
        WriteSession("B", LongSummary)
        Dim w As ViewerMainWindow = Open()

        ' B is the newest, so it is the row selected on opening; answering No must leave both rows
        ' and B's folder.
        AnswerModal(Sub(box) box.DialogResult = DialogResult.No)
        w.DeleteSession.PerformClick()
        ' Each click must raise exactly one confirmation.
        Assert.Single(answered)
        Assert.Equal(2, w.SessionList.RowCount)
        Assert.True(Directory.Exists(Path.Combine(Profile, "LanvaroSavedSessions", "B")))

        AnswerModal(Sub(box) box.DialogResult = DialogResult.Yes)
        w.DeleteSession.PerformClick()
        Assert.Single(answered)
        Assert.False(Directory.Exists(Path.Combine(Profile, "LanvaroSavedSessions", "B")))
        Assert.Equal(1, w.SessionList.RowCount)
        Assert.Equal("1", w.SummarySessions.Text)
        ' Once B is gone, A is shown, its 1250 s as 20:50.
        Assert.Equal("20:50", w.SessionDuration.Text)

        AnswerModal(Sub(box) box.DialogResult = DialogResult.Yes)
        w.DeleteSession.PerformClick()
        Assert.Single(answered)
        Assert.Equal(0, w.SessionList.RowCount)
        Assert.Equal("0", w.SummarySessions.Text)
        ' Deleting the last session returns the figures to the empty state seen at start.
        Assert.Equal("...", w.SessionDuration.Text)
    End Sub

    <Fact>
    Public Sub SettingsDialogSavesOnOkAndChangesNothingOnCancel()
        My.Settings.DefaultView = 0
        Dim w As ViewerMainWindow = Open()
        Dim shown As String = Nothing
        Dim selected As Integer = -1
        Dim hasLogo As Boolean

        ' The handler records what the dialog shows on opening, then picks view 2 and presses OK.
        AnswerModal(Sub(dialog)
                        Dim settings As SettingsDlg = CType(dialog, SettingsDlg)
                        shown = settings.VersionLabel.Text
                        selected = settings.DefaultView.SelectedIndex
                        hasLogo = settings.PictureBox1.Image IsNot Nothing
                        settings.DefaultView.SelectedIndex = 2
                        settings.OK_Button.PerformClick()
                    End Sub)
        w.Settings.PerformClick()

        Assert.Equal("Version 1.3.1", shown)
        Assert.Equal(0, selected)
        Assert.True(hasLogo)
        Assert.Equal(2, My.Settings.DefaultView)
        ' OK saves view 2 and checks ShowBoth in the main window at once.
        Assert.True(w.ShowBoth.Checked)

        ' Choosing 1 and then pressing Cancel must leave both the setting and the buttons as they
        ' were.
        AnswerModal(Sub(dialog)
                        CType(dialog, SettingsDlg).DefaultView.SelectedIndex = 1
                        CType(dialog, SettingsDlg).Cancel_Button.PerformClick()
                    End Sub)
        w.Settings.PerformClick()

        Assert.Equal(2, My.Settings.DefaultView)
        Assert.True(w.ShowBoth.Checked)
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        Open().Quit.PerformClick()

        ' Closing a shown non-modal form disposes it, so the field is checked for IsDisposed.
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub NewSessionStartsTheRecorderAndCloses()
        ' a recorder at the path the viewer names, that leaves a mark when it runs
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Profile, "bin")).FullName
        Dim recorder As String = Path.Combine(folder, "SessionRecorder.exe")
        File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "touch started" & vbLf)
        ' WaitForExit makes sure the script is executable before the click starts it.
        Process.Start("chmod", "+x " & recorder).WaitForExit()
        Dim before As String = Environment.CurrentDirectory
        ' The viewer looks for the recorder in the current folder, which is changed only for the
        ' click and restored in Finally for the later tests.
        Environment.CurrentDirectory = folder
        Try
            Open().NewSession.PerformClick()
        Finally
            Environment.CurrentDirectory = before
        End Try

        Assert.True(window.IsDisposed)
        Dim waited As Integer = 0
        ' The recorder runs apart from the test, so the test polls every 100 ms for up to 10 s;
        ' touch writes its mark in the folder that was current when the recorder started.
        While Not File.Exists(Path.Combine(folder, "started")) AndAlso waited < 10000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        Assert.True(File.Exists(Path.Combine(folder, "started")))
    End Sub
End Class
