<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewerMainWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim CustomLabel1 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel12 As System.Windows.Forms.DataVisualization.Charting.CustomLabel
        Dim CustomLabel2 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel3 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel4 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel5 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel6 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel7 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel8 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel9 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        CustomLabel12 = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        ChartArea4 = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle18 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle17 = New System.Windows.Forms.DataGridViewCellStyle()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(ViewerMainWindow))
        Me.SpeedMin = New System.Windows.Forms.Label()
        Me.SpeedAvg = New System.Windows.Forms.Label()
        Me.SpeedMax = New System.Windows.Forms.Label()
        Me.HRMin = New System.Windows.Forms.Label()
        Me.HRAvg = New System.Windows.Forms.Label()
        Me.HRMax = New System.Windows.Forms.Label()
        Me.SPMMin = New System.Windows.Forms.Label()
        Me.SPMAvg = New System.Windows.Forms.Label()
        Me.SPMMax = New System.Windows.Forms.Label()
        Me.PowerMin = New System.Windows.Forms.Label()
        Me.PowerAvg = New System.Windows.Forms.Label()
        Me.PowerMax = New System.Windows.Forms.Label()
        Me.CalsMin = New System.Windows.Forms.Label()
        Me.CalsAvg = New System.Windows.Forms.Label()
        Me.CalsMax = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SessionDevice = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SessionLevel = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SessionStrokes = New System.Windows.Forms.Label()
        Me.SessionCals = New System.Windows.Forms.Label()
        Me.SessionDistance = New System.Windows.Forms.Label()
        Me.SessionDuration = New System.Windows.Forms.Label()
        Me.SessionTime = New System.Windows.Forms.Label()
        Me.SessionDate = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SummaryAvgSpeed = New System.Windows.Forms.Label()
        Me.SummaryStrokes = New System.Windows.Forms.Label()
        Me.SummaryCals = New System.Windows.Forms.Label()
        Me.SummaryDistance = New System.Windows.Forms.Label()
        Me.SummaryDuration = New System.Windows.Forms.Label()
        Me.SummarySessions = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.SessionData = New System.Windows.Forms.TabPage()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.ShowBoth = New System.Windows.Forms.RadioButton()
        Me.ShowSpeedHR = New System.Windows.Forms.RadioButton()
        Me.ShowPowerSPM = New System.Windows.Forms.RadioButton()
        Me.SessionChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Statistics = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SessionList = New SortingDataGridView()
        Me.SDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Duration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Distance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cals = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvgHR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowerNotify = New System.Windows.Forms.NotifyIcon()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Settings = New System.Windows.Forms.Button()
        Me.DeleteSession = New System.Windows.Forms.Button()
        Me.NewSession = New System.Windows.Forms.Button()
        Me.Quit = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SessionData.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.SessionChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Statistics.SuspendLayout()
        CType(Me.SessionList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SpeedMin
        '
        Me.SpeedMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SpeedMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeedMin.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedMin.ForeColor = System.Drawing.Color.Blue
        Me.SpeedMin.Location = New System.Drawing.Point(185, 43)
        Me.SpeedMin.Name = "SpeedMin"
        Me.SpeedMin.Size = New System.Drawing.Size(130, 45)
        Me.SpeedMin.TabIndex = 0
        Me.SpeedMin.Text = "..."
        Me.SpeedMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpeedAvg
        '
        Me.SpeedAvg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SpeedAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeedAvg.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SpeedAvg.Location = New System.Drawing.Point(313, 43)
        Me.SpeedAvg.Name = "SpeedAvg"
        Me.SpeedAvg.Size = New System.Drawing.Size(130, 45)
        Me.SpeedAvg.TabIndex = 1
        Me.SpeedAvg.Text = "..."
        Me.SpeedAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SpeedMax
        '
        Me.SpeedMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SpeedMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SpeedMax.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedMax.ForeColor = System.Drawing.Color.Red
        Me.SpeedMax.Location = New System.Drawing.Point(441, 43)
        Me.SpeedMax.Name = "SpeedMax"
        Me.SpeedMax.Size = New System.Drawing.Size(130, 45)
        Me.SpeedMax.TabIndex = 2
        Me.SpeedMax.Text = "..."
        Me.SpeedMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HRMin
        '
        Me.HRMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HRMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRMin.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HRMin.ForeColor = System.Drawing.Color.Blue
        Me.HRMin.Location = New System.Drawing.Point(185, 88)
        Me.HRMin.Name = "HRMin"
        Me.HRMin.Size = New System.Drawing.Size(130, 45)
        Me.HRMin.TabIndex = 3
        Me.HRMin.Text = "..."
        Me.HRMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HRAvg
        '
        Me.HRAvg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HRAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRAvg.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HRAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HRAvg.Location = New System.Drawing.Point(313, 88)
        Me.HRAvg.Name = "HRAvg"
        Me.HRAvg.Size = New System.Drawing.Size(130, 45)
        Me.HRAvg.TabIndex = 4
        Me.HRAvg.Text = "..."
        Me.HRAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HRMax
        '
        Me.HRMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HRMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRMax.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HRMax.ForeColor = System.Drawing.Color.Red
        Me.HRMax.Location = New System.Drawing.Point(441, 88)
        Me.HRMax.Name = "HRMax"
        Me.HRMax.Size = New System.Drawing.Size(130, 45)
        Me.HRMax.TabIndex = 5
        Me.HRMax.Text = "..."
        Me.HRMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SPMMin
        '
        Me.SPMMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SPMMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SPMMin.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPMMin.ForeColor = System.Drawing.Color.Blue
        Me.SPMMin.Location = New System.Drawing.Point(185, 133)
        Me.SPMMin.Name = "SPMMin"
        Me.SPMMin.Size = New System.Drawing.Size(130, 45)
        Me.SPMMin.TabIndex = 6
        Me.SPMMin.Text = "..."
        Me.SPMMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SPMAvg
        '
        Me.SPMAvg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SPMAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SPMAvg.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPMAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SPMAvg.Location = New System.Drawing.Point(313, 133)
        Me.SPMAvg.Name = "SPMAvg"
        Me.SPMAvg.Size = New System.Drawing.Size(130, 45)
        Me.SPMAvg.TabIndex = 7
        Me.SPMAvg.Text = "..."
        Me.SPMAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SPMMax
        '
        Me.SPMMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SPMMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SPMMax.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPMMax.ForeColor = System.Drawing.Color.Red
        Me.SPMMax.Location = New System.Drawing.Point(441, 133)
        Me.SPMMax.Name = "SPMMax"
        Me.SPMMax.Size = New System.Drawing.Size(130, 45)
        Me.SPMMax.TabIndex = 8
        Me.SPMMax.Text = "..."
        Me.SPMMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PowerMin
        '
        Me.PowerMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PowerMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PowerMin.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerMin.ForeColor = System.Drawing.Color.Blue
        Me.PowerMin.Location = New System.Drawing.Point(185, 178)
        Me.PowerMin.Name = "PowerMin"
        Me.PowerMin.Size = New System.Drawing.Size(130, 45)
        Me.PowerMin.TabIndex = 9
        Me.PowerMin.Text = "..."
        Me.PowerMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PowerAvg
        '
        Me.PowerAvg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PowerAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PowerAvg.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PowerAvg.Location = New System.Drawing.Point(313, 178)
        Me.PowerAvg.Name = "PowerAvg"
        Me.PowerAvg.Size = New System.Drawing.Size(130, 45)
        Me.PowerAvg.TabIndex = 10
        Me.PowerAvg.Text = "..."
        Me.PowerAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PowerMax
        '
        Me.PowerMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PowerMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PowerMax.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerMax.ForeColor = System.Drawing.Color.Red
        Me.PowerMax.Location = New System.Drawing.Point(441, 178)
        Me.PowerMax.Name = "PowerMax"
        Me.PowerMax.Size = New System.Drawing.Size(130, 45)
        Me.PowerMax.TabIndex = 11
        Me.PowerMax.Text = "..."
        Me.PowerMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalsMin
        '
        Me.CalsMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CalsMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalsMin.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalsMin.ForeColor = System.Drawing.Color.Blue
        Me.CalsMin.Location = New System.Drawing.Point(185, 223)
        Me.CalsMin.Name = "CalsMin"
        Me.CalsMin.Size = New System.Drawing.Size(130, 45)
        Me.CalsMin.TabIndex = 12
        Me.CalsMin.Text = "..."
        Me.CalsMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalsAvg
        '
        Me.CalsAvg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CalsAvg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalsAvg.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalsAvg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CalsAvg.Location = New System.Drawing.Point(313, 223)
        Me.CalsAvg.Name = "CalsAvg"
        Me.CalsAvg.Size = New System.Drawing.Size(130, 45)
        Me.CalsAvg.TabIndex = 13
        Me.CalsAvg.Text = "..."
        Me.CalsAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CalsMax
        '
        Me.CalsMax.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CalsMax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CalsMax.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalsMax.ForeColor = System.Drawing.Color.Red
        Me.CalsMax.Location = New System.Drawing.Point(441, 223)
        Me.CalsMax.Name = "CalsMax"
        Me.CalsMax.Size = New System.Drawing.Size(130, 45)
        Me.CalsMax.TabIndex = 14
        Me.CalsMax.Text = "..."
        Me.CalsMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.SessionDevice)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.SessionLevel)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.SessionStrokes)
        Me.GroupBox1.Controls.Add(Me.SessionCals)
        Me.GroupBox1.Controls.Add(Me.SessionDistance)
        Me.GroupBox1.Controls.Add(Me.SessionDuration)
        Me.GroupBox1.Controls.Add(Me.SessionTime)
        Me.GroupBox1.Controls.Add(Me.SessionDate)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Location = New System.Drawing.Point(200, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 176)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Session Information"
        '
        'SessionDevice
        '
        Me.SessionDevice.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionDevice.ForeColor = System.Drawing.Color.Yellow
        Me.SessionDevice.Location = New System.Drawing.Point(48, 145)
        Me.SessionDevice.Name = "SessionDevice"
        Me.SessionDevice.Size = New System.Drawing.Size(127, 20)
        Me.SessionDevice.TabIndex = 15
        Me.SessionDevice.Text = "..."
        Me.SessionDevice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionDevice.UseMnemonic = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(8, 147)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 16)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "Device"
        '
        'SessionLevel
        '
        Me.SessionLevel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionLevel.ForeColor = System.Drawing.Color.Yellow
        Me.SessionLevel.Location = New System.Drawing.Point(99, 128)
        Me.SessionLevel.Name = "SessionLevel"
        Me.SessionLevel.Size = New System.Drawing.Size(76, 20)
        Me.SessionLevel.TabIndex = 13
        Me.SessionLevel.Text = "..."
        Me.SessionLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionLevel.UseMnemonic = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(8, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 16)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Level"
        '
        'SessionStrokes
        '
        Me.SessionStrokes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionStrokes.ForeColor = System.Drawing.Color.Yellow
        Me.SessionStrokes.Location = New System.Drawing.Point(99, 111)
        Me.SessionStrokes.Name = "SessionStrokes"
        Me.SessionStrokes.Size = New System.Drawing.Size(76, 20)
        Me.SessionStrokes.TabIndex = 11
        Me.SessionStrokes.Text = "..."
        Me.SessionStrokes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionStrokes.UseMnemonic = False
        '
        'SessionCals
        '
        Me.SessionCals.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionCals.ForeColor = System.Drawing.Color.Yellow
        Me.SessionCals.Location = New System.Drawing.Point(99, 93)
        Me.SessionCals.Name = "SessionCals"
        Me.SessionCals.Size = New System.Drawing.Size(76, 20)
        Me.SessionCals.TabIndex = 10
        Me.SessionCals.Text = "..."
        Me.SessionCals.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionCals.UseMnemonic = False
        '
        'SessionDistance
        '
        Me.SessionDistance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionDistance.ForeColor = System.Drawing.Color.Yellow
        Me.SessionDistance.Location = New System.Drawing.Point(99, 76)
        Me.SessionDistance.Name = "SessionDistance"
        Me.SessionDistance.Size = New System.Drawing.Size(76, 20)
        Me.SessionDistance.TabIndex = 9
        Me.SessionDistance.Text = "..."
        Me.SessionDistance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionDistance.UseMnemonic = False
        '
        'SessionDuration
        '
        Me.SessionDuration.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionDuration.ForeColor = System.Drawing.Color.Yellow
        Me.SessionDuration.Location = New System.Drawing.Point(116, 59)
        Me.SessionDuration.Name = "SessionDuration"
        Me.SessionDuration.Size = New System.Drawing.Size(59, 20)
        Me.SessionDuration.TabIndex = 8
        Me.SessionDuration.Text = "..."
        Me.SessionDuration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionDuration.UseMnemonic = False
        '
        'SessionTime
        '
        Me.SessionTime.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionTime.ForeColor = System.Drawing.Color.Yellow
        Me.SessionTime.Location = New System.Drawing.Point(55, 41)
        Me.SessionTime.Name = "SessionTime"
        Me.SessionTime.Size = New System.Drawing.Size(120, 20)
        Me.SessionTime.TabIndex = 7
        Me.SessionTime.Text = "..."
        Me.SessionTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionTime.UseMnemonic = False
        '
        'SessionDate
        '
        Me.SessionDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionDate.ForeColor = System.Drawing.Color.Yellow
        Me.SessionDate.Location = New System.Drawing.Point(55, 24)
        Me.SessionDate.Name = "SessionDate"
        Me.SessionDate.Size = New System.Drawing.Size(120, 20)
        Me.SessionDate.TabIndex = 6
        Me.SessionDate.Text = "..."
        Me.SessionDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SessionDate.UseMnemonic = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Yellow
        Me.Label17.Location = New System.Drawing.Point(8, 113)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 16)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Strokes"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(8, 95)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(65, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Total Cals"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Yellow
        Me.Label15.Location = New System.Drawing.Point(8, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 16)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Distance (m)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Yellow
        Me.Label14.Location = New System.Drawing.Point(8, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 16)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Duration (m:ss)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(8, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 16)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Time"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(8, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Date"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.SummaryAvgSpeed)
        Me.GroupBox2.Controls.Add(Me.SummaryStrokes)
        Me.GroupBox2.Controls.Add(Me.SummaryCals)
        Me.GroupBox2.Controls.Add(Me.SummaryDistance)
        Me.GroupBox2.Controls.Add(Me.SummaryDuration)
        Me.GroupBox2.Controls.Add(Me.SummarySessions)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox2.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(184, 176)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Summary (Totals)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(12, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 16)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Distance (km)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(12, 121)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(95, 16)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "Average Speed"
        Me.Label26.UseMnemonic = False
        '
        'SummaryAvgSpeed
        '
        Me.SummaryAvgSpeed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryAvgSpeed.ForeColor = System.Drawing.Color.Yellow
        Me.SummaryAvgSpeed.Location = New System.Drawing.Point(115, 119)
        Me.SummaryAvgSpeed.Name = "SummaryAvgSpeed"
        Me.SummaryAvgSpeed.Size = New System.Drawing.Size(60, 20)
        Me.SummaryAvgSpeed.TabIndex = 11
        Me.SummaryAvgSpeed.Text = "..."
        Me.SummaryAvgSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummaryAvgSpeed.UseMnemonic = False
        '
        'SummaryStrokes
        '
        Me.SummaryStrokes.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryStrokes.ForeColor = System.Drawing.Color.Yellow
        Me.SummaryStrokes.Location = New System.Drawing.Point(73, 142)
        Me.SummaryStrokes.Name = "SummaryStrokes"
        Me.SummaryStrokes.Size = New System.Drawing.Size(102, 20)
        Me.SummaryStrokes.TabIndex = 9
        Me.SummaryStrokes.Text = "..."
        Me.SummaryStrokes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummaryStrokes.UseMnemonic = False
        '
        'SummaryCals
        '
        Me.SummaryCals.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryCals.ForeColor = System.Drawing.Color.Yellow
        Me.SummaryCals.Location = New System.Drawing.Point(87, 96)
        Me.SummaryCals.Name = "SummaryCals"
        Me.SummaryCals.Size = New System.Drawing.Size(88, 20)
        Me.SummaryCals.TabIndex = 8
        Me.SummaryCals.Text = "..."
        Me.SummaryCals.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummaryCals.UseMnemonic = False
        '
        'SummaryDistance
        '
        Me.SummaryDistance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryDistance.ForeColor = System.Drawing.Color.Yellow
        Me.SummaryDistance.Location = New System.Drawing.Point(109, 73)
        Me.SummaryDistance.Name = "SummaryDistance"
        Me.SummaryDistance.Size = New System.Drawing.Size(66, 20)
        Me.SummaryDistance.TabIndex = 7
        Me.SummaryDistance.Text = "..."
        Me.SummaryDistance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummaryDistance.UseMnemonic = False
        '
        'SummaryDuration
        '
        Me.SummaryDuration.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummaryDuration.ForeColor = System.Drawing.Color.Yellow
        Me.SummaryDuration.Location = New System.Drawing.Point(115, 50)
        Me.SummaryDuration.Name = "SummaryDuration"
        Me.SummaryDuration.Size = New System.Drawing.Size(60, 20)
        Me.SummaryDuration.TabIndex = 6
        Me.SummaryDuration.Text = "..."
        Me.SummaryDuration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummaryDuration.UseMnemonic = False
        '
        'SummarySessions
        '
        Me.SummarySessions.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SummarySessions.ForeColor = System.Drawing.Color.Yellow
        Me.SummarySessions.Location = New System.Drawing.Point(90, 27)
        Me.SummarySessions.Name = "SummarySessions"
        Me.SummarySessions.Size = New System.Drawing.Size(85, 20)
        Me.SummarySessions.TabIndex = 5
        Me.SummarySessions.Text = "..."
        Me.SummarySessions.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SummarySessions.UseMnemonic = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(12, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 16)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Strokes"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(12, 98)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 16)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Total Cals"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(12, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Duration (h:mm)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(12, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Sessions"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.SessionData)
        Me.TabControl1.Controls.Add(Me.Statistics)
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(390, 8)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(877, 636)
        Me.TabControl1.TabIndex = 2
        '
        'SessionData
        '
        Me.SessionData.BackColor = System.Drawing.Color.Black
        Me.SessionData.Controls.Add(Me.Panel9)
        Me.SessionData.Controls.Add(Me.SessionChart)
        Me.SessionData.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SessionData.ForeColor = System.Drawing.SystemColors.Info
        Me.SessionData.Location = New System.Drawing.Point(4, 25)
        Me.SessionData.Name = "SessionData"
        Me.SessionData.Padding = New System.Windows.Forms.Padding(3)
        Me.SessionData.Size = New System.Drawing.Size(869, 607)
        Me.SessionData.TabIndex = 1
        Me.SessionData.Text = "Session Charts"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.ShowBoth)
        Me.Panel9.Controls.Add(Me.ShowSpeedHR)
        Me.Panel9.Controls.Add(Me.ShowPowerSPM)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel9.Location = New System.Drawing.Point(271, 10)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(323, 35)
        Me.Panel9.TabIndex = 27
        '
        'ShowBoth
        '
        Me.ShowBoth.AutoSize = True
        Me.ShowBoth.BackColor = System.Drawing.Color.Transparent
        Me.ShowBoth.ForeColor = System.Drawing.Color.White
        Me.ShowBoth.Location = New System.Drawing.Point(271, 8)
        Me.ShowBoth.Name = "ShowBoth"
        Me.ShowBoth.Size = New System.Drawing.Size(45, 19)
        Me.ShowBoth.TabIndex = 25
        Me.ShowBoth.Text = "Both"
        Me.ShowBoth.UseCompatibleTextRendering = True
        Me.ShowBoth.UseMnemonic = False
        Me.ShowBoth.UseVisualStyleBackColor = False
        '
        'ShowSpeedHR
        '
        Me.ShowSpeedHR.AutoSize = True
        Me.ShowSpeedHR.BackColor = System.Drawing.Color.Transparent
        Me.ShowSpeedHR.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSpeedHR.ForeColor = System.Drawing.Color.White
        Me.ShowSpeedHR.Location = New System.Drawing.Point(-1, 8)
        Me.ShowSpeedHR.Name = "ShowSpeedHR"
        Me.ShowSpeedHR.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ShowSpeedHR.Size = New System.Drawing.Size(127, 19)
        Me.ShowSpeedHR.TabIndex = 99
        Me.ShowSpeedHR.Text = "Speed & HR vs Time"
        Me.ShowSpeedHR.UseCompatibleTextRendering = True
        Me.ShowSpeedHR.UseMnemonic = False
        Me.ShowSpeedHR.UseVisualStyleBackColor = False
        '
        'ShowPowerSPM
        '
        Me.ShowPowerSPM.AutoSize = True
        Me.ShowPowerSPM.BackColor = System.Drawing.Color.Transparent
        Me.ShowPowerSPM.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.ShowPowerSPM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ShowPowerSPM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ShowPowerSPM.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowPowerSPM.ForeColor = System.Drawing.Color.White
        Me.ShowPowerSPM.Location = New System.Drawing.Point(121, 8)
        Me.ShowPowerSPM.Name = "ShowPowerSPM"
        Me.ShowPowerSPM.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.ShowPowerSPM.Size = New System.Drawing.Size(148, 19)
        Me.ShowPowerSPM.TabIndex = 1
        Me.ShowPowerSPM.Text = "Power & SPM vs Stroke#"
        Me.ShowPowerSPM.UseCompatibleTextRendering = True
        Me.ShowPowerSPM.UseMnemonic = False
        Me.ShowPowerSPM.UseVisualStyleBackColor = False
        '
        'SessionChart
        '
        Me.SessionChart.BackColor = System.Drawing.Color.Transparent
        Me.SessionChart.BackSecondaryColor = System.Drawing.Color.WhiteSmoke
        Me.SessionChart.BorderlineColor = System.Drawing.Color.DimGray
        Me.SessionChart.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.SessionChart.BorderSkin.BackColor = System.Drawing.Color.Transparent
        Me.SessionChart.BorderSkin.BackSecondaryColor = System.Drawing.Color.White
        Me.SessionChart.BorderSkin.BorderColor = System.Drawing.Color.Transparent
        Me.SessionChart.BorderSkin.PageColor = System.Drawing.Color.Transparent
        ChartArea1.AxisX.Interval = 5.0R
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisX.LabelStyle.Format = "#0"
        ChartArea1.AxisX.MajorGrid.Interval = 10.0R
        ChartArea1.AxisX.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.[Auto]
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea1.AxisX.Maximum = 60.0R
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisX.Title = "Time (s)"
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisX2.IsLabelAutoFit = False
        ChartArea1.AxisX2.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisX2.LabelStyle.Format = "#0.0"
        ChartArea1.AxisX2.MajorGrid.Interval = 0R
        ChartArea1.AxisX2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.[Auto]
        ChartArea1.AxisX2.Maximum = 60.0R
        ChartArea1.AxisX2.Title = "Time (s)"
        ChartArea1.AxisX2.TitleFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX2.TitleForeColor = System.Drawing.Color.White
        CustomLabel1.FromPosition = 15.0R
        CustomLabel1.Text = "0:30"
        CustomLabel1.ToPosition = 45.0R
        CustomLabel2.FromPosition = 45.0R
        CustomLabel2.Text = "1:00"
        CustomLabel2.ToPosition = 75.0R
        CustomLabel3.FromPosition = 75.0R
        CustomLabel3.Text = "1:30"
        CustomLabel3.ToPosition = 105.0R
        CustomLabel4.FromPosition = 105.0R
        CustomLabel4.Text = "2:00"
        CustomLabel4.ToPosition = 135.0R
        CustomLabel5.FromPosition = 135.0R
        CustomLabel5.Text = "2:30"
        CustomLabel5.ToPosition = 165.0R
        CustomLabel6.FromPosition = 165.0R
        CustomLabel6.Text = "3:00"
        CustomLabel6.ToPosition = 195.0R
        CustomLabel7.FromPosition = 195.0R
        CustomLabel7.Text = "3:30"
        CustomLabel7.ToPosition = 225.0R
        CustomLabel8.FromPosition = 225.0R
        CustomLabel8.Text = "4:00"
        CustomLabel8.ToPosition = 255.0R
        CustomLabel9.FromPosition = 255.0R
        CustomLabel9.Text = "4:30"
        CustomLabel9.ToPosition = 285.0R
        CustomLabel12.FromPosition = 285.0R
        CustomLabel12.Text = "5:00"
        CustomLabel12.ToPosition = 315.0R
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel1)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel2)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel3)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel4)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel5)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel6)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel7)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel8)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel9)
        ChartArea1.AxisY.CustomLabels.Add(CustomLabel12)
        ChartArea1.AxisY.Interval = 60.0R
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisY.LabelStyle.Format = "#0"
        ChartArea1.AxisY.MajorGrid.Interval = 0R
        ChartArea1.AxisY.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.[Auto]
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea1.AxisY.MajorTickMark.Enabled = False
        ChartArea1.AxisY.Maximum = 300.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.Interval = 30.0R
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        ChartArea1.AxisY.MinorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.Title = "500m Time"
        ChartArea1.AxisY.TitleFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea1.AxisY2.Interval = 25.0R
        ChartArea1.AxisY2.IsLabelAutoFit = False
        ChartArea1.AxisY2.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea1.AxisY2.LabelStyle.Format = "###"
        ChartArea1.AxisY2.MajorGrid.Enabled = False
        ChartArea1.AxisY2.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.[Auto]
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea1.AxisY2.MajorTickMark.Enabled = False
        ChartArea1.AxisY2.Maximum = 175.0R
        ChartArea1.AxisY2.Minimum = 50.0R
        ChartArea1.AxisY2.Title = "Heart Rate (BPM)"
        ChartArea1.AxisY2.TitleFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea1.BackColor = System.Drawing.Color.Black
        ChartArea1.BorderColor = System.Drawing.Color.White
        ChartArea1.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea1.BorderWidth = 2
        ChartArea1.IsSameFontSizeForAllAxes = True
        ChartArea1.Name = "ChartArea1"
        ChartArea4.AxisX.Interval = 5.0R
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea4.AxisX.LabelStyle.Format = "#0"
        ChartArea4.AxisX.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea4.AxisX.Maximum = 20.0R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.AxisX.Title = "Stroke Number"
        ChartArea4.AxisX.TitleFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.TitleForeColor = System.Drawing.Color.White
        ChartArea4.AxisX2.IsLabelAutoFit = False
        ChartArea4.AxisX2.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea4.AxisX2.TitleForeColor = System.Drawing.Color.White
        ChartArea4.AxisY.Crossing = -1.7976931348623157E+308R
        ChartArea4.AxisY.IsLabelAutoFit = False
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea4.AxisY.LabelStyle.Format = "#0"
        ChartArea4.AxisY.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea4.AxisY.MajorTickMark.Enabled = False
        ChartArea4.AxisY.MajorTickMark.TickMarkStyle = System.Windows.Forms.DataVisualization.Charting.TickMarkStyle.InsideArea
        ChartArea4.AxisY.Maximum = 1000.0R
        ChartArea4.AxisY.Minimum = 0.0R
        ChartArea4.AxisY.TextOrientation = System.Windows.Forms.DataVisualization.Charting.TextOrientation.Rotated270
        ChartArea4.AxisY.Title = "Power (Watts)"
        ChartArea4.AxisY.TitleFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.TitleForeColor = System.Drawing.Color.White
        ChartArea4.AxisY2.Crossing = -1.7976931348623157E+308R
        ChartArea4.AxisY2.IsLabelAutoFit = False
        ChartArea4.AxisY2.LabelStyle.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.White
        ChartArea4.AxisY2.LabelStyle.Format = " #0"
        ChartArea4.AxisY2.MajorGrid.LineColor = System.Drawing.Color.White
        ChartArea4.AxisY2.MajorTickMark.Enabled = False
        ChartArea4.AxisY2.MajorTickMark.TickMarkStyle = System.Windows.Forms.DataVisualization.Charting.TickMarkStyle.InsideArea
        ChartArea4.AxisY2.Maximum = 50.0R
        ChartArea4.AxisY2.Minimum = 0.0R
        ChartArea4.AxisY2.Title = "SPM"
        ChartArea4.AxisY2.TitleFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY2.TitleForeColor = System.Drawing.Color.White
        ChartArea4.BackColor = System.Drawing.Color.Black
        ChartArea4.BorderColor = System.Drawing.Color.White
        ChartArea4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        ChartArea4.BorderWidth = 2
        ChartArea4.IsSameFontSizeForAllAxes = True
        ChartArea4.Name = "ChartArea2"
        Me.SessionChart.ChartAreas.Add(ChartArea1)
        Me.SessionChart.ChartAreas.Add(ChartArea4)
        Me.SessionChart.Dock = System.Windows.Forms.DockStyle.Fill
        Legend1.Alignment = System.Drawing.StringAlignment.Far
        Legend1.BackColor = System.Drawing.Color.Transparent
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.ForeColor = System.Drawing.Color.DarkGray
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Legend3.Alignment = System.Drawing.StringAlignment.Far
        Legend3.BackColor = System.Drawing.Color.Transparent
        Legend3.DockedToChartArea = "ChartArea2"
        Legend3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend3.ForeColor = System.Drawing.Color.DarkGray
        Legend3.IsTextAutoFit = False
        Legend3.Name = "Legend2"
        Legend2.Enabled = False
        Legend2.Name = "Legend3"
        Me.SessionChart.Legends.Add(Legend1)
        Me.SessionChart.Legends.Add(Legend3)
        Me.SessionChart.Legends.Add(Legend2)
        Me.SessionChart.Location = New System.Drawing.Point(3, 3)
        Me.SessionChart.Name = "SessionChart"
        Me.SessionChart.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series1.BorderWidth = 3
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series1.LabelBackColor = System.Drawing.Color.Transparent
        Series1.LabelForeColor = System.Drawing.Color.White
        Series1.Legend = "Legend1"
        Series1.Name = "Heart Rate"
        Series1.SmartLabelStyle.CalloutLineColor = System.Drawing.Color.White
        Series1.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series3.BorderWidth = 3
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Color = System.Drawing.Color.Yellow
        Series3.LabelForeColor = System.Drawing.Color.White
        Series3.Legend = "Legend1"
        Series3.Name = "500m Time"
        Series5.BorderWidth = 3
        Series5.ChartArea = "ChartArea2"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Lime
        Series5.LabelForeColor = System.Drawing.Color.White
        Series5.Legend = "Legend2"
        Series5.Name = "Power"
        Series4.BorderWidth = 3
        Series4.ChartArea = "ChartArea2"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Series4.LabelForeColor = System.Drawing.Color.White
        Series4.Legend = "Legend2"
        Series4.Name = "SPM"
        Series4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Me.SessionChart.Series.Add(Series1)
        Me.SessionChart.Series.Add(Series3)
        Me.SessionChart.Series.Add(Series5)
        Me.SessionChart.Series.Add(Series4)
        Me.SessionChart.Size = New System.Drawing.Size(863, 601)
        Me.SessionChart.TabIndex = 22
        Me.SessionChart.Text = "Chart1"
        Title1.Alignment = System.Drawing.ContentAlignment.TopLeft
        Title1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.ForeColor = System.Drawing.Color.Yellow
        Title1.Name = "Title1"
        Title1.Text = "Session Chart(s)"
        Me.SessionChart.Titles.Add(Title1)
        '
        'Statistics
        '
        Me.Statistics.BackColor = System.Drawing.Color.Black
        Me.Statistics.Controls.Add(Me.SpeedMin)
        Me.Statistics.Controls.Add(Me.SpeedAvg)
        Me.Statistics.Controls.Add(Me.Label8)
        Me.Statistics.Controls.Add(Me.HRMin)
        Me.Statistics.Controls.Add(Me.Label7)
        Me.Statistics.Controls.Add(Me.HRAvg)
        Me.Statistics.Controls.Add(Me.SpeedMax)
        Me.Statistics.Controls.Add(Me.HRMax)
        Me.Statistics.Controls.Add(Me.Label6)
        Me.Statistics.Controls.Add(Me.Label5)
        Me.Statistics.Controls.Add(Me.SPMAvg)
        Me.Statistics.Controls.Add(Me.Label4)
        Me.Statistics.Controls.Add(Me.SPMMax)
        Me.Statistics.Controls.Add(Me.Label3)
        Me.Statistics.Controls.Add(Me.PowerMin)
        Me.Statistics.Controls.Add(Me.Label2)
        Me.Statistics.Controls.Add(Me.PowerAvg)
        Me.Statistics.Controls.Add(Me.Label1)
        Me.Statistics.Controls.Add(Me.PowerMax)
        Me.Statistics.Controls.Add(Me.CalsMin)
        Me.Statistics.Controls.Add(Me.CalsAvg)
        Me.Statistics.Controls.Add(Me.CalsMax)
        Me.Statistics.Controls.Add(Me.SPMMin)
        Me.Statistics.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Statistics.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Statistics.Location = New System.Drawing.Point(4, 25)
        Me.Statistics.Name = "Statistics"
        Me.Statistics.Padding = New System.Windows.Forms.Padding(3)
        Me.Statistics.Size = New System.Drawing.Size(869, 607)
        Me.Statistics.TabIndex = 0
        Me.Statistics.Text = "Statistics"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(484, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 23)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Max"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(337, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 23)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Average"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(230, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 23)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Min"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.Location = New System.Drawing.Point(69, 234)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 23)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Cals/hr"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.Location = New System.Drawing.Point(53, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 23)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Heart Rate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label3.Location = New System.Drawing.Point(74, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Power"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Location = New System.Drawing.Point(84, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "SPM"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Location = New System.Drawing.Point(51, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "500m Time"
        '
        'SessionList
        '
        Me.SessionList.AllowUserToAddRows = False
        Me.SessionList.AllowUserToDeleteRows = False
        Me.SessionList.AllowUserToResizeColumns = False
        Me.SessionList.AllowUserToResizeRows = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.SessionList.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.SessionList.BackgroundColor = System.Drawing.Color.Black
        Me.SessionList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SessionList.CausesValidation = False
        Me.SessionList.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SessionList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SessionList.ColumnHeadersHeight = 22
        Me.SessionList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.SessionList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SDate, Me.Duration, Me.Distance, Me.Cals, Me.AvgHR})
        Me.SessionList.Cursor = System.Windows.Forms.Cursors.[Default]
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SessionList.DefaultCellStyle = DataGridViewCellStyle11
        Me.SessionList.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.SessionList.Location = New System.Drawing.Point(8, 187)
        Me.SessionList.MultiSelect = False
        Me.SessionList.Name = "SessionList"
        Me.SessionList.ReadOnly = True
        Me.SessionList.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SessionList.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.SessionList.RowHeadersVisible = False
        Me.SessionList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.SessionList.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.SessionList.RowTemplate.Height = 24
        Me.SessionList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SessionList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SessionList.Size = New System.Drawing.Size(376, 377)
        Me.SessionList.TabIndex = 3
        Me.SessionList.TabStop = False
        '
        'SDate
        '
        Me.SDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "M/d/y - HH:mm"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.SDate.DefaultCellStyle = DataGridViewCellStyle7
        Me.SDate.HeaderText = "Date - Time"
        Me.SDate.Name = "SDate"
        Me.SDate.ReadOnly = True
        Me.SDate.Width = 90
        '
        'Duration
        '
        Me.Duration.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Duration.DefaultCellStyle = DataGridViewCellStyle8
        Me.Duration.HeaderText = "Duration"
        Me.Duration.Name = "Duration"
        Me.Duration.ReadOnly = True
        Me.Duration.Width = 73
        '
        'Distance
        '
        Me.Distance.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "##,#0"
        DataGridViewCellStyle9.NullValue = "0"
        Me.Distance.DefaultCellStyle = DataGridViewCellStyle9
        Me.Distance.HeaderText = "Distance"
        Me.Distance.Name = "Distance"
        Me.Distance.ReadOnly = True
        Me.Distance.Width = 73
        '
        'Cals
        '
        Me.Cals.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cals.DefaultCellStyle = DataGridViewCellStyle10
        Me.Cals.HeaderText = "Cals"
        Me.Cals.Name = "Cals"
        Me.Cals.ReadOnly = True
        Me.Cals.Width = 53
        '
        'AvgHR
        '
        Me.AvgHR.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AvgHR.DefaultCellStyle = DataGridViewCellStyle17
        Me.AvgHR.HeaderText = "HR Avg"
        Me.AvgHR.Name = "AvgHR"
        Me.AvgHR.ReadOnly = True
        Me.AvgHR.Width = 68
        '
        'RowerNotify
        '
        Me.RowerNotify.Text = "Rower Status"
        Me.RowerNotify.Visible = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Black
        Me.GroupBox3.Controls.Add(Me.Settings)
        Me.GroupBox3.Controls.Add(Me.DeleteSession)
        Me.GroupBox3.Controls.Add(Me.NewSession)
        Me.GroupBox3.Controls.Add(Me.Quit)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox3.Location = New System.Drawing.Point(8, 570)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(376, 74)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Control Panel"
        '
        'Settings
        '
        Me.Settings.BackColor = System.Drawing.SystemColors.Control
        Me.Settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Settings.Location = New System.Drawing.Point(214, 29)
        Me.Settings.Name = "Settings"
        Me.Settings.Size = New System.Drawing.Size(97, 30)
        Me.Settings.TabIndex = 11
        Me.Settings.Text = "Settings"
        Me.Settings.UseVisualStyleBackColor = True
        '
        'DeleteSession
        '
        Me.DeleteSession.BackColor = System.Drawing.SystemColors.Control
        Me.DeleteSession.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteSession.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DeleteSession.Location = New System.Drawing.Point(111, 29)
        Me.DeleteSession.Name = "DeleteSession"
        Me.DeleteSession.Size = New System.Drawing.Size(97, 30)
        Me.DeleteSession.TabIndex = 10
        Me.DeleteSession.Text = "Delete"
        Me.DeleteSession.UseVisualStyleBackColor = True
        '
        'NewSession
        '
        Me.NewSession.BackColor = System.Drawing.SystemColors.Control
        Me.NewSession.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewSession.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NewSession.Location = New System.Drawing.Point(8, 29)
        Me.NewSession.Name = "NewSession"
        Me.NewSession.Size = New System.Drawing.Size(97, 30)
        Me.NewSession.TabIndex = 7
        Me.NewSession.Text = "New Session"
        Me.NewSession.UseVisualStyleBackColor = True
        '
        'Quit
        '
        Me.Quit.BackColor = System.Drawing.SystemColors.Control
        Me.Quit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quit.ForeColor = System.Drawing.Color.Red
        Me.Quit.Location = New System.Drawing.Point(317, 29)
        Me.Quit.Name = "Quit"
        Me.Quit.Size = New System.Drawing.Size(51, 30)
        Me.Quit.TabIndex = 6
        Me.Quit.Text = "Quit"
        Me.Quit.UseVisualStyleBackColor = True
        '
        'ViewerMainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1275, 652)
        Me.Controls.Add(Me.SessionList)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ViewerMainWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lanvaro International Fluid Coach Session Viewer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.SessionData.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.SessionChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Statistics.ResumeLayout(False)
        Me.Statistics.PerformLayout()
        CType(Me.SessionList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents SessionData As System.Windows.Forms.TabPage
    Friend WithEvents Statistics As System.Windows.Forms.TabPage
    Friend WithEvents SessionList As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RowerNotify As System.Windows.Forms.NotifyIcon
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents NewSession As System.Windows.Forms.Button
    Friend WithEvents Quit As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SpeedMin As System.Windows.Forms.Label
    Friend WithEvents SpeedAvg As System.Windows.Forms.Label
    Friend WithEvents SpeedMax As System.Windows.Forms.Label
    Friend WithEvents SessionStrokes As System.Windows.Forms.Label
    Friend WithEvents SessionCals As System.Windows.Forms.Label
    Friend WithEvents SessionDistance As System.Windows.Forms.Label
    Friend WithEvents SessionDuration As System.Windows.Forms.Label
    Friend WithEvents SessionTime As System.Windows.Forms.Label
    Friend WithEvents SessionDate As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HRMin As System.Windows.Forms.Label
    Friend WithEvents HRAvg As System.Windows.Forms.Label
    Friend WithEvents HRMax As System.Windows.Forms.Label
    Friend WithEvents SPMMin As System.Windows.Forms.Label
    Friend WithEvents SPMAvg As System.Windows.Forms.Label
    Friend WithEvents SPMMax As System.Windows.Forms.Label
    Friend WithEvents PowerMin As System.Windows.Forms.Label
    Friend WithEvents PowerAvg As System.Windows.Forms.Label
    Friend WithEvents PowerMax As System.Windows.Forms.Label
    Friend WithEvents CalsMin As System.Windows.Forms.Label
    Friend WithEvents CalsAvg As System.Windows.Forms.Label
    Friend WithEvents CalsMax As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SummaryStrokes As System.Windows.Forms.Label
    Friend WithEvents SummaryCals As System.Windows.Forms.Label
    Friend WithEvents SummaryDistance As System.Windows.Forms.Label
    Friend WithEvents SummaryDuration As System.Windows.Forms.Label
    Friend WithEvents SummarySessions As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents SessionLevel As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents SummaryAvgSpeed As System.Windows.Forms.Label
    Friend WithEvents SessionChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SessionDevice As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents DeleteSession As System.Windows.Forms.Button
    Friend WithEvents Settings As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents ShowBoth As System.Windows.Forms.RadioButton
    Friend WithEvents ShowSpeedHR As System.Windows.Forms.RadioButton
    Friend WithEvents ShowPowerSPM As System.Windows.Forms.RadioButton
    Friend WithEvents SDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Distance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cals As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvgHR As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
