Partial Class Melmeren
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Melmeren))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.modelType = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.FirmwareMinorRev = New System.Windows.Forms.TextBox()
        Me.FirmwareMajorRev = New System.Windows.Forms.TextBox()
        Me.FirmwarePartNum = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtEngineState = New System.Windows.Forms.TextBox()
        Me.curEngineHours = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pressure = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BatteryVoltage = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.OilPressure = New System.Windows.Forms.TextBox()
        Me.OilPressureB = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AirTemperatureF = New System.Windows.Forms.TextBox()
        Me.AirTemperature = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EngineTemperatureF = New System.Windows.Forms.TextBox()
        Me.EngineTemperature = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pw_microsec_4 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.mainFuelComp = New System.Windows.Forms.TextBox()
        Me.airTempComp = New System.Windows.Forms.TextBox()
        Me.engineTempComp = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pw_microsec_3 = New System.Windows.Forms.TextBox()
        Me.pw_microsec_2 = New System.Windows.Forms.TextBox()
        Me.pw_microsec = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.stepperPositionCnt = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.wbLambdaSp = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.widebandOffset = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.widebandO2States = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CloseLoop = New System.Windows.Forms.Label()
        Me.curTimeStamp = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.curEmsFaultState = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.lamdaSPNotAchieved = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.obdMilStateMachine = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.WB_DTerm = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.WB_ITerm = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.WB_PTerm = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.CurrentTemp = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.HeaterSetPoint = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.wbO2HeaterStates = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.wbO2HeaterStatus = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Lambda = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.IpCurrent = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.LambdaPWTrim = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.LambdaITerm = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.LambdaPTerm = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.FrameFrequencySelector = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.frequencySelected = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Option50Hz = New System.Windows.Forms.RadioButton()
        Me.Option60Hz = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.mag_pickup = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.pidSetPoint = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.DeratedProportional = New System.Windows.Forms.TextBox()
        Me.dterm = New System.Windows.Forms.TextBox()
        Me.iterm = New System.Windows.Forms.TextBox()
        Me.pterm = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.accelCompPercent = New System.Windows.Forms.TextBox()
        Me.accelAmount = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.transCompStateMachine = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtNumRecordsInLog = New System.Windows.Forms.TextBox()
        Me.txtEngineWarningState = New System.Windows.Forms.TextBox()
        Me.txtEngineShutdowns = New System.Windows.Forms.TextBox()
        Me.btnSaveWarningShutdownLog = New System.Windows.Forms.Button()
        Me.btnClearWarningShutdownDisplay = New System.Windows.Forms.Button()
        Me.btnDisplayWarningShutdownLog = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lstWarningShutdownRecords = New System.Windows.Forms.ListBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondTimer = New System.Windows.Forms.Timer(Me.components)
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitCtlrxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectCommPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartCommCtrlSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinishCommCtrlFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DebugSoftwarePIDCtrlDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugSoftwareEFICtrlEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataLoggingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartLoggingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinishLoggingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationCtrlCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutCtrlAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitCtrlXToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunciationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DetectCommPortToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartCommCtrlSToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinishCommCtrlFToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataLoggingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartLoggingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinishLoggingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutCtrlAToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitCtrlXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectCommPortToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Comm8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartCommCtrlSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinishCommCtrlFToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataLoggingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartLoggingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinishLoggingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationCtrlCToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutCtrlAToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.melmerenLogo = New System.Windows.Forms.PictureBox()
        Me.SaveCommonDialog = New System.Windows.Forms.SaveFileDialog()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.datalogIndicator = New System.Windows.Forms.Label()
        Me.comIndicator = New System.Windows.Forms.Label()
        Me.FrameEngineSelection = New System.Windows.Forms.GroupBox()
        Me.Option_15MEG = New System.Windows.Forms.RadioButton()
        Me.Option_35MCGA = New System.Windows.Forms.RadioButton()
        Me.Option_95MCGA = New System.Windows.Forms.RadioButton()
        Me.Option_50MCGA = New System.Windows.Forms.RadioButton()
        Me.Option_75MCGA = New System.Windows.Forms.RadioButton()
        Me.Option_200MEG = New System.Windows.Forms.RadioButton()
        Me.Option_230MEG = New System.Windows.Forms.RadioButton()
        Me.Option_35SBCG = New System.Windows.Forms.RadioButton()
        Me.Option_50MCG = New System.Windows.Forms.RadioButton()
        Me.Option_65MCG = New System.Windows.Forms.RadioButton()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.FrameFrequencySelector.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.melmerenLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBar.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.FrameEngineSelection.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(15, 36)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(533, 525)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(525, 499)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Engine Conditions"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label9)
        Me.GroupBox10.Controls.Add(Me.modelType)
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.FirmwareMinorRev)
        Me.GroupBox10.Controls.Add(Me.FirmwareMajorRev)
        Me.GroupBox10.Controls.Add(Me.FirmwarePartNum)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(17, 12)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(491, 102)
        Me.GroupBox10.TabIndex = 27
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Firmware and Model"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(80, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 17)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Genset Model"
        '
        'modelType
        '
        Me.modelType.Enabled = False
        Me.modelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modelType.Location = New System.Drawing.Point(196, 64)
        Me.modelType.Name = "modelType"
        Me.modelType.Size = New System.Drawing.Size(221, 23)
        Me.modelType.TabIndex = 30
        Me.modelType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(194, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Firmware Revision Number"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(337, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 16)
        Me.Label43.TabIndex = 24
        Me.Label43.Text = "_"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(277, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 16)
        Me.Label42.TabIndex = 23
        Me.Label42.Text = "_"
        '
        'FirmwareMinorRev
        '
        Me.FirmwareMinorRev.Enabled = False
        Me.FirmwareMinorRev.Location = New System.Drawing.Point(354, 22)
        Me.FirmwareMinorRev.Name = "FirmwareMinorRev"
        Me.FirmwareMinorRev.Size = New System.Drawing.Size(40, 22)
        Me.FirmwareMinorRev.TabIndex = 22
        Me.FirmwareMinorRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirmwareMajorRev
        '
        Me.FirmwareMajorRev.Enabled = False
        Me.FirmwareMajorRev.Location = New System.Drawing.Point(294, 22)
        Me.FirmwareMajorRev.Name = "FirmwareMajorRev"
        Me.FirmwareMajorRev.Size = New System.Drawing.Size(40, 22)
        Me.FirmwareMajorRev.TabIndex = 21
        Me.FirmwareMajorRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FirmwarePartNum
        '
        Me.FirmwarePartNum.Enabled = False
        Me.FirmwarePartNum.Location = New System.Drawing.Point(214, 22)
        Me.FirmwarePartNum.Name = "FirmwarePartNum"
        Me.FirmwarePartNum.Size = New System.Drawing.Size(60, 22)
        Me.FirmwarePartNum.TabIndex = 20
        Me.FirmwarePartNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.txtEngineState)
        Me.GroupBox11.Controls.Add(Me.curEngineHours)
        Me.GroupBox11.Controls.Add(Me.Label147)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(14, 401)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(495, 80)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Engine Control States"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(82, 26)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 13)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "Engine State"
        '
        'txtEngineState
        '
        Me.txtEngineState.Enabled = False
        Me.txtEngineState.Location = New System.Drawing.Point(48, 43)
        Me.txtEngineState.Name = "txtEngineState"
        Me.txtEngineState.Size = New System.Drawing.Size(150, 22)
        Me.txtEngineState.TabIndex = 14
        Me.txtEngineState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'curEngineHours
        '
        Me.curEngineHours.Enabled = False
        Me.curEngineHours.Location = New System.Drawing.Point(284, 43)
        Me.curEngineHours.Name = "curEngineHours"
        Me.curEngineHours.Size = New System.Drawing.Size(150, 22)
        Me.curEngineHours.TabIndex = 2
        Me.curEngineHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(296, 26)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(128, 13)
        Me.Label147.TabIndex = 0
        Me.Label147.Text = "Current Engine Hours"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.pressure)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.BatteryVoltage)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.OilPressure)
        Me.GroupBox1.Controls.Add(Me.OilPressureB)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.AirTemperatureF)
        Me.GroupBox1.Controls.Add(Me.AirTemperature)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.EngineTemperatureF)
        Me.GroupBox1.Controls.Add(Me.EngineTemperature)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 266)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(495, 122)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Engine Conditions"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(424, 86)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 16)
        Me.Label26.TabIndex = 25
        Me.Label26.Text = "kPa"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(360, 68)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(108, 13)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Manifold Pressure"
        '
        'pressure
        '
        Me.pressure.Enabled = False
        Me.pressure.Location = New System.Drawing.Point(361, 83)
        Me.pressure.Name = "pressure"
        Me.pressure.Size = New System.Drawing.Size(60, 22)
        Me.pressure.TabIndex = 21
        Me.pressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(424, 38)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 16)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Vdc"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(359, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(79, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Battery Volts"
        '
        'BatteryVoltage
        '
        Me.BatteryVoltage.Enabled = False
        Me.BatteryVoltage.Location = New System.Drawing.Point(361, 35)
        Me.BatteryVoltage.Name = "BatteryVoltage"
        Me.BatteryVoltage.Size = New System.Drawing.Size(60, 22)
        Me.BatteryVoltage.TabIndex = 15
        Me.BatteryVoltage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(303, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 16)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "psi"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(303, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 16)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "bar"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(238, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Oil Pressure"
        '
        'OilPressure
        '
        Me.OilPressure.Enabled = False
        Me.OilPressure.Location = New System.Drawing.Point(240, 73)
        Me.OilPressure.Name = "OilPressure"
        Me.OilPressure.Size = New System.Drawing.Size(60, 22)
        Me.OilPressure.TabIndex = 11
        Me.OilPressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OilPressureB
        '
        Me.OilPressureB.Enabled = False
        Me.OilPressureB.Location = New System.Drawing.Point(240, 45)
        Me.OilPressureB.Name = "OilPressureB"
        Me.OilPressureB.Size = New System.Drawing.Size(60, 22)
        Me.OilPressureB.TabIndex = 10
        Me.OilPressureB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(199, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 16)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "F"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(199, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 16)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "C"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(86, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "F"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(86, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 16)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "C"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(136, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Air Temp."
        '
        'AirTemperatureF
        '
        Me.AirTemperatureF.Enabled = False
        Me.AirTemperatureF.Location = New System.Drawing.Point(136, 73)
        Me.AirTemperatureF.Name = "AirTemperatureF"
        Me.AirTemperatureF.Size = New System.Drawing.Size(60, 22)
        Me.AirTemperatureF.TabIndex = 4
        Me.AirTemperatureF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AirTemperature
        '
        Me.AirTemperature.Enabled = False
        Me.AirTemperature.Location = New System.Drawing.Point(136, 45)
        Me.AirTemperature.Name = "AirTemperature"
        Me.AirTemperature.Size = New System.Drawing.Size(60, 22)
        Me.AirTemperature.TabIndex = 3
        Me.AirTemperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Engine Temp."
        '
        'EngineTemperatureF
        '
        Me.EngineTemperatureF.Enabled = False
        Me.EngineTemperatureF.Location = New System.Drawing.Point(23, 73)
        Me.EngineTemperatureF.Name = "EngineTemperatureF"
        Me.EngineTemperatureF.Size = New System.Drawing.Size(60, 22)
        Me.EngineTemperatureF.TabIndex = 1
        Me.EngineTemperatureF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EngineTemperature
        '
        Me.EngineTemperature.Enabled = False
        Me.EngineTemperature.Location = New System.Drawing.Point(23, 45)
        Me.EngineTemperature.Name = "EngineTemperature"
        Me.EngineTemperature.Size = New System.Drawing.Size(60, 22)
        Me.EngineTemperature.TabIndex = 0
        Me.EngineTemperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.pw_microsec_4)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.mainFuelComp)
        Me.GroupBox2.Controls.Add(Me.airTempComp)
        Me.GroupBox2.Controls.Add(Me.engineTempComp)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.pw_microsec_3)
        Me.GroupBox2.Controls.Add(Me.pw_microsec_2)
        Me.GroupBox2.Controls.Add(Me.pw_microsec)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.stepperPositionCnt)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(495, 130)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Engine Control Settings"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(355, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(132, 16)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Pulse Width Cyl. 4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(426, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 16)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "us"
        '
        'pw_microsec_4
        '
        Me.pw_microsec_4.Enabled = False
        Me.pw_microsec_4.Location = New System.Drawing.Point(363, 95)
        Me.pw_microsec_4.Name = "pw_microsec_4"
        Me.pw_microsec_4.Size = New System.Drawing.Size(60, 22)
        Me.pw_microsec_4.TabIndex = 71
        Me.pw_microsec_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(202, 47)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 16)
        Me.Label58.TabIndex = 70
        Me.Label58.Text = "%"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(428, 49)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 16)
        Me.Label57.TabIndex = 69
        Me.Label57.Text = "%"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(312, 48)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 16)
        Me.Label56.TabIndex = 68
        Me.Label56.Text = "%"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(133, 27)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(101, 13)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "Main Fuel Comp."
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(358, 27)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(100, 13)
        Me.Label54.TabIndex = 66
        Me.Label54.Text = "Air Temp. Comp."
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(243, 27)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(111, 13)
        Me.Label53.TabIndex = 65
        Me.Label53.Text = "Eng. Temp. Comp."
        '
        'mainFuelComp
        '
        Me.mainFuelComp.Enabled = False
        Me.mainFuelComp.Location = New System.Drawing.Point(139, 44)
        Me.mainFuelComp.Name = "mainFuelComp"
        Me.mainFuelComp.Size = New System.Drawing.Size(60, 22)
        Me.mainFuelComp.TabIndex = 64
        Me.mainFuelComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'airTempComp
        '
        Me.airTempComp.Enabled = False
        Me.airTempComp.Location = New System.Drawing.Point(364, 44)
        Me.airTempComp.Name = "airTempComp"
        Me.airTempComp.Size = New System.Drawing.Size(60, 22)
        Me.airTempComp.TabIndex = 63
        Me.airTempComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'engineTempComp
        '
        Me.engineTempComp.Enabled = False
        Me.engineTempComp.Location = New System.Drawing.Point(248, 44)
        Me.engineTempComp.Name = "engineTempComp"
        Me.engineTempComp.Size = New System.Drawing.Size(60, 22)
        Me.engineTempComp.TabIndex = 62
        Me.engineTempComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(312, 98)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 16)
        Me.Label67.TabIndex = 61
        Me.Label67.Text = "us"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(202, 98)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 16)
        Me.Label66.TabIndex = 60
        Me.Label66.Text = "us"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(81, 98)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(22, 16)
        Me.Label65.TabIndex = 59
        Me.Label65.Text = "us"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(238, 80)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(111, 13)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "Pulse Width Cyl. 3"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(123, 80)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(111, 13)
        Me.Label51.TabIndex = 57
        Me.Label51.Text = "Pulse Width Cyl. 2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 80)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(111, 13)
        Me.Label38.TabIndex = 56
        Me.Label38.Text = "Pulse Width Cyl. 1"
        '
        'pw_microsec_3
        '
        Me.pw_microsec_3.Enabled = False
        Me.pw_microsec_3.Location = New System.Drawing.Point(249, 95)
        Me.pw_microsec_3.Name = "pw_microsec_3"
        Me.pw_microsec_3.Size = New System.Drawing.Size(60, 22)
        Me.pw_microsec_3.TabIndex = 55
        Me.pw_microsec_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pw_microsec_2
        '
        Me.pw_microsec_2.Enabled = False
        Me.pw_microsec_2.Location = New System.Drawing.Point(139, 95)
        Me.pw_microsec_2.Name = "pw_microsec_2"
        Me.pw_microsec_2.Size = New System.Drawing.Size(60, 22)
        Me.pw_microsec_2.TabIndex = 54
        Me.pw_microsec_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pw_microsec
        '
        Me.pw_microsec.Enabled = False
        Me.pw_microsec.Location = New System.Drawing.Point(18, 95)
        Me.pw_microsec.Name = "pw_microsec"
        Me.pw_microsec.Size = New System.Drawing.Size(60, 22)
        Me.pw_microsec.TabIndex = 53
        Me.pw_microsec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(80, 47)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(43, 16)
        Me.Label33.TabIndex = 13
        Me.Label33.Text = "Steps"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(11, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 13)
        Me.Label32.TabIndex = 12
        Me.Label32.Text = "Throttle Position"
        '
        'stepperPositionCnt
        '
        Me.stepperPositionCnt.Enabled = False
        Me.stepperPositionCnt.Location = New System.Drawing.Point(17, 44)
        Me.stepperPositionCnt.Name = "stepperPositionCnt"
        Me.stepperPositionCnt.Size = New System.Drawing.Size(60, 22)
        Me.stepperPositionCnt.TabIndex = 10
        Me.stepperPositionCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox9)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(525, 499)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Wideband Status"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.wbLambdaSp)
        Me.GroupBox6.Controls.Add(Me.Label95)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.widebandOffset)
        Me.GroupBox6.Controls.Add(Me.Label82)
        Me.GroupBox6.Controls.Add(Me.widebandO2States)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(276, 152)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(225, 169)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Wideband O2 Control"
        '
        'wbLambdaSp
        '
        Me.wbLambdaSp.Enabled = False
        Me.wbLambdaSp.Location = New System.Drawing.Point(71, 132)
        Me.wbLambdaSp.Name = "wbLambdaSp"
        Me.wbLambdaSp.Size = New System.Drawing.Size(75, 22)
        Me.wbLambdaSp.TabIndex = 34
        Me.wbLambdaSp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(44, 115)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(131, 13)
        Me.Label95.TabIndex = 32
        Me.Label95.Text = "WB Lambda Set Point"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(38, 72)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(141, 13)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "WB Lambda Offset Size"
        '
        'widebandOffset
        '
        Me.widebandOffset.Enabled = False
        Me.widebandOffset.Location = New System.Drawing.Point(20, 88)
        Me.widebandOffset.Name = "widebandOffset"
        Me.widebandOffset.Size = New System.Drawing.Size(183, 22)
        Me.widebandOffset.TabIndex = 4
        Me.widebandOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(46, 26)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(124, 13)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "Wideband O2 States"
        '
        'widebandO2States
        '
        Me.widebandO2States.Enabled = False
        Me.widebandO2States.Location = New System.Drawing.Point(20, 43)
        Me.widebandO2States.Name = "widebandO2States"
        Me.widebandO2States.Size = New System.Drawing.Size(183, 22)
        Me.widebandO2States.TabIndex = 0
        Me.widebandO2States.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CloseLoop)
        Me.GroupBox3.Controls.Add(Me.curTimeStamp)
        Me.GroupBox3.Controls.Add(Me.Label146)
        Me.GroupBox3.Controls.Add(Me.curEmsFaultState)
        Me.GroupBox3.Controls.Add(Me.Label145)
        Me.GroupBox3.Controls.Add(Me.lamdaSPNotAchieved)
        Me.GroupBox3.Controls.Add(Me.Label144)
        Me.GroupBox3.Controls.Add(Me.Label143)
        Me.GroupBox3.Controls.Add(Me.obdMilStateMachine)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(21, 331)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(481, 148)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Emissions States"
        '
        'CloseLoop
        '
        Me.CloseLoop.AutoSize = True
        Me.CloseLoop.BackColor = System.Drawing.Color.White
        Me.CloseLoop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CloseLoop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseLoop.ForeColor = System.Drawing.Color.Red
        Me.CloseLoop.Location = New System.Drawing.Point(155, 116)
        Me.CloseLoop.Name = "CloseLoop"
        Me.CloseLoop.Padding = New System.Windows.Forms.Padding(3)
        Me.CloseLoop.Size = New System.Drawing.Size(159, 21)
        Me.CloseLoop.TabIndex = 8
        Me.CloseLoop.Text = "Lambda PI Control Status"
        Me.CloseLoop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'curTimeStamp
        '
        Me.curTimeStamp.Enabled = False
        Me.curTimeStamp.Location = New System.Drawing.Point(18, 85)
        Me.curTimeStamp.Name = "curTimeStamp"
        Me.curTimeStamp.Size = New System.Drawing.Size(180, 22)
        Me.curTimeStamp.TabIndex = 7
        Me.curTimeStamp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(44, 68)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(118, 13)
        Me.Label146.TabIndex = 6
        Me.Label146.Text = "Current Time Stamp"
        '
        'curEmsFaultState
        '
        Me.curEmsFaultState.Enabled = False
        Me.curEmsFaultState.Location = New System.Drawing.Point(242, 40)
        Me.curEmsFaultState.Name = "curEmsFaultState"
        Me.curEmsFaultState.Size = New System.Drawing.Size(211, 22)
        Me.curEmsFaultState.TabIndex = 5
        Me.curEmsFaultState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(267, 23)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(167, 13)
        Me.Label145.TabIndex = 4
        Me.Label145.Text = "Current Emission Fault State"
        '
        'lamdaSPNotAchieved
        '
        Me.lamdaSPNotAchieved.Enabled = False
        Me.lamdaSPNotAchieved.Location = New System.Drawing.Point(242, 85)
        Me.lamdaSPNotAchieved.Name = "lamdaSPNotAchieved"
        Me.lamdaSPNotAchieved.Size = New System.Drawing.Size(211, 22)
        Me.lamdaSPNotAchieved.TabIndex = 3
        Me.lamdaSPNotAchieved.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(285, 68)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(119, 13)
        Me.Label144.TabIndex = 2
        Me.Label144.Text = "Emission Conditions"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(25, 23)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(144, 13)
        Me.Label143.TabIndex = 1
        Me.Label143.Text = "OBD MIL State Machine"
        '
        'obdMilStateMachine
        '
        Me.obdMilStateMachine.Enabled = False
        Me.obdMilStateMachine.Location = New System.Drawing.Point(18, 40)
        Me.obdMilStateMachine.Name = "obdMilStateMachine"
        Me.obdMilStateMachine.Size = New System.Drawing.Size(180, 22)
        Me.obdMilStateMachine.TabIndex = 0
        Me.obdMilStateMachine.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.WB_DTerm)
        Me.GroupBox9.Controls.Add(Me.Label111)
        Me.GroupBox9.Controls.Add(Me.WB_ITerm)
        Me.GroupBox9.Controls.Add(Me.Label110)
        Me.GroupBox9.Controls.Add(Me.WB_PTerm)
        Me.GroupBox9.Controls.Add(Me.Label109)
        Me.GroupBox9.Controls.Add(Me.Label108)
        Me.GroupBox9.Controls.Add(Me.CurrentTemp)
        Me.GroupBox9.Controls.Add(Me.Label107)
        Me.GroupBox9.Controls.Add(Me.Label106)
        Me.GroupBox9.Controls.Add(Me.HeaterSetPoint)
        Me.GroupBox9.Controls.Add(Me.Label105)
        Me.GroupBox9.Controls.Add(Me.wbO2HeaterStates)
        Me.GroupBox9.Controls.Add(Me.Label104)
        Me.GroupBox9.Controls.Add(Me.wbO2HeaterStatus)
        Me.GroupBox9.Controls.Add(Me.Label103)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(21, 12)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(481, 130)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Wideband Heater PID Control"
        '
        'WB_DTerm
        '
        Me.WB_DTerm.Enabled = False
        Me.WB_DTerm.Location = New System.Drawing.Point(392, 92)
        Me.WB_DTerm.Name = "WB_DTerm"
        Me.WB_DTerm.Size = New System.Drawing.Size(60, 22)
        Me.WB_DTerm.TabIndex = 19
        Me.WB_DTerm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WB_DTerm.Visible = False
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(391, 75)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(56, 13)
        Me.Label111.TabIndex = 17
        Me.Label111.Text = "D - Term"
        Me.Label111.Visible = False
        '
        'WB_ITerm
        '
        Me.WB_ITerm.Enabled = False
        Me.WB_ITerm.Location = New System.Drawing.Point(317, 92)
        Me.WB_ITerm.Name = "WB_ITerm"
        Me.WB_ITerm.Size = New System.Drawing.Size(60, 22)
        Me.WB_ITerm.TabIndex = 16
        Me.WB_ITerm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(316, 75)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(51, 13)
        Me.Label110.TabIndex = 14
        Me.Label110.Text = "I - Term"
        '
        'WB_PTerm
        '
        Me.WB_PTerm.Enabled = False
        Me.WB_PTerm.Location = New System.Drawing.Point(240, 92)
        Me.WB_PTerm.Name = "WB_PTerm"
        Me.WB_PTerm.Size = New System.Drawing.Size(60, 22)
        Me.WB_PTerm.TabIndex = 13
        Me.WB_PTerm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(239, 75)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(55, 13)
        Me.Label109.TabIndex = 11
        Me.Label109.Text = "P - Term"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(438, 48)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(28, 16)
        Me.Label108.TabIndex = 10
        Me.Label108.Text = "mV"
        '
        'CurrentTemp
        '
        Me.CurrentTemp.Enabled = False
        Me.CurrentTemp.Location = New System.Drawing.Point(375, 45)
        Me.CurrentTemp.Name = "CurrentTemp"
        Me.CurrentTemp.Size = New System.Drawing.Size(60, 22)
        Me.CurrentTemp.TabIndex = 9
        Me.CurrentTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(373, 28)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(87, 13)
        Me.Label107.TabIndex = 7
        Me.Label107.Text = "Current Temp."
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(302, 48)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(28, 16)
        Me.Label106.TabIndex = 6
        Me.Label106.Text = "mV"
        '
        'HeaterSetPoint
        '
        Me.HeaterSetPoint.Enabled = False
        Me.HeaterSetPoint.Location = New System.Drawing.Point(239, 45)
        Me.HeaterSetPoint.Name = "HeaterSetPoint"
        Me.HeaterSetPoint.Size = New System.Drawing.Size(60, 22)
        Me.HeaterSetPoint.TabIndex = 5
        Me.HeaterSetPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(234, 28)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(96, 13)
        Me.Label105.TabIndex = 4
        Me.Label105.Text = "Heater Setpoint"
        '
        'wbO2HeaterStates
        '
        Me.wbO2HeaterStates.Enabled = False
        Me.wbO2HeaterStates.Location = New System.Drawing.Point(19, 92)
        Me.wbO2HeaterStates.Name = "wbO2HeaterStates"
        Me.wbO2HeaterStates.Size = New System.Drawing.Size(175, 22)
        Me.wbO2HeaterStates.TabIndex = 3
        Me.wbO2HeaterStates.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(21, 75)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(166, 13)
        Me.Label104.TabIndex = 2
        Me.Label104.Text = "Wideband O2 Heater States"
        '
        'wbO2HeaterStatus
        '
        Me.wbO2HeaterStatus.Enabled = False
        Me.wbO2HeaterStatus.Location = New System.Drawing.Point(19, 45)
        Me.wbO2HeaterStatus.Name = "wbO2HeaterStatus"
        Me.wbO2HeaterStatus.Size = New System.Drawing.Size(175, 22)
        Me.wbO2HeaterStatus.TabIndex = 1
        Me.wbO2HeaterStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(22, 26)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(166, 13)
        Me.Label103.TabIndex = 0
        Me.Label103.Text = "Wideband O2 Heater Status"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Lambda)
        Me.GroupBox8.Controls.Add(Me.Label102)
        Me.GroupBox8.Controls.Add(Me.IpCurrent)
        Me.GroupBox8.Controls.Add(Me.Label101)
        Me.GroupBox8.Controls.Add(Me.LambdaPWTrim)
        Me.GroupBox8.Controls.Add(Me.Label98)
        Me.GroupBox8.Controls.Add(Me.LambdaITerm)
        Me.GroupBox8.Controls.Add(Me.Label97)
        Me.GroupBox8.Controls.Add(Me.LambdaPTerm)
        Me.GroupBox8.Controls.Add(Me.Label96)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(21, 152)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(230, 169)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Lambda PI Control"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(82, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 16)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "%"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(186, 135)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 16)
        Me.Label40.TabIndex = 29
        Me.Label40.Text = "AFR"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(125, 115)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "Lambda"
        '
        'Lambda
        '
        Me.Lambda.Enabled = False
        Me.Lambda.Location = New System.Drawing.Point(123, 131)
        Me.Lambda.Name = "Lambda"
        Me.Lambda.Size = New System.Drawing.Size(60, 22)
        Me.Lambda.TabIndex = 27
        Me.Lambda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(81, 135)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(24, 16)
        Me.Label102.TabIndex = 20
        Me.Label102.Text = "uA"
        '
        'IpCurrent
        '
        Me.IpCurrent.Enabled = False
        Me.IpCurrent.Location = New System.Drawing.Point(19, 132)
        Me.IpCurrent.Name = "IpCurrent"
        Me.IpCurrent.Size = New System.Drawing.Size(60, 22)
        Me.IpCurrent.TabIndex = 19
        Me.IpCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(21, 115)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(64, 13)
        Me.Label101.TabIndex = 17
        Me.Label101.Text = "IP Current"
        '
        'LambdaPWTrim
        '
        Me.LambdaPWTrim.Enabled = False
        Me.LambdaPWTrim.Location = New System.Drawing.Point(19, 84)
        Me.LambdaPWTrim.Name = "LambdaPWTrim"
        Me.LambdaPWTrim.Size = New System.Drawing.Size(60, 22)
        Me.LambdaPWTrim.TabIndex = 8
        Me.LambdaPWTrim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(19, 67)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(97, 13)
        Me.Label98.TabIndex = 6
        Me.Label98.Text = "Short Term Trim"
        '
        'LambdaITerm
        '
        Me.LambdaITerm.Enabled = False
        Me.LambdaITerm.Location = New System.Drawing.Point(123, 37)
        Me.LambdaITerm.Name = "LambdaITerm"
        Me.LambdaITerm.Size = New System.Drawing.Size(60, 22)
        Me.LambdaITerm.TabIndex = 5
        Me.LambdaITerm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(126, 20)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(43, 13)
        Me.Label97.TabIndex = 3
        Me.Label97.Text = "I-Term"
        '
        'LambdaPTerm
        '
        Me.LambdaPTerm.Enabled = False
        Me.LambdaPTerm.Location = New System.Drawing.Point(19, 38)
        Me.LambdaPTerm.Name = "LambdaPTerm"
        Me.LambdaPTerm.Size = New System.Drawing.Size(60, 22)
        Me.LambdaPTerm.TabIndex = 2
        Me.LambdaPTerm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(22, 21)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(47, 13)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "P-Term"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.FrameFrequencySelector)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(525, 499)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Speed Control"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'FrameFrequencySelector
        '
        Me.FrameFrequencySelector.Controls.Add(Me.Label1)
        Me.FrameFrequencySelector.Controls.Add(Me.Label79)
        Me.FrameFrequencySelector.Controls.Add(Me.frequencySelected)
        Me.FrameFrequencySelector.Controls.Add(Me.Label78)
        Me.FrameFrequencySelector.Controls.Add(Me.Option50Hz)
        Me.FrameFrequencySelector.Controls.Add(Me.Option60Hz)
        Me.FrameFrequencySelector.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFrequencySelector.Location = New System.Drawing.Point(24, 237)
        Me.FrameFrequencySelector.Name = "FrameFrequencySelector"
        Me.FrameFrequencySelector.Size = New System.Drawing.Size(477, 160)
        Me.FrameFrequencySelector.TabIndex = 6
        Me.FrameFrequencySelector.TabStop = False
        Me.FrameFrequencySelector.Text = "Frequency Selector"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Info
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(35, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(413, 33)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Note: Some re-wiring of the generator may be required when changing the frequency." & _
    "  See your owner's manual for details."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(79, 86)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(120, 13)
        Me.Label79.TabIndex = 4
        Me.Label79.Text = "Frequency Selected"
        '
        'frequencySelected
        '
        Me.frequencySelected.Enabled = False
        Me.frequencySelected.Location = New System.Drawing.Point(216, 83)
        Me.frequencySelected.Name = "frequencySelected"
        Me.frequencySelected.Size = New System.Drawing.Size(60, 22)
        Me.frequencySelected.TabIndex = 3
        Me.frequencySelected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.Info
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(33, 18)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(413, 27)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "Genset must be in the Idle State to change the frequency."
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option50Hz
        '
        Me.Option50Hz.AutoSize = True
        Me.Option50Hz.Enabled = False
        Me.Option50Hz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option50Hz.Location = New System.Drawing.Point(277, 56)
        Me.Option50Hz.Name = "Option50Hz"
        Me.Option50Hz.Size = New System.Drawing.Size(117, 17)
        Me.Option50Hz.TabIndex = 1
        Me.Option50Hz.TabStop = True
        Me.Option50Hz.Text = "Select for 50 Hz"
        Me.Option50Hz.UseVisualStyleBackColor = True
        '
        'Option60Hz
        '
        Me.Option60Hz.AutoSize = True
        Me.Option60Hz.Enabled = False
        Me.Option60Hz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option60Hz.Location = New System.Drawing.Point(78, 56)
        Me.Option60Hz.Name = "Option60Hz"
        Me.Option60Hz.Size = New System.Drawing.Size(117, 17)
        Me.Option60Hz.TabIndex = 0
        Me.Option60Hz.TabStop = True
        Me.Option60Hz.Text = "Select for 60 Hz"
        Me.Option60Hz.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.mag_pickup)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.pidSetPoint)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.DeratedProportional)
        Me.GroupBox7.Controls.Add(Me.dterm)
        Me.GroupBox7.Controls.Add(Me.iterm)
        Me.GroupBox7.Controls.Add(Me.pterm)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(24, 13)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(477, 125)
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Speed PID Control"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(88, 41)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 16)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "RPM"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(28, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Speed"
        '
        'mag_pickup
        '
        Me.mag_pickup.Enabled = False
        Me.mag_pickup.Location = New System.Drawing.Point(26, 38)
        Me.mag_pickup.Name = "mag_pickup"
        Me.mag_pickup.Size = New System.Drawing.Size(60, 22)
        Me.mag_pickup.TabIndex = 50
        Me.mag_pickup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(280, 71)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(79, 13)
        Me.Label77.TabIndex = 49
        Me.Label77.Text = "PID Setpoint"
        '
        'pidSetPoint
        '
        Me.pidSetPoint.Enabled = False
        Me.pidSetPoint.Location = New System.Drawing.Point(281, 89)
        Me.pidSetPoint.Name = "pidSetPoint"
        Me.pidSetPoint.Size = New System.Drawing.Size(60, 22)
        Me.pidSetPoint.TabIndex = 39
        Me.pidSetPoint.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(172, 71)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(64, 13)
        Me.Label73.TabIndex = 35
        Me.Label73.Text = "Derated P"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(394, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(48, 13)
        Me.Label72.TabIndex = 34
        Me.Label72.Text = "D-Term"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(283, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(43, 13)
        Me.Label71.TabIndex = 33
        Me.Label71.Text = "I-Term"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(173, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(47, 13)
        Me.Label70.TabIndex = 32
        Me.Label70.Text = "P-Term"
        '
        'DeratedProportional
        '
        Me.DeratedProportional.Enabled = False
        Me.DeratedProportional.Location = New System.Drawing.Point(172, 89)
        Me.DeratedProportional.Name = "DeratedProportional"
        Me.DeratedProportional.Size = New System.Drawing.Size(60, 22)
        Me.DeratedProportional.TabIndex = 28
        Me.DeratedProportional.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dterm
        '
        Me.dterm.Enabled = False
        Me.dterm.Location = New System.Drawing.Point(393, 38)
        Me.dterm.Name = "dterm"
        Me.dterm.Size = New System.Drawing.Size(60, 22)
        Me.dterm.TabIndex = 27
        Me.dterm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'iterm
        '
        Me.iterm.Enabled = False
        Me.iterm.Location = New System.Drawing.Point(281, 38)
        Me.iterm.Name = "iterm"
        Me.iterm.Size = New System.Drawing.Size(60, 22)
        Me.iterm.TabIndex = 26
        Me.iterm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pterm
        '
        Me.pterm.Enabled = False
        Me.pterm.Location = New System.Drawing.Point(172, 38)
        Me.pterm.Name = "pterm"
        Me.pterm.Size = New System.Drawing.Size(60, 22)
        Me.pterm.TabIndex = 25
        Me.pterm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.accelCompPercent)
        Me.GroupBox4.Controls.Add(Me.accelAmount)
        Me.GroupBox4.Controls.Add(Me.Label120)
        Me.GroupBox4.Controls.Add(Me.Label119)
        Me.GroupBox4.Controls.Add(Me.transCompStateMachine)
        Me.GroupBox4.Controls.Add(Me.Label116)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(24, 147)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(477, 80)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Transient Control"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(442, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "%"
        '
        'accelCompPercent
        '
        Me.accelCompPercent.Enabled = False
        Me.accelCompPercent.Location = New System.Drawing.Point(364, 43)
        Me.accelCompPercent.Name = "accelCompPercent"
        Me.accelCompPercent.Size = New System.Drawing.Size(75, 22)
        Me.accelCompPercent.TabIndex = 13
        Me.accelCompPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'accelAmount
        '
        Me.accelAmount.Enabled = False
        Me.accelAmount.Location = New System.Drawing.Point(249, 43)
        Me.accelAmount.Name = "accelAmount"
        Me.accelAmount.Size = New System.Drawing.Size(75, 22)
        Me.accelAmount.TabIndex = 12
        Me.accelAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(363, 24)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(82, 13)
        Me.Label120.TabIndex = 11
        Me.Label120.Text = "Accel. Comp."
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(246, 24)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(78, 13)
        Me.Label119.TabIndex = 10
        Me.Label119.Text = "Acceleration"
        '
        'transCompStateMachine
        '
        Me.transCompStateMachine.Enabled = False
        Me.transCompStateMachine.Location = New System.Drawing.Point(24, 43)
        Me.transCompStateMachine.Name = "transCompStateMachine"
        Me.transCompStateMachine.Size = New System.Drawing.Size(190, 22)
        Me.transCompStateMachine.TabIndex = 3
        Me.transCompStateMachine.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(26, 24)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(181, 13)
        Me.Label116.TabIndex = 2
        Me.Label116.Text = "Transient Comp State Machine"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.txtNumRecordsInLog)
        Me.TabPage5.Controls.Add(Me.txtEngineWarningState)
        Me.TabPage5.Controls.Add(Me.txtEngineShutdowns)
        Me.TabPage5.Controls.Add(Me.btnSaveWarningShutdownLog)
        Me.TabPage5.Controls.Add(Me.btnClearWarningShutdownDisplay)
        Me.TabPage5.Controls.Add(Me.btnDisplayWarningShutdownLog)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.lstWarningShutdownRecords)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(525, 499)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Warnings/Shutdowns"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.Info
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Chocolate
        Me.Label50.Location = New System.Drawing.Point(21, 360)
        Me.Label50.Name = "Label50"
        Me.Label50.Padding = New System.Windows.Forms.Padding(1)
        Me.Label50.Size = New System.Drawing.Size(478, 25)
        Me.Label50.TabIndex = 14
        Me.Label50.Text = "To Save the log, first click on ""Display The Log"", then click on ""Save Log to a " & _
    "File"" "
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(24, 444)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(177, 13)
        Me.Label48.TabIndex = 12
        Me.Label48.Text = "Number of Records in the Log"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(275, 397)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(137, 13)
        Me.Label47.TabIndex = 11
        Me.Label47.Text = "Engine Warnings State"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(24, 397)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(140, 13)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "Engine Shutdown State"
        '
        'txtNumRecordsInLog
        '
        Me.txtNumRecordsInLog.Enabled = False
        Me.txtNumRecordsInLog.Location = New System.Drawing.Point(21, 461)
        Me.txtNumRecordsInLog.Name = "txtNumRecordsInLog"
        Me.txtNumRecordsInLog.Size = New System.Drawing.Size(224, 20)
        Me.txtNumRecordsInLog.TabIndex = 8
        Me.txtNumRecordsInLog.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtEngineWarningState
        '
        Me.txtEngineWarningState.Enabled = False
        Me.txtEngineWarningState.Location = New System.Drawing.Point(272, 414)
        Me.txtEngineWarningState.Name = "txtEngineWarningState"
        Me.txtEngineWarningState.Size = New System.Drawing.Size(224, 20)
        Me.txtEngineWarningState.TabIndex = 7
        Me.txtEngineWarningState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtEngineShutdowns
        '
        Me.txtEngineShutdowns.Enabled = False
        Me.txtEngineShutdowns.Location = New System.Drawing.Point(21, 414)
        Me.txtEngineShutdowns.Name = "txtEngineShutdowns"
        Me.txtEngineShutdowns.Size = New System.Drawing.Size(224, 20)
        Me.txtEngineShutdowns.TabIndex = 6
        Me.txtEngineShutdowns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSaveWarningShutdownLog
        '
        Me.btnSaveWarningShutdownLog.Enabled = False
        Me.btnSaveWarningShutdownLog.Location = New System.Drawing.Point(197, 324)
        Me.btnSaveWarningShutdownLog.Name = "btnSaveWarningShutdownLog"
        Me.btnSaveWarningShutdownLog.Size = New System.Drawing.Size(132, 23)
        Me.btnSaveWarningShutdownLog.TabIndex = 5
        Me.btnSaveWarningShutdownLog.Text = "Save Log to a File"
        Me.btnSaveWarningShutdownLog.UseVisualStyleBackColor = True
        '
        'btnClearWarningShutdownDisplay
        '
        Me.btnClearWarningShutdownDisplay.Enabled = False
        Me.btnClearWarningShutdownDisplay.Location = New System.Drawing.Point(367, 325)
        Me.btnClearWarningShutdownDisplay.Name = "btnClearWarningShutdownDisplay"
        Me.btnClearWarningShutdownDisplay.Size = New System.Drawing.Size(132, 23)
        Me.btnClearWarningShutdownDisplay.TabIndex = 4
        Me.btnClearWarningShutdownDisplay.Text = "Clear the Display"
        Me.btnClearWarningShutdownDisplay.UseVisualStyleBackColor = True
        '
        'btnDisplayWarningShutdownLog
        '
        Me.btnDisplayWarningShutdownLog.Enabled = False
        Me.btnDisplayWarningShutdownLog.Location = New System.Drawing.Point(21, 324)
        Me.btnDisplayWarningShutdownLog.Name = "btnDisplayWarningShutdownLog"
        Me.btnDisplayWarningShutdownLog.Size = New System.Drawing.Size(132, 23)
        Me.btnDisplayWarningShutdownLog.TabIndex = 2
        Me.btnDisplayWarningShutdownLog.Text = "Display the Log"
        Me.btnDisplayWarningShutdownLog.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label45.Location = New System.Drawing.Point(65, 9)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(372, 25)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Engine Warnings and Shutdowns Log"
        '
        'lstWarningShutdownRecords
        '
        Me.lstWarningShutdownRecords.Enabled = False
        Me.lstWarningShutdownRecords.FormattingEnabled = True
        Me.lstWarningShutdownRecords.Location = New System.Drawing.Point(21, 36)
        Me.lstWarningShutdownRecords.Name = "lstWarningShutdownRecords"
        Me.lstWarningShutdownRecords.Size = New System.Drawing.Size(478, 277)
        Me.lstWarningShutdownRecords.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Info
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(11, 124)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(208, 55)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "If no Com port number appears in the box, go to Communication and Click On Detect" & _
    " COM Port."
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SecondTimer
        '
        Me.SecondTimer.Enabled = True
        Me.SecondTimer.Interval = 1000
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'ExitCtlrxToolStripMenuItem
        '
        Me.ExitCtlrxToolStripMenuItem.Name = "ExitCtlrxToolStripMenuItem"
        Me.ExitCtlrxToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitCtlrxToolStripMenuItem.Text = "Exit     Ctlr+X"
        '
        'CommunicationToolStripMenuItem
        '
        Me.CommunicationToolStripMenuItem.Name = "CommunicationToolStripMenuItem"
        Me.CommunicationToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.CommunicationToolStripMenuItem.Text = "Communication"
        '
        'SelectCommPortToolStripMenuItem
        '
        Me.SelectCommPortToolStripMenuItem.Name = "SelectCommPortToolStripMenuItem"
        Me.SelectCommPortToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SelectCommPortToolStripMenuItem.Text = "Select Comm Port"
        '
        'Comm1
        '
        Me.Comm1.AccessibleName = "Comm1"
        Me.Comm1.Checked = True
        Me.Comm1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Comm1.Name = "Comm1"
        Me.Comm1.Size = New System.Drawing.Size(152, 22)
        Me.Comm1.Text = "Comm1"
        '
        'Comm3
        '
        Me.Comm3.AccessibleName = "Comm3"
        Me.Comm3.Name = "Comm3"
        Me.Comm3.Size = New System.Drawing.Size(152, 22)
        Me.Comm3.Text = "Comm3"
        '
        'Comm4
        '
        Me.Comm4.AccessibleName = "Comm4"
        Me.Comm4.Name = "Comm4"
        Me.Comm4.Size = New System.Drawing.Size(152, 22)
        Me.Comm4.Text = "Comm4"
        '
        'Comm5
        '
        Me.Comm5.AccessibleName = "Comm5"
        Me.Comm5.Name = "Comm5"
        Me.Comm5.Size = New System.Drawing.Size(152, 22)
        Me.Comm5.Text = "Comm5"
        '
        'Comm6
        '
        Me.Comm6.AccessibleName = "Comm6"
        Me.Comm6.Name = "Comm6"
        Me.Comm6.Size = New System.Drawing.Size(152, 22)
        Me.Comm6.Text = "Comm6"
        '
        'Comm7
        '
        Me.Comm7.AccessibleName = "Comm7"
        Me.Comm7.Name = "Comm7"
        Me.Comm7.Size = New System.Drawing.Size(152, 22)
        Me.Comm7.Text = "Comm7"
        '
        'Comm8
        '
        Me.Comm8.AccessibleName = "Comm8"
        Me.Comm8.Name = "Comm8"
        Me.Comm8.Size = New System.Drawing.Size(152, 22)
        Me.Comm8.Text = "Comm8"
        '
        'StartCommCtrlSToolStripMenuItem
        '
        Me.StartCommCtrlSToolStripMenuItem.Name = "StartCommCtrlSToolStripMenuItem"
        Me.StartCommCtrlSToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.StartCommCtrlSToolStripMenuItem.Text = "Start Comm      Ctrl+S"
        '
        'FinishCommCtrlFToolStripMenuItem
        '
        Me.FinishCommCtrlFToolStripMenuItem.Name = "FinishCommCtrlFToolStripMenuItem"
        Me.FinishCommCtrlFToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.FinishCommCtrlFToolStripMenuItem.Text = "Finish Comm      Ctrl+F"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(232, 6)
        '
        'DebugSoftwarePIDCtrlDToolStripMenuItem
        '
        Me.DebugSoftwarePIDCtrlDToolStripMenuItem.Name = "DebugSoftwarePIDCtrlDToolStripMenuItem"
        Me.DebugSoftwarePIDCtrlDToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.DebugSoftwarePIDCtrlDToolStripMenuItem.Text = "Debug Software(PID)     Ctrl+D"
        '
        'DebugSoftwareEFICtrlEToolStripMenuItem
        '
        Me.DebugSoftwareEFICtrlEToolStripMenuItem.Name = "DebugSoftwareEFICtrlEToolStripMenuItem"
        Me.DebugSoftwareEFICtrlEToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.DebugSoftwareEFICtrlEToolStripMenuItem.Text = "Debug Software(EFI)     Ctrl+E"
        '
        'DataLoggingToolStripMenuItem
        '
        Me.DataLoggingToolStripMenuItem.Name = "DataLoggingToolStripMenuItem"
        Me.DataLoggingToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.DataLoggingToolStripMenuItem.Text = "Data Logging"
        '
        'StartLoggingToolStripMenuItem
        '
        Me.StartLoggingToolStripMenuItem.Name = "StartLoggingToolStripMenuItem"
        Me.StartLoggingToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StartLoggingToolStripMenuItem.Text = "Start Logging"
        '
        'FinishLoggingToolStripMenuItem
        '
        Me.FinishLoggingToolStripMenuItem.Name = "FinishLoggingToolStripMenuItem"
        Me.FinishLoggingToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FinishLoggingToolStripMenuItem.Text = "Finish Logging"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ConfigurationCtrlCToolStripMenuItem
        '
        Me.ConfigurationCtrlCToolStripMenuItem.Name = "ConfigurationCtrlCToolStripMenuItem"
        Me.ConfigurationCtrlCToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ConfigurationCtrlCToolStripMenuItem.Text = "Configuration     Ctrl+C"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutCtrlAToolStripMenuItem
        '
        Me.AboutCtrlAToolStripMenuItem.Name = "AboutCtrlAToolStripMenuItem"
        Me.AboutCtrlAToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AboutCtrlAToolStripMenuItem.Text = "About     Ctrl+A"
        '
        'Comm2
        '
        Me.Comm2.AccessibleName = "Comm2"
        Me.Comm2.Name = "Comm2"
        Me.Comm2.Size = New System.Drawing.Size(152, 22)
        Me.Comm2.Text = "Comm2"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem3, Me.CommunciationToolStripMenuItem, Me.DataLoggingToolStripMenuItem2, Me.HelpToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(815, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem3
        '
        Me.FileToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitCtrlXToolStripMenuItem1})
        Me.FileToolStripMenuItem3.Name = "FileToolStripMenuItem3"
        Me.FileToolStripMenuItem3.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem3.Text = "File"
        '
        'ExitCtrlXToolStripMenuItem1
        '
        Me.ExitCtrlXToolStripMenuItem1.Name = "ExitCtrlXToolStripMenuItem1"
        Me.ExitCtrlXToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitCtrlXToolStripMenuItem1.Size = New System.Drawing.Size(130, 22)
        Me.ExitCtrlXToolStripMenuItem1.Text = "Exit"
        '
        'CommunciationToolStripMenuItem
        '
        Me.CommunciationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DetectCommPortToolStripMenuItem2, Me.ToolStripSeparator2, Me.StartCommCtrlSToolStripMenuItem2, Me.FinishCommCtrlFToolStripMenuItem2})
        Me.CommunciationToolStripMenuItem.Name = "CommunciationToolStripMenuItem"
        Me.CommunciationToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.CommunciationToolStripMenuItem.Text = "Communciation"
        '
        'DetectCommPortToolStripMenuItem2
        '
        Me.DetectCommPortToolStripMenuItem2.Name = "DetectCommPortToolStripMenuItem2"
        Me.DetectCommPortToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.DetectCommPortToolStripMenuItem2.Text = "Detect Comm Port"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        'StartCommCtrlSToolStripMenuItem2
        '
        Me.StartCommCtrlSToolStripMenuItem2.Name = "StartCommCtrlSToolStripMenuItem2"
        Me.StartCommCtrlSToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.StartCommCtrlSToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.StartCommCtrlSToolStripMenuItem2.Text = "Start Comm"
        '
        'FinishCommCtrlFToolStripMenuItem2
        '
        Me.FinishCommCtrlFToolStripMenuItem2.Name = "FinishCommCtrlFToolStripMenuItem2"
        Me.FinishCommCtrlFToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FinishCommCtrlFToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.FinishCommCtrlFToolStripMenuItem2.Text = "Finish Comm"
        '
        'DataLoggingToolStripMenuItem2
        '
        Me.DataLoggingToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartLoggingToolStripMenuItem2, Me.FinishLoggingToolStripMenuItem2})
        Me.DataLoggingToolStripMenuItem2.Name = "DataLoggingToolStripMenuItem2"
        Me.DataLoggingToolStripMenuItem2.Size = New System.Drawing.Size(82, 20)
        Me.DataLoggingToolStripMenuItem2.Text = "Data Logging"
        '
        'StartLoggingToolStripMenuItem2
        '
        Me.StartLoggingToolStripMenuItem2.Name = "StartLoggingToolStripMenuItem2"
        Me.StartLoggingToolStripMenuItem2.Size = New System.Drawing.Size(141, 22)
        Me.StartLoggingToolStripMenuItem2.Text = "Start Logging"
        '
        'FinishLoggingToolStripMenuItem2
        '
        Me.FinishLoggingToolStripMenuItem2.Name = "FinishLoggingToolStripMenuItem2"
        Me.FinishLoggingToolStripMenuItem2.Size = New System.Drawing.Size(141, 22)
        Me.FinishLoggingToolStripMenuItem2.Text = "Finish Logging"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutCtrlAToolStripMenuItem2, Me.HelpToolStripMenuItem3})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'AboutCtrlAToolStripMenuItem2
        '
        Me.AboutCtrlAToolStripMenuItem2.Name = "AboutCtrlAToolStripMenuItem2"
        Me.AboutCtrlAToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutCtrlAToolStripMenuItem2.Size = New System.Drawing.Size(155, 22)
        Me.AboutCtrlAToolStripMenuItem2.Text = "About "
        '
        'HelpToolStripMenuItem3
        '
        Me.HelpToolStripMenuItem3.Name = "HelpToolStripMenuItem3"
        Me.HelpToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.HelpToolStripMenuItem3.Text = "Help       "
        '
        'FileToolStripMenuItem2
        '
        Me.FileToolStripMenuItem2.Name = "FileToolStripMenuItem2"
        Me.FileToolStripMenuItem2.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem2.Text = "File"
        '
        'ExitCtrlXToolStripMenuItem
        '
        Me.ExitCtrlXToolStripMenuItem.Name = "ExitCtrlXToolStripMenuItem"
        Me.ExitCtrlXToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitCtrlXToolStripMenuItem.Text = "Exit     Ctrl+X"
        '
        'CommunicationToolStripMenuItem1
        '
        Me.CommunicationToolStripMenuItem1.Name = "CommunicationToolStripMenuItem1"
        Me.CommunicationToolStripMenuItem1.Size = New System.Drawing.Size(91, 20)
        Me.CommunicationToolStripMenuItem1.Text = "Communication"
        '
        'SelectCommPortToolStripMenuItem1
        '
        Me.SelectCommPortToolStripMenuItem1.Name = "SelectCommPortToolStripMenuItem1"
        Me.SelectCommPortToolStripMenuItem1.Size = New System.Drawing.Size(190, 22)
        Me.SelectCommPortToolStripMenuItem1.Text = "Select Comm Port"
        '
        'Comm1ToolStripMenuItem
        '
        Me.Comm1ToolStripMenuItem.Checked = True
        Me.Comm1ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Comm1ToolStripMenuItem.Name = "Comm1ToolStripMenuItem"
        Me.Comm1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm1ToolStripMenuItem.Text = "Comm1"
        '
        'Comm2ToolStripMenuItem
        '
        Me.Comm2ToolStripMenuItem.Name = "Comm2ToolStripMenuItem"
        Me.Comm2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm2ToolStripMenuItem.Text = "Comm2"
        '
        'Comm3ToolStripMenuItem
        '
        Me.Comm3ToolStripMenuItem.Name = "Comm3ToolStripMenuItem"
        Me.Comm3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm3ToolStripMenuItem.Text = "Comm3"
        '
        'Comm4ToolStripMenuItem
        '
        Me.Comm4ToolStripMenuItem.Name = "Comm4ToolStripMenuItem"
        Me.Comm4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm4ToolStripMenuItem.Text = "Comm4"
        '
        'Comm5ToolStripMenuItem
        '
        Me.Comm5ToolStripMenuItem.Name = "Comm5ToolStripMenuItem"
        Me.Comm5ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm5ToolStripMenuItem.Text = "Comm5"
        '
        'Comm6ToolStripMenuItem
        '
        Me.Comm6ToolStripMenuItem.Name = "Comm6ToolStripMenuItem"
        Me.Comm6ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm6ToolStripMenuItem.Text = "Comm6"
        '
        'Comm7ToolStripMenuItem
        '
        Me.Comm7ToolStripMenuItem.Name = "Comm7ToolStripMenuItem"
        Me.Comm7ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm7ToolStripMenuItem.Text = "Comm7"
        '
        'Comm8ToolStripMenuItem
        '
        Me.Comm8ToolStripMenuItem.Name = "Comm8ToolStripMenuItem"
        Me.Comm8ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.Comm8ToolStripMenuItem.Text = "Comm8"
        '
        'StartCommCtrlSToolStripMenuItem1
        '
        Me.StartCommCtrlSToolStripMenuItem1.Name = "StartCommCtrlSToolStripMenuItem1"
        Me.StartCommCtrlSToolStripMenuItem1.Size = New System.Drawing.Size(190, 22)
        Me.StartCommCtrlSToolStripMenuItem1.Text = "Start Comm     Ctrl+S"
        '
        'FinishCommCtrlFToolStripMenuItem1
        '
        Me.FinishCommCtrlFToolStripMenuItem1.Name = "FinishCommCtrlFToolStripMenuItem1"
        Me.FinishCommCtrlFToolStripMenuItem1.Size = New System.Drawing.Size(190, 22)
        Me.FinishCommCtrlFToolStripMenuItem1.Text = "Finish Comm     Ctrl+F"
        '
        'DataLoggingToolStripMenuItem1
        '
        Me.DataLoggingToolStripMenuItem1.Name = "DataLoggingToolStripMenuItem1"
        Me.DataLoggingToolStripMenuItem1.Size = New System.Drawing.Size(82, 20)
        Me.DataLoggingToolStripMenuItem1.Text = "Data Logging"
        '
        'StartLoggingToolStripMenuItem1
        '
        Me.StartLoggingToolStripMenuItem1.Name = "StartLoggingToolStripMenuItem1"
        Me.StartLoggingToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.StartLoggingToolStripMenuItem1.Text = "Start Logging"
        '
        'FinishLoggingToolStripMenuItem1
        '
        Me.FinishLoggingToolStripMenuItem1.Name = "FinishLoggingToolStripMenuItem1"
        Me.FinishLoggingToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.FinishLoggingToolStripMenuItem1.Text = "Finish Logging"
        '
        'ToolsToolStripMenuItem1
        '
        Me.ToolsToolStripMenuItem1.Name = "ToolsToolStripMenuItem1"
        Me.ToolsToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem1.Text = "Tools"
        '
        'ConfigurationCtrlCToolStripMenuItem1
        '
        Me.ConfigurationCtrlCToolStripMenuItem1.Name = "ConfigurationCtrlCToolStripMenuItem1"
        Me.ConfigurationCtrlCToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.ConfigurationCtrlCToolStripMenuItem1.Text = "Configuration     Ctrl+C"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutCtrlAToolStripMenuItem1
        '
        Me.AboutCtrlAToolStripMenuItem1.Name = "AboutCtrlAToolStripMenuItem1"
        Me.AboutCtrlAToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.AboutCtrlAToolStripMenuItem1.Text = "About     Ctrl+A"
        '
        'melmerenLogo
        '
        Me.melmerenLogo.Image = CType(resources.GetObject("melmerenLogo.Image"), System.Drawing.Image)
        Me.melmerenLogo.Location = New System.Drawing.Point(560, 58)
        Me.melmerenLogo.Name = "melmerenLogo"
        Me.melmerenLogo.Size = New System.Drawing.Size(240, 46)
        Me.melmerenLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.melmerenLogo.TabIndex = 13
        Me.melmerenLogo.TabStop = False
        '
        'StatusBar
        '
        Me.StatusBar.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusBar.Location = New System.Drawing.Point(0, 579)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(815, 22)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.TabIndex = 22
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.datalogIndicator)
        Me.GroupBox5.Controls.Add(Me.comIndicator)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(567, 128)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(228, 317)
        Me.GroupBox5.TabIndex = 25
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "COM Port Communications"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(62, 58)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(91, 52)
        Me.ListBox1.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(47, 24)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 17)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Active COM Ports"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(37, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 16)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Data Logging Status"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(33, 193)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 16)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Communications Status"
        '
        'datalogIndicator
        '
        Me.datalogIndicator.BackColor = System.Drawing.SystemColors.Window
        Me.datalogIndicator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.datalogIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datalogIndicator.Location = New System.Drawing.Point(37, 274)
        Me.datalogIndicator.Name = "datalogIndicator"
        Me.datalogIndicator.Size = New System.Drawing.Size(150, 20)
        Me.datalogIndicator.TabIndex = 22
        Me.datalogIndicator.Text = "DATA LOGGING"
        Me.datalogIndicator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comIndicator
        '
        Me.comIndicator.BackColor = System.Drawing.SystemColors.Window
        Me.comIndicator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.comIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comIndicator.Location = New System.Drawing.Point(37, 214)
        Me.comIndicator.Name = "comIndicator"
        Me.comIndicator.Size = New System.Drawing.Size(150, 20)
        Me.comIndicator.TabIndex = 9
        Me.comIndicator.Text = "COMMUNICATION"
        Me.comIndicator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrameEngineSelection
        '
        Me.FrameEngineSelection.Controls.Add(Me.Option_15MEG)
        Me.FrameEngineSelection.Controls.Add(Me.Option_35MCGA)
        Me.FrameEngineSelection.Controls.Add(Me.Option_95MCGA)
        Me.FrameEngineSelection.Controls.Add(Me.Option_50MCGA)
        Me.FrameEngineSelection.Controls.Add(Me.Option_75MCGA)
        Me.FrameEngineSelection.Controls.Add(Me.Option_200MEG)
        Me.FrameEngineSelection.Controls.Add(Me.Option_230MEG)
        Me.FrameEngineSelection.Controls.Add(Me.Option_35SBCG)
        Me.FrameEngineSelection.Controls.Add(Me.Option_50MCG)
        Me.FrameEngineSelection.Controls.Add(Me.Option_65MCG)
        Me.FrameEngineSelection.Location = New System.Drawing.Point(569, 343)
        Me.FrameEngineSelection.Name = "FrameEngineSelection"
        Me.FrameEngineSelection.Size = New System.Drawing.Size(225, 213)
        Me.FrameEngineSelection.TabIndex = 27
        Me.FrameEngineSelection.TabStop = False
        Me.FrameEngineSelection.Text = "Engine Selection"
        Me.FrameEngineSelection.Visible = False
        '
        'Option_15MEG
        '
        Me.Option_15MEG.AutoSize = True
        Me.Option_15MEG.Location = New System.Drawing.Point(17, 186)
        Me.Option_15MEG.Margin = New System.Windows.Forms.Padding(2)
        Me.Option_15MEG.Name = "Option_15MEG"
        Me.Option_15MEG.Size = New System.Drawing.Size(175, 17)
        Me.Option_15MEG.TabIndex = 9
        Me.Option_15MEG.TabStop = True
        Me.Option_15MEG.Text = "15.0 MEG-614 && 12.0 MEG 514"
        Me.Option_15MEG.UseVisualStyleBackColor = True
        '
        'Option_35MCGA
        '
        Me.Option_35MCGA.AutoSize = True
        Me.Option_35MCGA.Location = New System.Drawing.Point(17, 165)
        Me.Option_35MCGA.Name = "Option_35MCGA"
        Me.Option_35MCGA.Size = New System.Drawing.Size(125, 17)
        Me.Option_35MCGA.TabIndex = 8
        Me.Option_35MCGA.TabStop = True
        Me.Option_35MCGA.Text = "3.5 MCGA-614 && 514"
        Me.Option_35MCGA.UseVisualStyleBackColor = True
        '
        'Option_95MCGA
        '
        Me.Option_95MCGA.AutoSize = True
        Me.Option_95MCGA.Location = New System.Drawing.Point(17, 145)
        Me.Option_95MCGA.Name = "Option_95MCGA"
        Me.Option_95MCGA.Size = New System.Drawing.Size(177, 17)
        Me.Option_95MCGA.TabIndex = 7
        Me.Option_95MCGA.TabStop = True
        Me.Option_95MCGA.Text = "9.5 MCGA-614 && 7.6 MCGA-514"
        Me.Option_95MCGA.UseVisualStyleBackColor = True
        '
        'Option_50MCGA
        '
        Me.Option_50MCGA.AutoSize = True
        Me.Option_50MCGA.Location = New System.Drawing.Point(17, 127)
        Me.Option_50MCGA.Name = "Option_50MCGA"
        Me.Option_50MCGA.Size = New System.Drawing.Size(177, 17)
        Me.Option_50MCGA.TabIndex = 6
        Me.Option_50MCGA.TabStop = True
        Me.Option_50MCGA.Text = "5.0 MCGA-614 && 4.2 MCGA-514"
        Me.Option_50MCGA.UseVisualStyleBackColor = True
        '
        'Option_75MCGA
        '
        Me.Option_75MCGA.AutoSize = True
        Me.Option_75MCGA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option_75MCGA.Location = New System.Drawing.Point(17, 109)
        Me.Option_75MCGA.Name = "Option_75MCGA"
        Me.Option_75MCGA.Size = New System.Drawing.Size(177, 17)
        Me.Option_75MCGA.TabIndex = 5
        Me.Option_75MCGA.TabStop = True
        Me.Option_75MCGA.Text = "7.5 MCGA-614 && 6.2 MCGA-514"
        Me.Option_75MCGA.UseVisualStyleBackColor = True
        '
        'Option_200MEG
        '
        Me.Option_200MEG.AutoSize = True
        Me.Option_200MEG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option_200MEG.Location = New System.Drawing.Point(17, 90)
        Me.Option_200MEG.Name = "Option_200MEG"
        Me.Option_200MEG.Size = New System.Drawing.Size(175, 17)
        Me.Option_200MEG.TabIndex = 4
        Me.Option_200MEG.TabStop = True
        Me.Option_200MEG.Text = "20.0 MEG-614 && 16.0 MEG-514"
        Me.Option_200MEG.UseVisualStyleBackColor = True
        '
        'Option_230MEG
        '
        Me.Option_230MEG.AutoSize = True
        Me.Option_230MEG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option_230MEG.Location = New System.Drawing.Point(17, 72)
        Me.Option_230MEG.Name = "Option_230MEG"
        Me.Option_230MEG.Size = New System.Drawing.Size(175, 17)
        Me.Option_230MEG.TabIndex = 3
        Me.Option_230MEG.TabStop = True
        Me.Option_230MEG.Text = "23.0 MEG-614 && 18.0 MEG-514"
        Me.Option_230MEG.UseVisualStyleBackColor = True
        '
        'Option_35SBCG
        '
        Me.Option_35SBCG.AutoSize = True
        Me.Option_35SBCG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option_35SBCG.Location = New System.Drawing.Point(17, 54)
        Me.Option_35SBCG.Name = "Option_35SBCG"
        Me.Option_35SBCG.Size = New System.Drawing.Size(93, 17)
        Me.Option_35SBCG.TabIndex = 2
        Me.Option_35SBCG.TabStop = True
        Me.Option_35SBCG.Text = "3.5 SBCG-614"
        Me.Option_35SBCG.UseVisualStyleBackColor = True
        '
        'Option_50MCG
        '
        Me.Option_50MCG.AutoSize = True
        Me.Option_50MCG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option_50MCG.Location = New System.Drawing.Point(17, 36)
        Me.Option_50MCG.Name = "Option_50MCG"
        Me.Option_50MCG.Size = New System.Drawing.Size(163, 17)
        Me.Option_50MCG.TabIndex = 1
        Me.Option_50MCG.TabStop = True
        Me.Option_50MCG.Text = "5.0 MCG-614 && 4.2 MCG-514"
        Me.Option_50MCG.UseVisualStyleBackColor = True
        '
        'Option_65MCG
        '
        Me.Option_65MCG.AutoSize = True
        Me.Option_65MCG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option_65MCG.Location = New System.Drawing.Point(17, 18)
        Me.Option_65MCG.Name = "Option_65MCG"
        Me.Option_65MCG.Size = New System.Drawing.Size(163, 17)
        Me.Option_65MCG.TabIndex = 0
        Me.Option_65MCG.TabStop = True
        Me.Option_65MCG.Text = "6.5 MCG-614 && 5.2 MCG-514"
        Me.Option_65MCG.UseVisualStyleBackColor = True
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 38400
        Me.SerialPort1.ReceivedBytesThreshold = 6
        '
        'Melmeren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 601)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.melmerenLogo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.FrameEngineSelection)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Melmeren"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "EC11 Diagnostics ver. 55270_B_1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.FrameFrequencySelector.ResumeLayout(False)
        Me.FrameFrequencySelector.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.melmerenLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.FrameEngineSelection.ResumeLayout(False)
        Me.FrameEngineSelection.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
