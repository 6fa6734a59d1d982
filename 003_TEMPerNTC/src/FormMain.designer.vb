Partial Class FormMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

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

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.BtnExit = New System.Windows.Forms.Button
        Me.gboxInner = New System.Windows.Forms.GroupBox
        Me.Lab_AV = New System.Windows.Forms.Label
        Me.Lab_min = New System.Windows.Forms.Label
        Me.Lab_max = New System.Windows.Forms.Label
        Me.LabInnerTemp = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Timer_sensor = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RB_stop = New System.Windows.Forms.RadioButton
        Me.RB_read = New System.Windows.Forms.RadioButton
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.timer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Temp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.note = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabLog = New System.Windows.Forms.TabPage
        Me.gboxRecordFile = New System.Windows.Forms.GroupBox
        Me.rabStopRecordingFile = New System.Windows.Forms.RadioButton
        Me.rabRecordingFile = New System.Windows.Forms.RadioButton
        Me.gboxShowTable = New System.Windows.Forms.GroupBox
        Me.rabShowtTble = New System.Windows.Forms.RadioButton
        Me.rabStopShowTable = New System.Windows.Forms.RadioButton
        Me.gboxReadInerval = New System.Windows.Forms.GroupBox
        Me.NUD_record = New System.Windows.Forms.NumericUpDown
        Me.gboxLogMode = New System.Windows.Forms.GroupBox
        Me.rabLogManual = New System.Windows.Forms.RadioButton
        Me.rabLogAuto = New System.Windows.Forms.RadioButton
        Me.tabEmail = New System.Windows.Forms.TabPage
        Me.btnSaveMailSetting = New System.Windows.Forms.Button
        Me.gboxEmail = New System.Windows.Forms.GroupBox
        Me.gboxEmailAlarm = New System.Windows.Forms.GroupBox
        Me.btnEAlarmSave = New System.Windows.Forms.Button
        Me.labEAlarmLower = New System.Windows.Forms.Label
        Me.labEAlarmUpper = New System.Windows.Forms.Label
        Me.txtEALower = New System.Windows.Forms.TextBox
        Me.txtEAUpper = New System.Windows.Forms.TextBox
        Me.gboxSendCondition = New System.Windows.Forms.GroupBox
        Me.labSendAlarm = New System.Windows.Forms.RadioButton
        Me.rabSendserial = New System.Windows.Forms.RadioButton
        Me.gboxSendMail = New System.Windows.Forms.GroupBox
        Me.chbAutoTest = New System.Windows.Forms.CheckBox
        Me.labMailPassword = New System.Windows.Forms.Label
        Me.labMailUserName = New System.Windows.Forms.Label
        Me.labMailEmail = New System.Windows.Forms.Label
        Me.labMailHost = New System.Windows.Forms.Label
        Me.TBpassword = New System.Windows.Forms.TextBox
        Me.TBname = New System.Windows.Forms.TextBox
        Me.TBemail = New System.Windows.Forms.TextBox
        Me.TBhost = New System.Windows.Forms.TextBox
        Me.gboxMailSendSuccess = New System.Windows.Forms.GroupBox
        Me.labOkError = New System.Windows.Forms.Label
        Me.gboxReceiveMail = New System.Windows.Forms.GroupBox
        Me.TBreceiveEmail = New System.Windows.Forms.TextBox
        Me.gboxSendMailInterval = New System.Windows.Forms.GroupBox
        Me.numEmail = New System.Windows.Forms.NumericUpDown
        Me.gboxSendMode = New System.Windows.Forms.GroupBox
        Me.labMailStop = New System.Windows.Forms.RadioButton
        Me.labMailSendind = New System.Windows.Forms.RadioButton
        Me.Lab_sendEmailbody = New System.Windows.Forms.Label
        Me.Lab_sendemailsubject = New System.Windows.Forms.Label
        Me.gboxObjeuct = New System.Windows.Forms.GroupBox
        Me.TBprefix = New System.Windows.Forms.TextBox
        Me.tabCurve = New System.Windows.Forms.TabPage
        Me.chbOuterTemp = New System.Windows.Forms.CheckBox
        Me.chbInnerTemp = New System.Windows.Forms.CheckBox
        Me.radStopCurve = New System.Windows.Forms.RadioButton
        Me.radCurve = New System.Windows.Forms.RadioButton
        Me.AxTeeCommanderNTC1 = New AxTeeChart.AxTeeCommander
        Me.AxTChartNTC = New AxTeeChart.AxTChart
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.tabSetting = New System.Windows.Forms.TabPage
        Me.gboxPlaySound = New System.Windows.Forms.GroupBox
        Me.btnSaveAlarm = New System.Windows.Forms.Button
        Me.chbSoundOuter = New System.Windows.Forms.CheckBox
        Me.chbSoundInner = New System.Windows.Forms.CheckBox
        Me.gboxSoundOuter = New System.Windows.Forms.GroupBox
        Me.labSoundOuterLower = New System.Windows.Forms.Label
        Me.btnSoundOuterBrowse = New System.Windows.Forms.Button
        Me.labSoundOuterUpper = New System.Windows.Forms.Label
        Me.txtOuterLower = New System.Windows.Forms.TextBox
        Me.txtSoundOuterWavePath = New System.Windows.Forms.TextBox
        Me.txtOuterUpper = New System.Windows.Forms.TextBox
        Me.gboxSoundInner = New System.Windows.Forms.GroupBox
        Me.labSoundInnerLower = New System.Windows.Forms.Label
        Me.labInnerUpper = New System.Windows.Forms.Label
        Me.btnSoundInnerBrowse = New System.Windows.Forms.Button
        Me.txtInnerLower = New System.Windows.Forms.TextBox
        Me.txtSoundInnerWavPath = New System.Windows.Forms.TextBox
        Me.txtInnerUpper = New System.Windows.Forms.TextBox
        Me.chbLanguageSet = New System.Windows.Forms.GroupBox
        Me.cboLuangeSet = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.gboxCompensation = New System.Windows.Forms.GroupBox
        Me.btnWriteType = New System.Windows.Forms.Button
        Me.labCpOuter = New System.Windows.Forms.Label
        Me.labCpInner = New System.Windows.Forms.Label
        Me.txtCalibrationNTC = New System.Windows.Forms.TextBox
        Me.txtCalibrationInner = New System.Windows.Forms.TextBox
        Me.btnSettingOK = New System.Windows.Forms.Button
        Me.gboxReadingInterval = New System.Windows.Forms.GroupBox
        Me.numReadingInterval = New System.Windows.Forms.NumericUpDown
        Me.gboxUnit = New System.Windows.Forms.GroupBox
        Me.RabC = New System.Windows.Forms.RadioButton
        Me.RabF = New System.Windows.Forms.RadioButton
        Me.tabShowData = New System.Windows.Forms.TabPage
        Me.labPerFile = New System.Windows.Forms.Label
        Me.cboLogCount = New System.Windows.Forms.ComboBox
        Me.labLogItems = New System.Windows.Forms.Label
        Me.btnSelecDir = New System.Windows.Forms.Button
        Me.txtSaveDir = New System.Windows.Forms.TextBox
        Me.btnShowExcel = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.RBox = New System.Windows.Forms.RichTextBox
        Me.tabAbout = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.labVision = New System.Windows.Forms.Label
        Me.gboxDevice = New System.Windows.Forms.GroupBox
        Me.cb_COM = New System.Windows.Forms.ComboBox
        Me.Timer_email = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Lab_NTC = New System.Windows.Forms.Label
        Me.gboxOuter = New System.Windows.Forms.GroupBox
        Me.labNTCAvg = New System.Windows.Forms.Label
        Me.labNTCMin = New System.Windows.Forms.Label
        Me.labNTCMax = New System.Windows.Forms.Label
        Me.GBSelect = New System.Windows.Forms.GroupBox
        Me.rabAll = New System.Windows.Forms.RadioButton
        Me.rabInner = New System.Windows.Forms.RadioButton
        Me.rabOuter = New System.Windows.Forms.RadioButton
        Me.TimerRecord = New System.Windows.Forms.Timer(Me.components)
        Me.labTestVolt = New System.Windows.Forms.Label
        Me.labTestR = New System.Windows.Forms.Label
        Me.labChangeGain = New System.Windows.Forms.Label
        Me.chbManulGain = New System.Windows.Forms.CheckBox
        Me.gboxTestGain = New System.Windows.Forms.GroupBox
        Me.rabGain128 = New System.Windows.Forms.RadioButton
        Me.rabGain64 = New System.Windows.Forms.RadioButton
        Me.rabGain32 = New System.Windows.Forms.RadioButton
        Me.rabGain16 = New System.Windows.Forms.RadioButton
        Me.rabGain8 = New System.Windows.Forms.RadioButton
        Me.rabGain4 = New System.Windows.Forms.RadioButton
        Me.rabGain2 = New System.Windows.Forms.RadioButton
        Me.rabGain1 = New System.Windows.Forms.RadioButton
        Me.txtI1 = New System.Windows.Forms.TextBox
        Me.btnSetCalibration = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.labCheckVolit = New System.Windows.Forms.Label
        Me.labResualtVolt = New System.Windows.Forms.Label
        Me.timerChangeGain = New System.Windows.Forms.Timer(Me.components)
        Me.labMessage = New System.Windows.Forms.Label
        Me.EProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.gboxInner.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabLog.SuspendLayout()
        Me.gboxRecordFile.SuspendLayout()
        Me.gboxShowTable.SuspendLayout()
        Me.gboxReadInerval.SuspendLayout()
        CType(Me.NUD_record, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxLogMode.SuspendLayout()
        Me.tabEmail.SuspendLayout()
        Me.gboxEmail.SuspendLayout()
        Me.gboxEmailAlarm.SuspendLayout()
        Me.gboxSendCondition.SuspendLayout()
        Me.gboxSendMail.SuspendLayout()
        Me.gboxMailSendSuccess.SuspendLayout()
        Me.gboxReceiveMail.SuspendLayout()
        Me.gboxSendMailInterval.SuspendLayout()
        CType(Me.numEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxSendMode.SuspendLayout()
        Me.gboxObjeuct.SuspendLayout()
        Me.tabCurve.SuspendLayout()
        CType(Me.AxTeeCommanderNTC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxTChartNTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSetting.SuspendLayout()
        Me.gboxPlaySound.SuspendLayout()
        Me.gboxSoundOuter.SuspendLayout()
        Me.gboxSoundInner.SuspendLayout()
        Me.chbLanguageSet.SuspendLayout()
        Me.gboxCompensation.SuspendLayout()
        Me.gboxReadingInterval.SuspendLayout()
        CType(Me.numReadingInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxUnit.SuspendLayout()
        Me.tabShowData.SuspendLayout()
        Me.tabAbout.SuspendLayout()
        Me.gboxDevice.SuspendLayout()
        Me.gboxOuter.SuspendLayout()
        Me.GBSelect.SuspendLayout()
        Me.gboxTestGain.SuspendLayout()
        CType(Me.EProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(113, 48)
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.RestoreToolStripMenuItem.Text = "restore"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExitToolStripMenuItem.Text = "exit"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(12, 459)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(117, 31)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'gboxInner
        '
        Me.gboxInner.BackColor = System.Drawing.Color.Lime
        Me.gboxInner.Controls.Add(Me.Lab_AV)
        Me.gboxInner.Controls.Add(Me.Lab_min)
        Me.gboxInner.Controls.Add(Me.Lab_max)
        Me.gboxInner.Controls.Add(Me.LabInnerTemp)
        Me.gboxInner.Location = New System.Drawing.Point(12, 7)
        Me.gboxInner.Name = "gboxInner"
        Me.gboxInner.Size = New System.Drawing.Size(126, 115)
        Me.gboxInner.TabIndex = 4
        Me.gboxInner.TabStop = False
        Me.gboxInner.Text = "inner"
        Me.ToolTip1.SetToolTip(Me.gboxInner, "If you have found the temperature calibration error setting, please")
        '
        'Lab_AV
        '
        Me.Lab_AV.AutoSize = True
        Me.Lab_AV.Location = New System.Drawing.Point(6, 96)
        Me.Lab_AV.Name = "Lab_AV"
        Me.Lab_AV.Size = New System.Drawing.Size(53, 12)
        Me.Lab_AV.TabIndex = 24
        Me.Lab_AV.Text = "Average:"
        '
        'Lab_min
        '
        Me.Lab_min.AutoSize = True
        Me.Lab_min.Location = New System.Drawing.Point(6, 75)
        Me.Lab_min.Name = "Lab_min"
        Me.Lab_min.Size = New System.Drawing.Size(65, 12)
        Me.Lab_min.TabIndex = 24
        Me.Lab_min.Text = "Min Temp："
        '
        'Lab_max
        '
        Me.Lab_max.AutoSize = True
        Me.Lab_max.Location = New System.Drawing.Point(6, 52)
        Me.Lab_max.Name = "Lab_max"
        Me.Lab_max.Size = New System.Drawing.Size(65, 12)
        Me.Lab_max.TabIndex = 5
        Me.Lab_max.Text = "Max Temp："
        '
        'LabInnerTemp
        '
        Me.LabInnerTemp.AutoSize = True
        Me.LabInnerTemp.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabInnerTemp.ForeColor = System.Drawing.Color.Red
        Me.LabInnerTemp.Location = New System.Drawing.Point(6, 17)
        Me.LabInnerTemp.Name = "LabInnerTemp"
        Me.LabInnerTemp.Size = New System.Drawing.Size(75, 23)
        Me.LabInnerTemp.TabIndex = 4
        Me.LabInnerTemp.Text = "waiting"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 415)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 12)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "saving data in C:\TEMPerNTC\"
        '
        'Timer_sensor
        '
        Me.Timer_sensor.Interval = 2000
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RB_stop)
        Me.GroupBox3.Controls.Add(Me.RB_read)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 302)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(125, 63)
        Me.GroupBox3.TabIndex = 108
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'RB_stop
        '
        Me.RB_stop.AutoSize = True
        Me.RB_stop.Location = New System.Drawing.Point(30, 39)
        Me.RB_stop.Name = "RB_stop"
        Me.RB_stop.Size = New System.Drawing.Size(47, 16)
        Me.RB_stop.TabIndex = 1
        Me.RB_stop.Text = "stop"
        Me.RB_stop.UseVisualStyleBackColor = True
        '
        'RB_read
        '
        Me.RB_read.AutoSize = True
        Me.RB_read.Location = New System.Drawing.Point(27, 17)
        Me.RB_read.Name = "RB_read"
        Me.RB_read.Size = New System.Drawing.Size(65, 16)
        Me.RB_read.TabIndex = 0
        Me.RB_read.Text = "reading"
        Me.RB_read.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.timer, Me.Temp, Me.note})
        Me.DataGridView1.Location = New System.Drawing.Point(-4, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(543, 427)
        Me.DataGridView1.TabIndex = 13
        '
        'No
        '
        Me.No.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.No.DividerWidth = 1
        Me.No.FillWeight = 50.0!
        Me.No.Frozen = True
        Me.No.HeaderText = "No."
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.Width = 49
        '
        'timer
        '
        Me.timer.Frozen = True
        Me.timer.HeaderText = "time"
        Me.timer.Name = "timer"
        Me.timer.ReadOnly = True
        Me.timer.Width = 130
        '
        'Temp
        '
        Me.Temp.Frozen = True
        Me.Temp.HeaderText = "inner"
        Me.Temp.Name = "Temp"
        Me.Temp.ReadOnly = True
        '
        'note
        '
        Me.note.Frozen = True
        Me.note.HeaderText = "NTCtemp"
        Me.note.Name = "note"
        Me.note.ReadOnly = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabLog)
        Me.TabControl1.Controls.Add(Me.tabEmail)
        Me.TabControl1.Controls.Add(Me.tabCurve)
        Me.TabControl1.Controls.Add(Me.tabSetting)
        Me.TabControl1.Controls.Add(Me.tabShowData)
        Me.TabControl1.Controls.Add(Me.tabAbout)
        Me.TabControl1.Location = New System.Drawing.Point(154, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(550, 529)
        Me.TabControl1.TabIndex = 109
        '
        'tabLog
        '
        Me.tabLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tabLog.Controls.Add(Me.gboxRecordFile)
        Me.tabLog.Controls.Add(Me.gboxShowTable)
        Me.tabLog.Controls.Add(Me.DataGridView1)
        Me.tabLog.Controls.Add(Me.gboxReadInerval)
        Me.tabLog.Controls.Add(Me.gboxLogMode)
        Me.tabLog.Location = New System.Drawing.Point(4, 21)
        Me.tabLog.Name = "tabLog"
        Me.tabLog.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLog.Size = New System.Drawing.Size(542, 504)
        Me.tabLog.TabIndex = 0
        Me.tabLog.Text = "log"
        Me.tabLog.UseVisualStyleBackColor = True
        '
        'gboxRecordFile
        '
        Me.gboxRecordFile.Controls.Add(Me.rabStopRecordingFile)
        Me.gboxRecordFile.Controls.Add(Me.rabRecordingFile)
        Me.gboxRecordFile.Location = New System.Drawing.Point(277, 436)
        Me.gboxRecordFile.Name = "gboxRecordFile"
        Me.gboxRecordFile.Size = New System.Drawing.Size(117, 65)
        Me.gboxRecordFile.TabIndex = 111
        Me.gboxRecordFile.TabStop = False
        Me.gboxRecordFile.Text = "Record file"
        '
        'rabStopRecordingFile
        '
        Me.rabStopRecordingFile.AutoSize = True
        Me.rabStopRecordingFile.Location = New System.Drawing.Point(17, 45)
        Me.rabStopRecordingFile.Name = "rabStopRecordingFile"
        Me.rabStopRecordingFile.Size = New System.Drawing.Size(47, 16)
        Me.rabStopRecordingFile.TabIndex = 2
        Me.rabStopRecordingFile.TabStop = True
        Me.rabStopRecordingFile.Text = "Stop"
        Me.rabStopRecordingFile.UseVisualStyleBackColor = True
        '
        'rabRecordingFile
        '
        Me.rabRecordingFile.AutoSize = True
        Me.rabRecordingFile.Location = New System.Drawing.Point(17, 23)
        Me.rabRecordingFile.Name = "rabRecordingFile"
        Me.rabRecordingFile.Size = New System.Drawing.Size(77, 16)
        Me.rabRecordingFile.TabIndex = 1
        Me.rabRecordingFile.TabStop = True
        Me.rabRecordingFile.Text = "Recording"
        Me.rabRecordingFile.UseVisualStyleBackColor = True
        '
        'gboxShowTable
        '
        Me.gboxShowTable.Controls.Add(Me.rabShowtTble)
        Me.gboxShowTable.Controls.Add(Me.rabStopShowTable)
        Me.gboxShowTable.Location = New System.Drawing.Point(168, 436)
        Me.gboxShowTable.Name = "gboxShowTable"
        Me.gboxShowTable.Size = New System.Drawing.Size(111, 65)
        Me.gboxShowTable.TabIndex = 110
        Me.gboxShowTable.TabStop = False
        Me.gboxShowTable.Text = "Show Table"
        '
        'rabShowtTble
        '
        Me.rabShowtTble.AutoSize = True
        Me.rabShowtTble.Location = New System.Drawing.Point(5, 23)
        Me.rabShowtTble.Name = "rabShowtTble"
        Me.rabShowtTble.Size = New System.Drawing.Size(77, 16)
        Me.rabShowtTble.TabIndex = 3
        Me.rabShowtTble.Text = "recording"
        Me.rabShowtTble.UseVisualStyleBackColor = True
        '
        'rabStopShowTable
        '
        Me.rabStopShowTable.AutoSize = True
        Me.rabStopShowTable.Location = New System.Drawing.Point(6, 46)
        Me.rabStopShowTable.Name = "rabStopShowTable"
        Me.rabStopShowTable.Size = New System.Drawing.Size(47, 16)
        Me.rabStopShowTable.TabIndex = 2
        Me.rabStopShowTable.Text = "stop"
        Me.rabStopShowTable.UseVisualStyleBackColor = True
        '
        'gboxReadInerval
        '
        Me.gboxReadInerval.Controls.Add(Me.NUD_record)
        Me.gboxReadInerval.Location = New System.Drawing.Point(6, 436)
        Me.gboxReadInerval.Name = "gboxReadInerval"
        Me.gboxReadInerval.Size = New System.Drawing.Size(161, 65)
        Me.gboxReadInerval.TabIndex = 108
        Me.gboxReadInerval.TabStop = False
        Me.gboxReadInerval.Text = "recording interval(s)"
        '
        'NUD_record
        '
        Me.NUD_record.Location = New System.Drawing.Point(17, 24)
        Me.NUD_record.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NUD_record.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_record.Name = "NUD_record"
        Me.NUD_record.Size = New System.Drawing.Size(94, 21)
        Me.NUD_record.TabIndex = 3
        Me.NUD_record.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'gboxLogMode
        '
        Me.gboxLogMode.Controls.Add(Me.rabLogManual)
        Me.gboxLogMode.Controls.Add(Me.rabLogAuto)
        Me.gboxLogMode.Location = New System.Drawing.Point(394, 436)
        Me.gboxLogMode.Name = "gboxLogMode"
        Me.gboxLogMode.Size = New System.Drawing.Size(142, 65)
        Me.gboxLogMode.TabIndex = 109
        Me.gboxLogMode.TabStop = False
        Me.gboxLogMode.Text = "Startup mode"
        '
        'rabLogManual
        '
        Me.rabLogManual.AutoSize = True
        Me.rabLogManual.Location = New System.Drawing.Point(6, 40)
        Me.rabLogManual.Name = "rabLogManual"
        Me.rabLogManual.Size = New System.Drawing.Size(125, 16)
        Me.rabLogManual.TabIndex = 1
        Me.rabLogManual.TabStop = True
        Me.rabLogManual.Text = "invalid auto mode"
        Me.rabLogManual.UseVisualStyleBackColor = True
        '
        'rabLogAuto
        '
        Me.rabLogAuto.AutoSize = True
        Me.rabLogAuto.Location = New System.Drawing.Point(6, 18)
        Me.rabLogAuto.Name = "rabLogAuto"
        Me.rabLogAuto.Size = New System.Drawing.Size(101, 16)
        Me.rabLogAuto.TabIndex = 0
        Me.rabLogAuto.TabStop = True
        Me.rabLogAuto.Text = "auto log mode"
        Me.rabLogAuto.UseVisualStyleBackColor = True
        '
        'tabEmail
        '
        Me.tabEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tabEmail.Controls.Add(Me.btnSaveMailSetting)
        Me.tabEmail.Controls.Add(Me.gboxEmail)
        Me.tabEmail.Controls.Add(Me.Lab_sendEmailbody)
        Me.tabEmail.Controls.Add(Me.Lab_sendemailsubject)
        Me.tabEmail.Controls.Add(Me.gboxObjeuct)
        Me.tabEmail.Location = New System.Drawing.Point(4, 21)
        Me.tabEmail.Name = "tabEmail"
        Me.tabEmail.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEmail.Size = New System.Drawing.Size(542, 504)
        Me.tabEmail.TabIndex = 1
        Me.tabEmail.Text = "email"
        Me.tabEmail.UseVisualStyleBackColor = True
        '
        'btnSaveMailSetting
        '
        Me.btnSaveMailSetting.Location = New System.Drawing.Point(404, 381)
        Me.btnSaveMailSetting.Name = "btnSaveMailSetting"
        Me.btnSaveMailSetting.Size = New System.Drawing.Size(116, 36)
        Me.btnSaveMailSetting.TabIndex = 60
        Me.btnSaveMailSetting.Text = "save setting"
        Me.btnSaveMailSetting.UseVisualStyleBackColor = True
        '
        'gboxEmail
        '
        Me.gboxEmail.Controls.Add(Me.gboxEmailAlarm)
        Me.gboxEmail.Controls.Add(Me.gboxSendCondition)
        Me.gboxEmail.Controls.Add(Me.gboxSendMail)
        Me.gboxEmail.Controls.Add(Me.gboxMailSendSuccess)
        Me.gboxEmail.Controls.Add(Me.gboxReceiveMail)
        Me.gboxEmail.Controls.Add(Me.gboxSendMailInterval)
        Me.gboxEmail.Controls.Add(Me.gboxSendMode)
        Me.gboxEmail.Location = New System.Drawing.Point(5, 6)
        Me.gboxEmail.Name = "gboxEmail"
        Me.gboxEmail.Size = New System.Drawing.Size(546, 341)
        Me.gboxEmail.TabIndex = 61
        Me.gboxEmail.TabStop = False
        Me.gboxEmail.Text = "E-mail"
        '
        'gboxEmailAlarm
        '
        Me.gboxEmailAlarm.Controls.Add(Me.btnEAlarmSave)
        Me.gboxEmailAlarm.Controls.Add(Me.labEAlarmLower)
        Me.gboxEmailAlarm.Controls.Add(Me.labEAlarmUpper)
        Me.gboxEmailAlarm.Controls.Add(Me.txtEALower)
        Me.gboxEmailAlarm.Controls.Add(Me.txtEAUpper)
        Me.gboxEmailAlarm.Location = New System.Drawing.Point(379, 219)
        Me.gboxEmailAlarm.Name = "gboxEmailAlarm"
        Me.gboxEmailAlarm.Size = New System.Drawing.Size(142, 102)
        Me.gboxEmailAlarm.TabIndex = 61
        Me.gboxEmailAlarm.TabStop = False
        Me.gboxEmailAlarm.Text = "EmailAlarm"
        Me.gboxEmailAlarm.Visible = False
        '
        'btnEAlarmSave
        '
        Me.btnEAlarmSave.Location = New System.Drawing.Point(39, 70)
        Me.btnEAlarmSave.Name = "btnEAlarmSave"
        Me.btnEAlarmSave.Size = New System.Drawing.Size(57, 24)
        Me.btnEAlarmSave.TabIndex = 13
        Me.btnEAlarmSave.Text = "save"
        Me.btnEAlarmSave.UseVisualStyleBackColor = True
        '
        'labEAlarmLower
        '
        Me.labEAlarmLower.AutoSize = True
        Me.labEAlarmLower.Location = New System.Drawing.Point(8, 48)
        Me.labEAlarmLower.Name = "labEAlarmLower"
        Me.labEAlarmLower.Size = New System.Drawing.Size(77, 12)
        Me.labEAlarmLower.TabIndex = 12
        Me.labEAlarmLower.Text = "Lower limit:"
        '
        'labEAlarmUpper
        '
        Me.labEAlarmUpper.AutoSize = True
        Me.labEAlarmUpper.Location = New System.Drawing.Point(8, 23)
        Me.labEAlarmUpper.Name = "labEAlarmUpper"
        Me.labEAlarmUpper.Size = New System.Drawing.Size(71, 12)
        Me.labEAlarmUpper.TabIndex = 11
        Me.labEAlarmUpper.Text = "Upper limit"
        '
        'txtEALower
        '
        Me.txtEALower.Location = New System.Drawing.Point(85, 45)
        Me.txtEALower.Name = "txtEALower"
        Me.txtEALower.Size = New System.Drawing.Size(51, 21)
        Me.txtEALower.TabIndex = 9
        '
        'txtEAUpper
        '
        Me.txtEAUpper.Location = New System.Drawing.Point(85, 18)
        Me.txtEAUpper.Name = "txtEAUpper"
        Me.txtEAUpper.Size = New System.Drawing.Size(51, 21)
        Me.txtEAUpper.TabIndex = 10
        '
        'gboxSendCondition
        '
        Me.gboxSendCondition.Controls.Add(Me.labSendAlarm)
        Me.gboxSendCondition.Controls.Add(Me.rabSendserial)
        Me.gboxSendCondition.Location = New System.Drawing.Point(16, 256)
        Me.gboxSendCondition.Name = "gboxSendCondition"
        Me.gboxSendCondition.Size = New System.Drawing.Size(349, 65)
        Me.gboxSendCondition.TabIndex = 60
        Me.gboxSendCondition.TabStop = False
        Me.gboxSendCondition.Text = "send condition"
        '
        'labSendAlarm
        '
        Me.labSendAlarm.AutoSize = True
        Me.labSendAlarm.Location = New System.Drawing.Point(159, 27)
        Me.labSendAlarm.Name = "labSendAlarm"
        Me.labSendAlarm.Size = New System.Drawing.Size(113, 16)
        Me.labSendAlarm.TabIndex = 0
        Me.labSendAlarm.TabStop = True
        Me.labSendAlarm.Text = "over-Limit send"
        Me.labSendAlarm.UseVisualStyleBackColor = True
        '
        'rabSendserial
        '
        Me.rabSendserial.AutoSize = True
        Me.rabSendserial.Location = New System.Drawing.Point(13, 27)
        Me.rabSendserial.Name = "rabSendserial"
        Me.rabSendserial.Size = New System.Drawing.Size(113, 16)
        Me.rabSendserial.TabIndex = 0
        Me.rabSendserial.TabStop = True
        Me.rabSendserial.Text = "seriate sending"
        Me.rabSendserial.UseVisualStyleBackColor = True
        '
        'gboxSendMail
        '
        Me.gboxSendMail.Controls.Add(Me.chbAutoTest)
        Me.gboxSendMail.Controls.Add(Me.labMailPassword)
        Me.gboxSendMail.Controls.Add(Me.labMailUserName)
        Me.gboxSendMail.Controls.Add(Me.labMailEmail)
        Me.gboxSendMail.Controls.Add(Me.labMailHost)
        Me.gboxSendMail.Controls.Add(Me.TBpassword)
        Me.gboxSendMail.Controls.Add(Me.TBname)
        Me.gboxSendMail.Controls.Add(Me.TBemail)
        Me.gboxSendMail.Controls.Add(Me.TBhost)
        Me.gboxSendMail.Location = New System.Drawing.Point(16, 20)
        Me.gboxSendMail.Name = "gboxSendMail"
        Me.gboxSendMail.Size = New System.Drawing.Size(351, 170)
        Me.gboxSendMail.TabIndex = 51
        Me.gboxSendMail.TabStop = False
        Me.gboxSendMail.Text = "SMTP send email "
        '
        'chbAutoTest
        '
        Me.chbAutoTest.AutoSize = True
        Me.chbAutoTest.Location = New System.Drawing.Point(23, 21)
        Me.chbAutoTest.Name = "chbAutoTest"
        Me.chbAutoTest.Size = New System.Drawing.Size(114, 16)
        Me.chbAutoTest.TabIndex = 4
        Me.chbAutoTest.Text = "Email Demo test"
        Me.chbAutoTest.UseVisualStyleBackColor = True
        '
        'labMailPassword
        '
        Me.labMailPassword.AutoSize = True
        Me.labMailPassword.Location = New System.Drawing.Point(21, 142)
        Me.labMailPassword.Name = "labMailPassword"
        Me.labMailPassword.Size = New System.Drawing.Size(53, 12)
        Me.labMailPassword.TabIndex = 1
        Me.labMailPassword.Text = "password"
        '
        'labMailUserName
        '
        Me.labMailUserName.AutoSize = True
        Me.labMailUserName.Location = New System.Drawing.Point(21, 111)
        Me.labMailUserName.Name = "labMailUserName"
        Me.labMailUserName.Size = New System.Drawing.Size(29, 12)
        Me.labMailUserName.TabIndex = 1
        Me.labMailUserName.Text = "name"
        '
        'labMailEmail
        '
        Me.labMailEmail.AutoSize = True
        Me.labMailEmail.Location = New System.Drawing.Point(21, 83)
        Me.labMailEmail.Name = "labMailEmail"
        Me.labMailEmail.Size = New System.Drawing.Size(35, 12)
        Me.labMailEmail.TabIndex = 1
        Me.labMailEmail.Text = "email"
        '
        'labMailHost
        '
        Me.labMailHost.AutoSize = True
        Me.labMailHost.Location = New System.Drawing.Point(21, 46)
        Me.labMailHost.Name = "labMailHost"
        Me.labMailHost.Size = New System.Drawing.Size(29, 12)
        Me.labMailHost.TabIndex = 1
        Me.labMailHost.Text = "Host"
        '
        'TBpassword
        '
        Me.TBpassword.Location = New System.Drawing.Point(92, 139)
        Me.TBpassword.Name = "TBpassword"
        Me.TBpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(36)
        Me.TBpassword.Size = New System.Drawing.Size(223, 21)
        Me.TBpassword.TabIndex = 0
        '
        'TBname
        '
        Me.TBname.Location = New System.Drawing.Point(92, 107)
        Me.TBname.Name = "TBname"
        Me.TBname.Size = New System.Drawing.Size(223, 21)
        Me.TBname.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TBname, "welvovex")
        '
        'TBemail
        '
        Me.TBemail.Location = New System.Drawing.Point(92, 74)
        Me.TBemail.Name = "TBemail"
        Me.TBemail.Size = New System.Drawing.Size(223, 21)
        Me.TBemail.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TBemail, "welvovex@163.com")
        '
        'TBhost
        '
        Me.TBhost.Location = New System.Drawing.Point(92, 43)
        Me.TBhost.Name = "TBhost"
        Me.TBhost.Size = New System.Drawing.Size(223, 21)
        Me.TBhost.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TBhost, "smtp.163.com")
        '
        'gboxMailSendSuccess
        '
        Me.gboxMailSendSuccess.Controls.Add(Me.labOkError)
        Me.gboxMailSendSuccess.Location = New System.Drawing.Point(381, 89)
        Me.gboxMailSendSuccess.Name = "gboxMailSendSuccess"
        Me.gboxMailSendSuccess.Size = New System.Drawing.Size(143, 53)
        Me.gboxMailSendSuccess.TabIndex = 59
        Me.gboxMailSendSuccess.TabStop = False
        Me.gboxMailSendSuccess.Text = "succeed"
        '
        'labOkError
        '
        Me.labOkError.AutoSize = True
        Me.labOkError.Location = New System.Drawing.Point(20, 24)
        Me.labOkError.Name = "labOkError"
        Me.labOkError.Size = New System.Drawing.Size(59, 12)
        Me.labOkError.TabIndex = 0
        Me.labOkError.Text = "ok/ok+err"
        '
        'gboxReceiveMail
        '
        Me.gboxReceiveMail.Controls.Add(Me.TBreceiveEmail)
        Me.gboxReceiveMail.Location = New System.Drawing.Point(16, 196)
        Me.gboxReceiveMail.Name = "gboxReceiveMail"
        Me.gboxReceiveMail.Size = New System.Drawing.Size(351, 54)
        Me.gboxReceiveMail.TabIndex = 52
        Me.gboxReceiveMail.TabStop = False
        Me.gboxReceiveMail.Text = "receive email "
        '
        'TBreceiveEmail
        '
        Me.TBreceiveEmail.Location = New System.Drawing.Point(6, 23)
        Me.TBreceiveEmail.Name = "TBreceiveEmail"
        Me.TBreceiveEmail.Size = New System.Drawing.Size(309, 21)
        Me.TBreceiveEmail.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TBreceiveEmail, "welvovex@hotmail.com")
        '
        'gboxSendMailInterval
        '
        Me.gboxSendMailInterval.Controls.Add(Me.numEmail)
        Me.gboxSendMailInterval.Location = New System.Drawing.Point(381, 161)
        Me.gboxSendMailInterval.Name = "gboxSendMailInterval"
        Me.gboxSendMailInterval.Size = New System.Drawing.Size(141, 52)
        Me.gboxSendMailInterval.TabIndex = 53
        Me.gboxSendMailInterval.TabStop = False
        Me.gboxSendMailInterval.Text = "interval(minute)"
        '
        'numEmail
        '
        Me.numEmail.Location = New System.Drawing.Point(20, 20)
        Me.numEmail.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numEmail.Name = "numEmail"
        Me.numEmail.Size = New System.Drawing.Size(94, 21)
        Me.numEmail.TabIndex = 6
        Me.numEmail.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gboxSendMode
        '
        Me.gboxSendMode.Controls.Add(Me.labMailStop)
        Me.gboxSendMode.Controls.Add(Me.labMailSendind)
        Me.gboxSendMode.Location = New System.Drawing.Point(381, 20)
        Me.gboxSendMode.Name = "gboxSendMode"
        Me.gboxSendMode.Size = New System.Drawing.Size(143, 63)
        Me.gboxSendMode.TabIndex = 54
        Me.gboxSendMode.TabStop = False
        Me.gboxSendMode.Text = "Mode"
        '
        'labMailStop
        '
        Me.labMailStop.AutoSize = True
        Me.labMailStop.Checked = True
        Me.labMailStop.Location = New System.Drawing.Point(18, 43)
        Me.labMailStop.Name = "labMailStop"
        Me.labMailStop.Size = New System.Drawing.Size(47, 16)
        Me.labMailStop.TabIndex = 1
        Me.labMailStop.TabStop = True
        Me.labMailStop.Text = "stop"
        Me.labMailStop.UseVisualStyleBackColor = True
        '
        'labMailSendind
        '
        Me.labMailSendind.AutoSize = True
        Me.labMailSendind.Location = New System.Drawing.Point(18, 20)
        Me.labMailSendind.Name = "labMailSendind"
        Me.labMailSendind.Size = New System.Drawing.Size(65, 16)
        Me.labMailSendind.TabIndex = 0
        Me.labMailSendind.Text = "sending"
        Me.labMailSendind.UseVisualStyleBackColor = True
        '
        'Lab_sendEmailbody
        '
        Me.Lab_sendEmailbody.AutoSize = True
        Me.Lab_sendEmailbody.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lab_sendEmailbody.Location = New System.Drawing.Point(5, 434)
        Me.Lab_sendEmailbody.Name = "Lab_sendEmailbody"
        Me.Lab_sendEmailbody.Padding = New System.Windows.Forms.Padding(2, 10, 0, 0)
        Me.Lab_sendEmailbody.Size = New System.Drawing.Size(103, 22)
        Me.Lab_sendEmailbody.TabIndex = 58
        Me.Lab_sendEmailbody.Text = "send email body:"
        Me.Lab_sendEmailbody.Visible = False
        '
        'Lab_sendemailsubject
        '
        Me.Lab_sendemailsubject.AutoSize = True
        Me.Lab_sendemailsubject.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Lab_sendemailsubject.Font = New System.Drawing.Font("SimSun", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Lab_sendemailsubject.Location = New System.Drawing.Point(5, 467)
        Me.Lab_sendemailsubject.Name = "Lab_sendemailsubject"
        Me.Lab_sendemailsubject.Padding = New System.Windows.Forms.Padding(2, 10, 1, 1)
        Me.Lab_sendemailsubject.Size = New System.Drawing.Size(122, 23)
        Me.Lab_sendemailsubject.TabIndex = 57
        Me.Lab_sendemailsubject.Text = "send email subject:"
        Me.Lab_sendemailsubject.Visible = False
        '
        'gboxObjeuct
        '
        Me.gboxObjeuct.Controls.Add(Me.TBprefix)
        Me.gboxObjeuct.Location = New System.Drawing.Point(3, 369)
        Me.gboxObjeuct.Name = "gboxObjeuct"
        Me.gboxObjeuct.Size = New System.Drawing.Size(367, 53)
        Me.gboxObjeuct.TabIndex = 56
        Me.gboxObjeuct.TabStop = False
        Me.gboxObjeuct.Text = "subject prefix "
        '
        'TBprefix
        '
        Me.TBprefix.Location = New System.Drawing.Point(22, 21)
        Me.TBprefix.Name = "TBprefix"
        Me.TBprefix.Size = New System.Drawing.Size(305, 21)
        Me.TBprefix.TabIndex = 45
        '
        'tabCurve
        '
        Me.tabCurve.Controls.Add(Me.chbOuterTemp)
        Me.tabCurve.Controls.Add(Me.chbInnerTemp)
        Me.tabCurve.Controls.Add(Me.radStopCurve)
        Me.tabCurve.Controls.Add(Me.radCurve)
        Me.tabCurve.Controls.Add(Me.AxTeeCommanderNTC1)
        Me.tabCurve.Controls.Add(Me.AxTChartNTC)
        Me.tabCurve.Controls.Add(Me.PictureBox2)
        Me.tabCurve.Location = New System.Drawing.Point(4, 21)
        Me.tabCurve.Name = "tabCurve"
        Me.tabCurve.Size = New System.Drawing.Size(542, 504)
        Me.tabCurve.TabIndex = 4
        Me.tabCurve.Text = "Curve"
        Me.tabCurve.UseVisualStyleBackColor = True
        '
        'chbOuterTemp
        '
        Me.chbOuterTemp.AutoSize = True
        Me.chbOuterTemp.Checked = True
        Me.chbOuterTemp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbOuterTemp.Location = New System.Drawing.Point(389, 482)
        Me.chbOuterTemp.Name = "chbOuterTemp"
        Me.chbOuterTemp.Size = New System.Drawing.Size(54, 16)
        Me.chbOuterTemp.TabIndex = 6
        Me.chbOuterTemp.Text = "Outer"
        Me.chbOuterTemp.UseVisualStyleBackColor = True
        '
        'chbInnerTemp
        '
        Me.chbInnerTemp.AutoSize = True
        Me.chbInnerTemp.Checked = True
        Me.chbInnerTemp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbInnerTemp.Location = New System.Drawing.Point(286, 482)
        Me.chbInnerTemp.Name = "chbInnerTemp"
        Me.chbInnerTemp.Size = New System.Drawing.Size(54, 16)
        Me.chbInnerTemp.TabIndex = 4
        Me.chbInnerTemp.Text = "Inner"
        Me.chbInnerTemp.UseVisualStyleBackColor = True
        '
        'radStopCurve
        '
        Me.radStopCurve.AutoSize = True
        Me.radStopCurve.Location = New System.Drawing.Point(168, 481)
        Me.radStopCurve.Name = "radStopCurve"
        Me.radStopCurve.Size = New System.Drawing.Size(47, 16)
        Me.radStopCurve.TabIndex = 3
        Me.radStopCurve.TabStop = True
        Me.radStopCurve.Text = "stop"
        Me.radStopCurve.UseVisualStyleBackColor = True
        '
        'radCurve
        '
        Me.radCurve.AutoSize = True
        Me.radCurve.Location = New System.Drawing.Point(67, 481)
        Me.radCurve.Name = "radCurve"
        Me.radCurve.Size = New System.Drawing.Size(65, 16)
        Me.radCurve.TabIndex = 2
        Me.radCurve.TabStop = True
        Me.radCurve.Text = "Loading"
        Me.radCurve.UseVisualStyleBackColor = True
        '
        'AxTeeCommanderNTC1
        '
        Me.AxTeeCommanderNTC1.Dock = System.Windows.Forms.DockStyle.Top
        Me.AxTeeCommanderNTC1.Location = New System.Drawing.Point(0, 0)
        Me.AxTeeCommanderNTC1.Name = "AxTeeCommanderNTC1"
        Me.AxTeeCommanderNTC1.OcxState = CType(resources.GetObject("AxTeeCommanderNTC1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTeeCommanderNTC1.Size = New System.Drawing.Size(542, 35)
        Me.AxTeeCommanderNTC1.TabIndex = 0
        '
        'AxTChartNTC
        '
        Me.AxTChartNTC.Enabled = True
        Me.AxTChartNTC.Location = New System.Drawing.Point(0, 26)
        Me.AxTChartNTC.Name = "AxTChartNTC"
        Me.AxTChartNTC.OcxState = CType(resources.GetObject("AxTChartNTC.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxTChartNTC.Size = New System.Drawing.Size(539, 450)
        Me.AxTChartNTC.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.Location = New System.Drawing.Point(186, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 27)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'tabSetting
        '
        Me.tabSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tabSetting.Controls.Add(Me.gboxPlaySound)
        Me.tabSetting.Controls.Add(Me.chbLanguageSet)
        Me.tabSetting.Controls.Add(Me.Label6)
        Me.tabSetting.Controls.Add(Me.gboxCompensation)
        Me.tabSetting.Controls.Add(Me.gboxReadingInterval)
        Me.tabSetting.Controls.Add(Me.gboxUnit)
        Me.tabSetting.Location = New System.Drawing.Point(4, 21)
        Me.tabSetting.Name = "tabSetting"
        Me.tabSetting.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSetting.Size = New System.Drawing.Size(542, 504)
        Me.tabSetting.TabIndex = 2
        Me.tabSetting.Text = "setting"
        Me.tabSetting.UseVisualStyleBackColor = True
        '
        'gboxPlaySound
        '
        Me.gboxPlaySound.Controls.Add(Me.btnSaveAlarm)
        Me.gboxPlaySound.Controls.Add(Me.chbSoundOuter)
        Me.gboxPlaySound.Controls.Add(Me.chbSoundInner)
        Me.gboxPlaySound.Controls.Add(Me.gboxSoundOuter)
        Me.gboxPlaySound.Controls.Add(Me.gboxSoundInner)
        Me.gboxPlaySound.Location = New System.Drawing.Point(3, 203)
        Me.gboxPlaySound.Name = "gboxPlaySound"
        Me.gboxPlaySound.Size = New System.Drawing.Size(536, 297)
        Me.gboxPlaySound.TabIndex = 61
        Me.gboxPlaySound.TabStop = False
        Me.gboxPlaySound.Text = "Alarm Sound"
        '
        'btnSaveAlarm
        '
        Me.btnSaveAlarm.Location = New System.Drawing.Point(348, 259)
        Me.btnSaveAlarm.Name = "btnSaveAlarm"
        Me.btnSaveAlarm.Size = New System.Drawing.Size(106, 32)
        Me.btnSaveAlarm.TabIndex = 45
        Me.btnSaveAlarm.Text = "Save"
        Me.btnSaveAlarm.UseVisualStyleBackColor = True
        '
        'chbSoundOuter
        '
        Me.chbSoundOuter.AutoSize = True
        Me.chbSoundOuter.Location = New System.Drawing.Point(6, 143)
        Me.chbSoundOuter.Name = "chbSoundOuter"
        Me.chbSoundOuter.Size = New System.Drawing.Size(54, 16)
        Me.chbSoundOuter.TabIndex = 44
        Me.chbSoundOuter.Text = "Outer"
        Me.chbSoundOuter.UseVisualStyleBackColor = True
        '
        'chbSoundInner
        '
        Me.chbSoundInner.AutoSize = True
        Me.chbSoundInner.Location = New System.Drawing.Point(12, 20)
        Me.chbSoundInner.Name = "chbSoundInner"
        Me.chbSoundInner.Size = New System.Drawing.Size(54, 16)
        Me.chbSoundInner.TabIndex = 44
        Me.chbSoundInner.Text = "Inner"
        Me.chbSoundInner.UseVisualStyleBackColor = True
        '
        'gboxSoundOuter
        '
        Me.gboxSoundOuter.Controls.Add(Me.labSoundOuterLower)
        Me.gboxSoundOuter.Controls.Add(Me.btnSoundOuterBrowse)
        Me.gboxSoundOuter.Controls.Add(Me.labSoundOuterUpper)
        Me.gboxSoundOuter.Controls.Add(Me.txtOuterLower)
        Me.gboxSoundOuter.Controls.Add(Me.txtSoundOuterWavePath)
        Me.gboxSoundOuter.Controls.Add(Me.txtOuterUpper)
        Me.gboxSoundOuter.Enabled = False
        Me.gboxSoundOuter.Location = New System.Drawing.Point(24, 165)
        Me.gboxSoundOuter.Name = "gboxSoundOuter"
        Me.gboxSoundOuter.Size = New System.Drawing.Size(432, 88)
        Me.gboxSoundOuter.TabIndex = 7
        Me.gboxSoundOuter.TabStop = False
        Me.gboxSoundOuter.Text = "Outer"
        '
        'labSoundOuterLower
        '
        Me.labSoundOuterLower.AutoSize = True
        Me.labSoundOuterLower.Location = New System.Drawing.Point(232, 55)
        Me.labSoundOuterLower.Name = "labSoundOuterLower"
        Me.labSoundOuterLower.Size = New System.Drawing.Size(77, 12)
        Me.labSoundOuterLower.TabIndex = 8
        Me.labSoundOuterLower.Text = "Lower limit:"
        '
        'btnSoundOuterBrowse
        '
        Me.btnSoundOuterBrowse.Location = New System.Drawing.Point(318, 18)
        Me.btnSoundOuterBrowse.Name = "btnSoundOuterBrowse"
        Me.btnSoundOuterBrowse.Size = New System.Drawing.Size(72, 23)
        Me.btnSoundOuterBrowse.TabIndex = 5
        Me.btnSoundOuterBrowse.Text = "Browse.."
        Me.btnSoundOuterBrowse.UseVisualStyleBackColor = True
        '
        'labSoundOuterUpper
        '
        Me.labSoundOuterUpper.AutoSize = True
        Me.labSoundOuterUpper.Location = New System.Drawing.Point(16, 55)
        Me.labSoundOuterUpper.Name = "labSoundOuterUpper"
        Me.labSoundOuterUpper.Size = New System.Drawing.Size(71, 12)
        Me.labSoundOuterUpper.TabIndex = 7
        Me.labSoundOuterUpper.Text = "Upper limit"
        '
        'txtOuterLower
        '
        Me.txtOuterLower.Location = New System.Drawing.Point(318, 52)
        Me.txtOuterLower.Name = "txtOuterLower"
        Me.txtOuterLower.Size = New System.Drawing.Size(82, 21)
        Me.txtOuterLower.TabIndex = 6
        '
        'txtSoundOuterWavePath
        '
        Me.txtSoundOuterWavePath.Location = New System.Drawing.Point(18, 20)
        Me.txtSoundOuterWavePath.Name = "txtSoundOuterWavePath"
        Me.txtSoundOuterWavePath.ReadOnly = True
        Me.txtSoundOuterWavePath.Size = New System.Drawing.Size(267, 21)
        Me.txtSoundOuterWavePath.TabIndex = 0
        '
        'txtOuterUpper
        '
        Me.txtOuterUpper.Location = New System.Drawing.Point(102, 52)
        Me.txtOuterUpper.Name = "txtOuterUpper"
        Me.txtOuterUpper.Size = New System.Drawing.Size(82, 21)
        Me.txtOuterUpper.TabIndex = 6
        '
        'gboxSoundInner
        '
        Me.gboxSoundInner.Controls.Add(Me.labSoundInnerLower)
        Me.gboxSoundInner.Controls.Add(Me.labInnerUpper)
        Me.gboxSoundInner.Controls.Add(Me.btnSoundInnerBrowse)
        Me.gboxSoundInner.Controls.Add(Me.txtInnerLower)
        Me.gboxSoundInner.Controls.Add(Me.txtSoundInnerWavPath)
        Me.gboxSoundInner.Controls.Add(Me.txtInnerUpper)
        Me.gboxSoundInner.Enabled = False
        Me.gboxSoundInner.Location = New System.Drawing.Point(30, 42)
        Me.gboxSoundInner.Name = "gboxSoundInner"
        Me.gboxSoundInner.Size = New System.Drawing.Size(432, 91)
        Me.gboxSoundInner.TabIndex = 7
        Me.gboxSoundInner.TabStop = False
        Me.gboxSoundInner.Text = "Inner"
        '
        'labSoundInnerLower
        '
        Me.labSoundInnerLower.AutoSize = True
        Me.labSoundInnerLower.Location = New System.Drawing.Point(232, 58)
        Me.labSoundInnerLower.Name = "labSoundInnerLower"
        Me.labSoundInnerLower.Size = New System.Drawing.Size(77, 12)
        Me.labSoundInnerLower.TabIndex = 8
        Me.labSoundInnerLower.Text = "Lower limit:"
        '
        'labInnerUpper
        '
        Me.labInnerUpper.AutoSize = True
        Me.labInnerUpper.Location = New System.Drawing.Point(16, 58)
        Me.labInnerUpper.Name = "labInnerUpper"
        Me.labInnerUpper.Size = New System.Drawing.Size(71, 12)
        Me.labInnerUpper.TabIndex = 7
        Me.labInnerUpper.Text = "Upper limit"
        '
        'btnSoundInnerBrowse
        '
        Me.btnSoundInnerBrowse.Location = New System.Drawing.Point(318, 21)
        Me.btnSoundInnerBrowse.Name = "btnSoundInnerBrowse"
        Me.btnSoundInnerBrowse.Size = New System.Drawing.Size(72, 23)
        Me.btnSoundInnerBrowse.TabIndex = 5
        Me.btnSoundInnerBrowse.Text = "Browse.."
        Me.btnSoundInnerBrowse.UseVisualStyleBackColor = True
        '
        'txtInnerLower
        '
        Me.txtInnerLower.Location = New System.Drawing.Point(318, 55)
        Me.txtInnerLower.Name = "txtInnerLower"
        Me.txtInnerLower.Size = New System.Drawing.Size(82, 21)
        Me.txtInnerLower.TabIndex = 6
        '
        'txtSoundInnerWavPath
        '
        Me.txtSoundInnerWavPath.Location = New System.Drawing.Point(18, 21)
        Me.txtSoundInnerWavPath.Name = "txtSoundInnerWavPath"
        Me.txtSoundInnerWavPath.ReadOnly = True
        Me.txtSoundInnerWavPath.Size = New System.Drawing.Size(267, 21)
        Me.txtSoundInnerWavPath.TabIndex = 0
        '
        'txtInnerUpper
        '
        Me.txtInnerUpper.Location = New System.Drawing.Point(102, 55)
        Me.txtInnerUpper.Name = "txtInnerUpper"
        Me.txtInnerUpper.Size = New System.Drawing.Size(82, 21)
        Me.txtInnerUpper.TabIndex = 6
        '
        'chbLanguageSet
        '
        Me.chbLanguageSet.Controls.Add(Me.cboLuangeSet)
        Me.chbLanguageSet.Location = New System.Drawing.Point(303, 121)
        Me.chbLanguageSet.Name = "chbLanguageSet"
        Me.chbLanguageSet.Size = New System.Drawing.Size(206, 60)
        Me.chbLanguageSet.TabIndex = 60
        Me.chbLanguageSet.TabStop = False
        Me.chbLanguageSet.Text = "Language"
        '
        'cboLuangeSet
        '
        Me.cboLuangeSet.FormattingEnabled = True
        Me.cboLuangeSet.Location = New System.Drawing.Point(17, 23)
        Me.cboLuangeSet.Name = "cboLuangeSet"
        Me.cboLuangeSet.Size = New System.Drawing.Size(138, 20)
        Me.cboLuangeSet.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(443, 277)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 12)
        Me.Label6.TabIndex = 55
        '
        'gboxCompensation
        '
        Me.gboxCompensation.Controls.Add(Me.btnWriteType)
        Me.gboxCompensation.Controls.Add(Me.labCpOuter)
        Me.gboxCompensation.Controls.Add(Me.labCpInner)
        Me.gboxCompensation.Controls.Add(Me.txtCalibrationNTC)
        Me.gboxCompensation.Controls.Add(Me.txtCalibrationInner)
        Me.gboxCompensation.Controls.Add(Me.btnSettingOK)
        Me.gboxCompensation.Location = New System.Drawing.Point(303, 21)
        Me.gboxCompensation.Name = "gboxCompensation"
        Me.gboxCompensation.Size = New System.Drawing.Size(206, 87)
        Me.gboxCompensation.TabIndex = 54
        Me.gboxCompensation.TabStop = False
        Me.gboxCompensation.Text = "Compensation"
        '
        'btnWriteType
        '
        Me.btnWriteType.BackColor = System.Drawing.Color.Purple
        Me.btnWriteType.ForeColor = System.Drawing.Color.White
        Me.btnWriteType.Location = New System.Drawing.Point(129, 17)
        Me.btnWriteType.Name = "btnWriteType"
        Me.btnWriteType.Size = New System.Drawing.Size(71, 27)
        Me.btnWriteType.TabIndex = 60
        Me.btnWriteType.Text = "WriteType"
        Me.btnWriteType.UseVisualStyleBackColor = False
        Me.btnWriteType.Visible = False
        '
        'labCpOuter
        '
        Me.labCpOuter.AutoSize = True
        Me.labCpOuter.Location = New System.Drawing.Point(6, 60)
        Me.labCpOuter.Name = "labCpOuter"
        Me.labCpOuter.Size = New System.Drawing.Size(35, 12)
        Me.labCpOuter.TabIndex = 59
        Me.labCpOuter.Text = "Outer"
        '
        'labCpInner
        '
        Me.labCpInner.AutoSize = True
        Me.labCpInner.Location = New System.Drawing.Point(6, 24)
        Me.labCpInner.Name = "labCpInner"
        Me.labCpInner.Size = New System.Drawing.Size(35, 12)
        Me.labCpInner.TabIndex = 59
        Me.labCpInner.Text = "Inner"
        '
        'txtCalibrationNTC
        '
        Me.txtCalibrationNTC.ImeMode = System.Windows.Forms.ImeMode.Close
        Me.txtCalibrationNTC.Location = New System.Drawing.Point(56, 51)
        Me.txtCalibrationNTC.MaxLength = 5
        Me.txtCalibrationNTC.Name = "txtCalibrationNTC"
        Me.txtCalibrationNTC.Size = New System.Drawing.Size(68, 21)
        Me.txtCalibrationNTC.TabIndex = 4
        '
        'txtCalibrationInner
        '
        Me.txtCalibrationInner.ImeMode = System.Windows.Forms.ImeMode.Close
        Me.txtCalibrationInner.Location = New System.Drawing.Point(56, 17)
        Me.txtCalibrationInner.MaxLength = 5
        Me.txtCalibrationInner.Name = "txtCalibrationInner"
        Me.txtCalibrationInner.Size = New System.Drawing.Size(68, 21)
        Me.txtCalibrationInner.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtCalibrationInner, "only decimal numeral")
        '
        'btnSettingOK
        '
        Me.btnSettingOK.Location = New System.Drawing.Point(142, 51)
        Me.btnSettingOK.Name = "btnSettingOK"
        Me.btnSettingOK.Size = New System.Drawing.Size(47, 21)
        Me.btnSettingOK.TabIndex = 58
        Me.btnSettingOK.Text = "OK"
        Me.btnSettingOK.UseVisualStyleBackColor = True
        '
        'gboxReadingInterval
        '
        Me.gboxReadingInterval.Controls.Add(Me.numReadingInterval)
        Me.gboxReadingInterval.Location = New System.Drawing.Point(33, 121)
        Me.gboxReadingInterval.Name = "gboxReadingInterval"
        Me.gboxReadingInterval.Size = New System.Drawing.Size(201, 56)
        Me.gboxReadingInterval.TabIndex = 53
        Me.gboxReadingInterval.TabStop = False
        Me.gboxReadingInterval.Text = "reading interval(s)"
        '
        'numReadingInterval
        '
        Me.numReadingInterval.Location = New System.Drawing.Point(50, 29)
        Me.numReadingInterval.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numReadingInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numReadingInterval.Name = "numReadingInterval"
        Me.numReadingInterval.Size = New System.Drawing.Size(94, 21)
        Me.numReadingInterval.TabIndex = 4
        Me.numReadingInterval.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'gboxUnit
        '
        Me.gboxUnit.Controls.Add(Me.RabC)
        Me.gboxUnit.Controls.Add(Me.RabF)
        Me.gboxUnit.Location = New System.Drawing.Point(33, 21)
        Me.gboxUnit.Name = "gboxUnit"
        Me.gboxUnit.Size = New System.Drawing.Size(201, 83)
        Me.gboxUnit.TabIndex = 51
        Me.gboxUnit.TabStop = False
        Me.gboxUnit.Text = "unit"
        '
        'RabC
        '
        Me.RabC.AutoSize = True
        Me.RabC.Checked = True
        Me.RabC.Location = New System.Drawing.Point(50, 22)
        Me.RabC.Name = "RabC"
        Me.RabC.Size = New System.Drawing.Size(83, 16)
        Me.RabC.TabIndex = 27
        Me.RabC.TabStop = True
        Me.RabC.Text = "Centigrade"
        Me.RabC.UseVisualStyleBackColor = True
        '
        'RabF
        '
        Me.RabF.AutoSize = True
        Me.RabF.Location = New System.Drawing.Point(50, 44)
        Me.RabF.Name = "RabF"
        Me.RabF.Size = New System.Drawing.Size(83, 16)
        Me.RabF.TabIndex = 26
        Me.RabF.Text = "Fahrenheit"
        Me.RabF.UseVisualStyleBackColor = True
        '
        'tabShowData
        '
        Me.tabShowData.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tabShowData.Controls.Add(Me.labPerFile)
        Me.tabShowData.Controls.Add(Me.cboLogCount)
        Me.tabShowData.Controls.Add(Me.labLogItems)
        Me.tabShowData.Controls.Add(Me.btnSelecDir)
        Me.tabShowData.Controls.Add(Me.txtSaveDir)
        Me.tabShowData.Controls.Add(Me.btnShowExcel)
        Me.tabShowData.Controls.Add(Me.Label14)
        Me.tabShowData.Controls.Add(Me.Label13)
        Me.tabShowData.Controls.Add(Me.RBox)
        Me.tabShowData.Controls.Add(Me.Label2)
        Me.tabShowData.Location = New System.Drawing.Point(4, 21)
        Me.tabShowData.Name = "tabShowData"
        Me.tabShowData.Size = New System.Drawing.Size(542, 504)
        Me.tabShowData.TabIndex = 3
        Me.tabShowData.Text = "showData"
        Me.tabShowData.UseVisualStyleBackColor = True
        '
        'labPerFile
        '
        Me.labPerFile.AutoSize = True
        Me.labPerFile.Location = New System.Drawing.Point(351, 58)
        Me.labPerFile.Name = "labPerFile"
        Me.labPerFile.Size = New System.Drawing.Size(95, 12)
        Me.labPerFile.TabIndex = 42
        Me.labPerFile.Text = "itmes in a file"
        '
        'cboLogCount
        '
        Me.cboLogCount.FormattingEnabled = True
        Me.cboLogCount.Items.AddRange(New Object() {"5000", "10000"})
        Me.cboLogCount.Location = New System.Drawing.Point(164, 54)
        Me.cboLogCount.Name = "cboLogCount"
        Me.cboLogCount.Size = New System.Drawing.Size(179, 20)
        Me.cboLogCount.TabIndex = 41
        Me.cboLogCount.Text = "10000"
        '
        'labLogItems
        '
        Me.labLogItems.AutoSize = True
        Me.labLogItems.Location = New System.Drawing.Point(21, 58)
        Me.labLogItems.Name = "labLogItems"
        Me.labLogItems.Size = New System.Drawing.Size(137, 12)
        Me.labLogItems.TabIndex = 40
        Me.labLogItems.Text = "record document amount"
        '
        'btnSelecDir
        '
        Me.btnSelecDir.Location = New System.Drawing.Point(349, 17)
        Me.btnSelecDir.Name = "btnSelecDir"
        Me.btnSelecDir.Size = New System.Drawing.Size(85, 24)
        Me.btnSelecDir.TabIndex = 39
        Me.btnSelecDir.Text = "Browse..."
        Me.btnSelecDir.UseVisualStyleBackColor = True
        '
        'txtSaveDir
        '
        Me.txtSaveDir.Location = New System.Drawing.Point(164, 20)
        Me.txtSaveDir.Name = "txtSaveDir"
        Me.txtSaveDir.ReadOnly = True
        Me.txtSaveDir.Size = New System.Drawing.Size(179, 21)
        Me.txtSaveDir.TabIndex = 38
        Me.txtSaveDir.Text = "C:\HidTEMPerNTC"
        '
        'btnShowExcel
        '
        Me.btnShowExcel.Location = New System.Drawing.Point(29, 89)
        Me.btnShowExcel.Name = "btnShowExcel"
        Me.btnShowExcel.Size = New System.Drawing.Size(165, 24)
        Me.btnShowExcel.TabIndex = 35
        Me.btnShowExcel.Text = "excel show"
        Me.btnShowExcel.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(27, 427)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(437, 12)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "you can open the data by excel . going to C:\TEMPerNTC , double the file"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(45, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 12)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Open directory is:"
        '
        'RBox
        '
        Me.RBox.Location = New System.Drawing.Point(29, 119)
        Me.RBox.Name = "RBox"
        Me.RBox.Size = New System.Drawing.Size(510, 279)
        Me.RBox.TabIndex = 32
        Me.RBox.Text = ""
        '
        'tabAbout
        '
        Me.tabAbout.BackColor = System.Drawing.Color.White
        Me.tabAbout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tabAbout.Controls.Add(Me.TextBox1)
        Me.tabAbout.Controls.Add(Me.labVision)
        Me.tabAbout.Location = New System.Drawing.Point(4, 21)
        Me.tabAbout.Name = "tabAbout"
        Me.tabAbout.Size = New System.Drawing.Size(542, 504)
        Me.tabAbout.TabIndex = 5
        Me.tabAbout.Text = "About"
        Me.tabAbout.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(130, 39)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(203, 21)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Visible = False
        '
        'labVision
        '
        Me.labVision.AutoSize = True
        Me.labVision.Location = New System.Drawing.Point(220, 222)
        Me.labVision.Name = "labVision"
        Me.labVision.Size = New System.Drawing.Size(119, 12)
        Me.labVision.TabIndex = 0
        Me.labVision.Text = "HID TEMPerNTC V10.5"
        '
        'gboxDevice
        '
        Me.gboxDevice.Controls.Add(Me.cb_COM)
        Me.gboxDevice.Location = New System.Drawing.Point(12, 374)
        Me.gboxDevice.Name = "gboxDevice"
        Me.gboxDevice.Size = New System.Drawing.Size(126, 49)
        Me.gboxDevice.TabIndex = 56
        Me.gboxDevice.TabStop = False
        Me.gboxDevice.Text = "Device"
        '
        'cb_COM
        '
        Me.cb_COM.FormattingEnabled = True
        Me.cb_COM.Location = New System.Drawing.Point(12, 20)
        Me.cb_COM.Name = "cb_COM"
        Me.cb_COM.Size = New System.Drawing.Size(97, 20)
        Me.cb_COM.TabIndex = 19
        Me.cb_COM.Text = "disabled"
        '
        'Timer_email
        '
        Me.Timer_email.Interval = 1000
        '
        'Lab_NTC
        '
        Me.Lab_NTC.AutoSize = True
        Me.Lab_NTC.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_NTC.ForeColor = System.Drawing.Color.Red
        Me.Lab_NTC.Location = New System.Drawing.Point(5, 21)
        Me.Lab_NTC.Name = "Lab_NTC"
        Me.Lab_NTC.Size = New System.Drawing.Size(75, 23)
        Me.Lab_NTC.TabIndex = 4
        Me.Lab_NTC.Text = "waiting"
        '
        'gboxOuter
        '
        Me.gboxOuter.BackColor = System.Drawing.Color.Lime
        Me.gboxOuter.Controls.Add(Me.labNTCAvg)
        Me.gboxOuter.Controls.Add(Me.labNTCMin)
        Me.gboxOuter.Controls.Add(Me.labNTCMax)
        Me.gboxOuter.Controls.Add(Me.Lab_NTC)
        Me.gboxOuter.Location = New System.Drawing.Point(710, 12)
        Me.gboxOuter.Name = "gboxOuter"
        Me.gboxOuter.Size = New System.Drawing.Size(149, 152)
        Me.gboxOuter.TabIndex = 110
        Me.gboxOuter.TabStop = False
        Me.gboxOuter.Text = "outer"
        '
        'labNTCAvg
        '
        Me.labNTCAvg.AutoSize = True
        Me.labNTCAvg.Location = New System.Drawing.Point(9, 122)
        Me.labNTCAvg.Name = "labNTCAvg"
        Me.labNTCAvg.Size = New System.Drawing.Size(53, 12)
        Me.labNTCAvg.TabIndex = 5
        Me.labNTCAvg.Text = "Average:"
        '
        'labNTCMin
        '
        Me.labNTCMin.AutoSize = True
        Me.labNTCMin.Location = New System.Drawing.Point(9, 91)
        Me.labNTCMin.Name = "labNTCMin"
        Me.labNTCMin.Size = New System.Drawing.Size(53, 12)
        Me.labNTCMin.TabIndex = 5
        Me.labNTCMin.Text = "Min Temp"
        '
        'labNTCMax
        '
        Me.labNTCMax.AutoSize = True
        Me.labNTCMax.Location = New System.Drawing.Point(9, 62)
        Me.labNTCMax.Name = "labNTCMax"
        Me.labNTCMax.Size = New System.Drawing.Size(59, 12)
        Me.labNTCMax.TabIndex = 5
        Me.labNTCMax.Text = "Max Temp:"
        '
        'GBSelect
        '
        Me.GBSelect.Controls.Add(Me.rabAll)
        Me.GBSelect.Controls.Add(Me.rabInner)
        Me.GBSelect.Controls.Add(Me.rabOuter)
        Me.GBSelect.Location = New System.Drawing.Point(12, 150)
        Me.GBSelect.Name = "GBSelect"
        Me.GBSelect.Size = New System.Drawing.Size(125, 143)
        Me.GBSelect.TabIndex = 112
        Me.GBSelect.TabStop = False
        '
        'rabAll
        '
        Me.rabAll.AutoSize = True
        Me.rabAll.Checked = True
        Me.rabAll.Location = New System.Drawing.Point(28, 103)
        Me.rabAll.Name = "rabAll"
        Me.rabAll.Size = New System.Drawing.Size(41, 16)
        Me.rabAll.TabIndex = 0
        Me.rabAll.TabStop = True
        Me.rabAll.Text = "All"
        Me.rabAll.UseVisualStyleBackColor = True
        '
        'rabInner
        '
        Me.rabInner.AutoSize = True
        Me.rabInner.Location = New System.Drawing.Point(28, 70)
        Me.rabInner.Name = "rabInner"
        Me.rabInner.Size = New System.Drawing.Size(53, 16)
        Me.rabInner.TabIndex = 0
        Me.rabInner.Text = "Inner"
        Me.rabInner.UseVisualStyleBackColor = True
        '
        'rabOuter
        '
        Me.rabOuter.AutoSize = True
        Me.rabOuter.Location = New System.Drawing.Point(28, 37)
        Me.rabOuter.Name = "rabOuter"
        Me.rabOuter.Size = New System.Drawing.Size(53, 16)
        Me.rabOuter.TabIndex = 0
        Me.rabOuter.Text = "Outer"
        Me.rabOuter.UseVisualStyleBackColor = True
        '
        'TimerRecord
        '
        Me.TimerRecord.Enabled = True
        Me.TimerRecord.Interval = 1000
        '
        'labTestVolt
        '
        Me.labTestVolt.AutoSize = True
        Me.labTestVolt.Location = New System.Drawing.Point(717, 171)
        Me.labTestVolt.Name = "labTestVolt"
        Me.labTestVolt.Size = New System.Drawing.Size(41, 12)
        Me.labTestVolt.TabIndex = 113
        Me.labTestVolt.Text = "Label1"
        Me.labTestVolt.Visible = False
        '
        'labTestR
        '
        Me.labTestR.AutoSize = True
        Me.labTestR.Location = New System.Drawing.Point(717, 237)
        Me.labTestR.Name = "labTestR"
        Me.labTestR.Size = New System.Drawing.Size(41, 12)
        Me.labTestR.TabIndex = 113
        Me.labTestR.Text = "Label1"
        Me.labTestR.Visible = False
        '
        'labChangeGain
        '
        Me.labChangeGain.AutoSize = True
        Me.labChangeGain.Location = New System.Drawing.Point(717, 259)
        Me.labChangeGain.Name = "labChangeGain"
        Me.labChangeGain.Size = New System.Drawing.Size(41, 12)
        Me.labChangeGain.TabIndex = 113
        Me.labChangeGain.Text = "Label1"
        Me.labChangeGain.Visible = False
        '
        'chbManulGain
        '
        Me.chbManulGain.AutoSize = True
        Me.chbManulGain.Location = New System.Drawing.Point(715, 291)
        Me.chbManulGain.Name = "chbManulGain"
        Me.chbManulGain.Size = New System.Drawing.Size(96, 16)
        Me.chbManulGain.TabIndex = 114
        Me.chbManulGain.Text = "手动配置增益"
        Me.chbManulGain.UseVisualStyleBackColor = True
        Me.chbManulGain.Visible = False
        '
        'gboxTestGain
        '
        Me.gboxTestGain.Controls.Add(Me.rabGain128)
        Me.gboxTestGain.Controls.Add(Me.rabGain64)
        Me.gboxTestGain.Controls.Add(Me.rabGain32)
        Me.gboxTestGain.Controls.Add(Me.rabGain16)
        Me.gboxTestGain.Controls.Add(Me.rabGain8)
        Me.gboxTestGain.Controls.Add(Me.rabGain4)
        Me.gboxTestGain.Controls.Add(Me.rabGain2)
        Me.gboxTestGain.Controls.Add(Me.rabGain1)
        Me.gboxTestGain.Enabled = False
        Me.gboxTestGain.Location = New System.Drawing.Point(713, 317)
        Me.gboxTestGain.Name = "gboxTestGain"
        Me.gboxTestGain.Size = New System.Drawing.Size(145, 118)
        Me.gboxTestGain.TabIndex = 115
        Me.gboxTestGain.TabStop = False
        Me.gboxTestGain.Visible = False
        '
        'rabGain128
        '
        Me.rabGain128.AutoSize = True
        Me.rabGain128.Location = New System.Drawing.Point(79, 86)
        Me.rabGain128.Name = "rabGain128"
        Me.rabGain128.Size = New System.Drawing.Size(41, 16)
        Me.rabGain128.TabIndex = 0
        Me.rabGain128.TabStop = True
        Me.rabGain128.Text = "128"
        Me.rabGain128.UseVisualStyleBackColor = True
        '
        'rabGain64
        '
        Me.rabGain64.AutoSize = True
        Me.rabGain64.Location = New System.Drawing.Point(79, 64)
        Me.rabGain64.Name = "rabGain64"
        Me.rabGain64.Size = New System.Drawing.Size(35, 16)
        Me.rabGain64.TabIndex = 0
        Me.rabGain64.TabStop = True
        Me.rabGain64.Text = "64"
        Me.rabGain64.UseVisualStyleBackColor = True
        '
        'rabGain32
        '
        Me.rabGain32.AutoSize = True
        Me.rabGain32.Location = New System.Drawing.Point(79, 42)
        Me.rabGain32.Name = "rabGain32"
        Me.rabGain32.Size = New System.Drawing.Size(35, 16)
        Me.rabGain32.TabIndex = 0
        Me.rabGain32.TabStop = True
        Me.rabGain32.Text = "32"
        Me.rabGain32.UseVisualStyleBackColor = True
        '
        'rabGain16
        '
        Me.rabGain16.AutoSize = True
        Me.rabGain16.Location = New System.Drawing.Point(79, 20)
        Me.rabGain16.Name = "rabGain16"
        Me.rabGain16.Size = New System.Drawing.Size(35, 16)
        Me.rabGain16.TabIndex = 0
        Me.rabGain16.TabStop = True
        Me.rabGain16.Text = "16"
        Me.rabGain16.UseVisualStyleBackColor = True
        '
        'rabGain8
        '
        Me.rabGain8.AutoSize = True
        Me.rabGain8.Location = New System.Drawing.Point(17, 89)
        Me.rabGain8.Name = "rabGain8"
        Me.rabGain8.Size = New System.Drawing.Size(29, 16)
        Me.rabGain8.TabIndex = 0
        Me.rabGain8.TabStop = True
        Me.rabGain8.Text = "8"
        Me.rabGain8.UseVisualStyleBackColor = True
        '
        'rabGain4
        '
        Me.rabGain4.AutoSize = True
        Me.rabGain4.Location = New System.Drawing.Point(17, 67)
        Me.rabGain4.Name = "rabGain4"
        Me.rabGain4.Size = New System.Drawing.Size(29, 16)
        Me.rabGain4.TabIndex = 0
        Me.rabGain4.TabStop = True
        Me.rabGain4.Text = "4"
        Me.rabGain4.UseVisualStyleBackColor = True
        '
        'rabGain2
        '
        Me.rabGain2.AutoSize = True
        Me.rabGain2.Location = New System.Drawing.Point(17, 45)
        Me.rabGain2.Name = "rabGain2"
        Me.rabGain2.Size = New System.Drawing.Size(29, 16)
        Me.rabGain2.TabIndex = 0
        Me.rabGain2.TabStop = True
        Me.rabGain2.Text = "2"
        Me.rabGain2.UseVisualStyleBackColor = True
        '
        'rabGain1
        '
        Me.rabGain1.AutoSize = True
        Me.rabGain1.Location = New System.Drawing.Point(17, 23)
        Me.rabGain1.Name = "rabGain1"
        Me.rabGain1.Size = New System.Drawing.Size(29, 16)
        Me.rabGain1.TabIndex = 0
        Me.rabGain1.TabStop = True
        Me.rabGain1.Text = "1"
        Me.rabGain1.UseVisualStyleBackColor = True
        '
        'txtI1
        '
        Me.txtI1.Location = New System.Drawing.Point(730, 459)
        Me.txtI1.Name = "txtI1"
        Me.txtI1.Size = New System.Drawing.Size(130, 21)
        Me.txtI1.TabIndex = 116
        Me.txtI1.Visible = False
        '
        'btnSetCalibration
        '
        Me.btnSetCalibration.Location = New System.Drawing.Point(792, 514)
        Me.btnSetCalibration.Name = "btnSetCalibration"
        Me.btnSetCalibration.Size = New System.Drawing.Size(54, 22)
        Me.btnSetCalibration.TabIndex = 117
        Me.btnSetCalibration.Text = "set"
        Me.btnSetCalibration.UseVisualStyleBackColor = True
        Me.btnSetCalibration.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(708, 462)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "I="
        Me.Label1.Visible = False
        '
        'labCheckVolit
        '
        Me.labCheckVolit.AutoSize = True
        Me.labCheckVolit.Location = New System.Drawing.Point(719, 193)
        Me.labCheckVolit.Name = "labCheckVolit"
        Me.labCheckVolit.Size = New System.Drawing.Size(41, 12)
        Me.labCheckVolit.TabIndex = 113
        Me.labCheckVolit.Text = "Label1"
        Me.labCheckVolit.Visible = False
        '
        'labResualtVolt
        '
        Me.labResualtVolt.AutoSize = True
        Me.labResualtVolt.Location = New System.Drawing.Point(717, 215)
        Me.labResualtVolt.Name = "labResualtVolt"
        Me.labResualtVolt.Size = New System.Drawing.Size(41, 12)
        Me.labResualtVolt.TabIndex = 113
        Me.labResualtVolt.Text = "Label1"
        Me.labResualtVolt.Visible = False
        '
        'timerChangeGain
        '
        Me.timerChangeGain.Enabled = True
        Me.timerChangeGain.Interval = 5000
        '
        'labMessage
        '
        Me.labMessage.ForeColor = System.Drawing.Color.Red
        Me.labMessage.Location = New System.Drawing.Point(717, 205)
        Me.labMessage.Name = "labMessage"
        Me.labMessage.Size = New System.Drawing.Size(129, 32)
        Me.labMessage.TabIndex = 119
        Me.labMessage.Text = "USB Volt:-"
        '
        'EProvider
        '
        Me.EProvider.ContainerControl = Me
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(871, 545)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSetCalibration)
        Me.Controls.Add(Me.txtI1)
        Me.Controls.Add(Me.labMessage)
        Me.Controls.Add(Me.gboxTestGain)
        Me.Controls.Add(Me.chbManulGain)
        Me.Controls.Add(Me.labChangeGain)
        Me.Controls.Add(Me.labTestR)
        Me.Controls.Add(Me.labTestVolt)
        Me.Controls.Add(Me.GBSelect)
        Me.Controls.Add(Me.gboxInner)
        Me.Controls.Add(Me.gboxOuter)
        Me.Controls.Add(Me.gboxDevice)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.labCheckVolit)
        Me.Controls.Add(Me.labResualtVolt)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.DarkMagenta
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HID TEMPerNTC -50C to +150C ,by Welvovex V10.5"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.gboxInner.ResumeLayout(False)
        Me.gboxInner.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabLog.ResumeLayout(False)
        Me.gboxRecordFile.ResumeLayout(False)
        Me.gboxRecordFile.PerformLayout()
        Me.gboxShowTable.ResumeLayout(False)
        Me.gboxShowTable.PerformLayout()
        Me.gboxReadInerval.ResumeLayout(False)
        CType(Me.NUD_record, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxLogMode.ResumeLayout(False)
        Me.gboxLogMode.PerformLayout()
        Me.tabEmail.ResumeLayout(False)
        Me.tabEmail.PerformLayout()
        Me.gboxEmail.ResumeLayout(False)
        Me.gboxEmailAlarm.ResumeLayout(False)
        Me.gboxEmailAlarm.PerformLayout()
        Me.gboxSendCondition.ResumeLayout(False)
        Me.gboxSendCondition.PerformLayout()
        Me.gboxSendMail.ResumeLayout(False)
        Me.gboxSendMail.PerformLayout()
        Me.gboxMailSendSuccess.ResumeLayout(False)
        Me.gboxMailSendSuccess.PerformLayout()
        Me.gboxReceiveMail.ResumeLayout(False)
        Me.gboxReceiveMail.PerformLayout()
        Me.gboxSendMailInterval.ResumeLayout(False)
        CType(Me.numEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxSendMode.ResumeLayout(False)
        Me.gboxSendMode.PerformLayout()
        Me.gboxObjeuct.ResumeLayout(False)
        Me.gboxObjeuct.PerformLayout()
        Me.tabCurve.ResumeLayout(False)
        Me.tabCurve.PerformLayout()
        CType(Me.AxTeeCommanderNTC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxTChartNTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSetting.ResumeLayout(False)
        Me.tabSetting.PerformLayout()
        Me.gboxPlaySound.ResumeLayout(False)
        Me.gboxPlaySound.PerformLayout()
        Me.gboxSoundOuter.ResumeLayout(False)
        Me.gboxSoundOuter.PerformLayout()
        Me.gboxSoundInner.ResumeLayout(False)
        Me.gboxSoundInner.PerformLayout()
        Me.chbLanguageSet.ResumeLayout(False)
        Me.gboxCompensation.ResumeLayout(False)
        Me.gboxCompensation.PerformLayout()
        Me.gboxReadingInterval.ResumeLayout(False)
        CType(Me.numReadingInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxUnit.ResumeLayout(False)
        Me.gboxUnit.PerformLayout()
        Me.tabShowData.ResumeLayout(False)
        Me.tabShowData.PerformLayout()
        Me.tabAbout.ResumeLayout(False)
        Me.tabAbout.PerformLayout()
        Me.gboxDevice.ResumeLayout(False)
        Me.gboxOuter.ResumeLayout(False)
        Me.gboxOuter.PerformLayout()
        Me.GBSelect.ResumeLayout(False)
        Me.GBSelect.PerformLayout()
        Me.gboxTestGain.ResumeLayout(False)
        Me.gboxTestGain.PerformLayout()
        CType(Me.EProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents gboxInner As System.Windows.Forms.GroupBox
    Friend WithEvents Lab_AV As System.Windows.Forms.Label
    Friend WithEvents Lab_min As System.Windows.Forms.Label
    Friend WithEvents Lab_max As System.Windows.Forms.Label
    Friend WithEvents LabInnerTemp As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer_sensor As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RB_stop As System.Windows.Forms.RadioButton
    Friend WithEvents RB_read As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents timer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Temp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabLog As System.Windows.Forms.TabPage
    Friend WithEvents gboxRecordFile As System.Windows.Forms.GroupBox
    Friend WithEvents rabStopRecordingFile As System.Windows.Forms.RadioButton
    Friend WithEvents rabRecordingFile As System.Windows.Forms.RadioButton
    Friend WithEvents gboxShowTable As System.Windows.Forms.GroupBox
    Friend WithEvents rabShowtTble As System.Windows.Forms.RadioButton
    Friend WithEvents rabStopShowTable As System.Windows.Forms.RadioButton
    Friend WithEvents gboxReadInerval As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_record As System.Windows.Forms.NumericUpDown
    Friend WithEvents gboxLogMode As System.Windows.Forms.GroupBox
    Friend WithEvents rabLogManual As System.Windows.Forms.RadioButton
    Friend WithEvents rabLogAuto As System.Windows.Forms.RadioButton
    Friend WithEvents tabEmail As System.Windows.Forms.TabPage
    Friend WithEvents btnSaveMailSetting As System.Windows.Forms.Button
    Friend WithEvents gboxEmail As System.Windows.Forms.GroupBox
    Friend WithEvents gboxEmailAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents btnEAlarmSave As System.Windows.Forms.Button
    Friend WithEvents labEAlarmLower As System.Windows.Forms.Label
    Friend WithEvents labEAlarmUpper As System.Windows.Forms.Label
    Friend WithEvents txtEALower As System.Windows.Forms.TextBox
    Friend WithEvents txtEAUpper As System.Windows.Forms.TextBox
    Friend WithEvents gboxSendCondition As System.Windows.Forms.GroupBox
    Friend WithEvents labSendAlarm As System.Windows.Forms.RadioButton
    Friend WithEvents rabSendserial As System.Windows.Forms.RadioButton
    Friend WithEvents gboxSendMail As System.Windows.Forms.GroupBox
    Friend WithEvents chbAutoTest As System.Windows.Forms.CheckBox
    Friend WithEvents labMailPassword As System.Windows.Forms.Label
    Friend WithEvents labMailUserName As System.Windows.Forms.Label
    Friend WithEvents labMailEmail As System.Windows.Forms.Label
    Friend WithEvents labMailHost As System.Windows.Forms.Label
    Friend WithEvents TBpassword As System.Windows.Forms.TextBox
    Friend WithEvents TBname As System.Windows.Forms.TextBox
    Friend WithEvents TBemail As System.Windows.Forms.TextBox
    Friend WithEvents TBhost As System.Windows.Forms.TextBox
    Friend WithEvents gboxMailSendSuccess As System.Windows.Forms.GroupBox
    Friend WithEvents labOkError As System.Windows.Forms.Label
    Friend WithEvents gboxReceiveMail As System.Windows.Forms.GroupBox
    Friend WithEvents TBreceiveEmail As System.Windows.Forms.TextBox
    Friend WithEvents gboxSendMailInterval As System.Windows.Forms.GroupBox
    Friend WithEvents numEmail As System.Windows.Forms.NumericUpDown
    Friend WithEvents gboxSendMode As System.Windows.Forms.GroupBox
    Friend WithEvents labMailStop As System.Windows.Forms.RadioButton
    Friend WithEvents labMailSendind As System.Windows.Forms.RadioButton
    Friend WithEvents Lab_sendEmailbody As System.Windows.Forms.Label
    Friend WithEvents Lab_sendemailsubject As System.Windows.Forms.Label
    Friend WithEvents gboxObjeuct As System.Windows.Forms.GroupBox
    Friend WithEvents TBprefix As System.Windows.Forms.TextBox
    Friend WithEvents tabCurve As System.Windows.Forms.TabPage
    Friend WithEvents chbOuterTemp As System.Windows.Forms.CheckBox
    Friend WithEvents chbInnerTemp As System.Windows.Forms.CheckBox
    Friend WithEvents radStopCurve As System.Windows.Forms.RadioButton
    Friend WithEvents radCurve As System.Windows.Forms.RadioButton
    Friend WithEvents AxTeeCommanderNTC1 As AxTeeChart.AxTeeCommander
    Friend WithEvents AxTChartNTC As AxTeeChart.AxTChart
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents tabSetting As System.Windows.Forms.TabPage
    Friend WithEvents gboxPlaySound As System.Windows.Forms.GroupBox
    Friend WithEvents btnSaveAlarm As System.Windows.Forms.Button
    Friend WithEvents chbSoundOuter As System.Windows.Forms.CheckBox
    Friend WithEvents chbSoundInner As System.Windows.Forms.CheckBox
    Friend WithEvents gboxSoundOuter As System.Windows.Forms.GroupBox
    Friend WithEvents labSoundOuterLower As System.Windows.Forms.Label
    Friend WithEvents btnSoundOuterBrowse As System.Windows.Forms.Button
    Friend WithEvents labSoundOuterUpper As System.Windows.Forms.Label
    Friend WithEvents txtOuterLower As System.Windows.Forms.TextBox
    Friend WithEvents txtSoundOuterWavePath As System.Windows.Forms.TextBox
    Friend WithEvents txtOuterUpper As System.Windows.Forms.TextBox
    Friend WithEvents gboxSoundInner As System.Windows.Forms.GroupBox
    Friend WithEvents labSoundInnerLower As System.Windows.Forms.Label
    Friend WithEvents labInnerUpper As System.Windows.Forms.Label
    Friend WithEvents btnSoundInnerBrowse As System.Windows.Forms.Button
    Friend WithEvents txtInnerLower As System.Windows.Forms.TextBox
    Friend WithEvents txtSoundInnerWavPath As System.Windows.Forms.TextBox
    Friend WithEvents txtInnerUpper As System.Windows.Forms.TextBox
    Friend WithEvents chbLanguageSet As System.Windows.Forms.GroupBox
    Friend WithEvents cboLuangeSet As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gboxCompensation As System.Windows.Forms.GroupBox
    Friend WithEvents btnWriteType As System.Windows.Forms.Button
    Friend WithEvents labCpOuter As System.Windows.Forms.Label
    Friend WithEvents labCpInner As System.Windows.Forms.Label
    Friend WithEvents txtCalibrationNTC As System.Windows.Forms.TextBox
    Friend WithEvents txtCalibrationInner As System.Windows.Forms.TextBox
    Friend WithEvents btnSettingOK As System.Windows.Forms.Button
    Friend WithEvents gboxReadingInterval As System.Windows.Forms.GroupBox
    Friend WithEvents numReadingInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents gboxUnit As System.Windows.Forms.GroupBox
    Friend WithEvents RabC As System.Windows.Forms.RadioButton
    Friend WithEvents RabF As System.Windows.Forms.RadioButton
    Friend WithEvents tabShowData As System.Windows.Forms.TabPage
    Friend WithEvents labPerFile As System.Windows.Forms.Label
    Friend WithEvents cboLogCount As System.Windows.Forms.ComboBox
    Friend WithEvents labLogItems As System.Windows.Forms.Label
    Friend WithEvents btnSelecDir As System.Windows.Forms.Button
    Friend WithEvents txtSaveDir As System.Windows.Forms.TextBox
    Friend WithEvents btnShowExcel As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RBox As System.Windows.Forms.RichTextBox
    Friend WithEvents tabAbout As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents labVision As System.Windows.Forms.Label
    Friend WithEvents gboxDevice As System.Windows.Forms.GroupBox
    Friend WithEvents cb_COM As System.Windows.Forms.ComboBox
    Friend WithEvents Timer_email As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Lab_NTC As System.Windows.Forms.Label
    Friend WithEvents gboxOuter As System.Windows.Forms.GroupBox
    Friend WithEvents labNTCAvg As System.Windows.Forms.Label
    Friend WithEvents labNTCMin As System.Windows.Forms.Label
    Friend WithEvents labNTCMax As System.Windows.Forms.Label
    Friend WithEvents GBSelect As System.Windows.Forms.GroupBox
    Friend WithEvents rabAll As System.Windows.Forms.RadioButton
    Friend WithEvents rabInner As System.Windows.Forms.RadioButton
    Friend WithEvents rabOuter As System.Windows.Forms.RadioButton
    Friend WithEvents TimerRecord As System.Windows.Forms.Timer
    Friend WithEvents labTestVolt As System.Windows.Forms.Label
    Friend WithEvents labTestR As System.Windows.Forms.Label
    Friend WithEvents labChangeGain As System.Windows.Forms.Label
    Friend WithEvents chbManulGain As System.Windows.Forms.CheckBox
    Friend WithEvents gboxTestGain As System.Windows.Forms.GroupBox
    Friend WithEvents rabGain128 As System.Windows.Forms.RadioButton
    Friend WithEvents rabGain64 As System.Windows.Forms.RadioButton
    Friend WithEvents rabGain32 As System.Windows.Forms.RadioButton
    Friend WithEvents rabGain16 As System.Windows.Forms.RadioButton
    Friend WithEvents rabGain8 As System.Windows.Forms.RadioButton
    Friend WithEvents rabGain4 As System.Windows.Forms.RadioButton
    Friend WithEvents rabGain2 As System.Windows.Forms.RadioButton
    Friend WithEvents rabGain1 As System.Windows.Forms.RadioButton
    Friend WithEvents txtI1 As System.Windows.Forms.TextBox
    Friend WithEvents btnSetCalibration As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents labCheckVolit As System.Windows.Forms.Label
    Friend WithEvents labResualtVolt As System.Windows.Forms.Label
    Friend WithEvents timerChangeGain As System.Windows.Forms.Timer
    Friend WithEvents labMessage As System.Windows.Forms.Label
    Friend WithEvents EProvider As System.Windows.Forms.ErrorProvider
End Class
