Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblReceiverModel = New System.Windows.Forms.Label()
        Me.boxSerialPort = New System.Windows.Forms.ComboBox()
        Me.btnSerialConnect = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblReceiverComPort = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabConnectionLog = New System.Windows.Forms.TabPage()
        Me.rtbEvents = New System.Windows.Forms.RichTextBox()
        Me.tabStatus = New System.Windows.Forms.TabPage()
        Me.btnRMCoff = New System.Windows.Forms.Button()
        Me.btnGGAoff = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnRMCon = New System.Windows.Forms.Button()
        Me.btnGGAon = New System.Windows.Forms.Button()
        Me.lblNoGGA = New System.Windows.Forms.Label()
        Me.lblNoRMC = New System.Windows.Forms.Label()
        Me.lblStatCorrStationID = New System.Windows.Forms.Label()
        Me.lblStatCorrAge = New System.Windows.Forms.Label()
        Me.lblStatHDOP = New System.Windows.Forms.Label()
        Me.lblStatSatCount = New System.Windows.Forms.Label()
        Me.lblStatGPSType = New System.Windows.Forms.Label()
        Me.lblStatHCorrStationID = New System.Windows.Forms.Label()
        Me.lblStatHCorrAge = New System.Windows.Forms.Label()
        Me.lblStatHHDOP = New System.Windows.Forms.Label()
        Me.lblStatHSatCount = New System.Windows.Forms.Label()
        Me.lblStatHGPSType = New System.Windows.Forms.Label()
        Me.lblStatAltitude = New System.Windows.Forms.Label()
        Me.lblStatSpeed = New System.Windows.Forms.Label()
        Me.lblStatHeading = New System.Windows.Forms.Label()
        Me.lblStatLongitude = New System.Windows.Forms.Label()
        Me.lblStatLatitude = New System.Windows.Forms.Label()
        Me.lblStatHAltitude = New System.Windows.Forms.Label()
        Me.lblStatHSpeed = New System.Windows.Forms.Label()
        Me.lblStatHHeading = New System.Windows.Forms.Label()
        Me.lblStatHLongitude = New System.Windows.Forms.Label()
        Me.lblStatHLatitude = New System.Windows.Forms.Label()
        Me.tabConfig = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tabDiags = New System.Windows.Forms.TabPage()
        Me.btnDiagLogStop = New System.Windows.Forms.Button()
        Me.lblDiagText2 = New System.Windows.Forms.Label()
        Me.lblDiagText1 = New System.Windows.Forms.Label()
        Me.btnDiagLogStart = New System.Windows.Forms.Button()
        Me.tabWarning = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabWizard = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.boxSerialPortSpeed = New System.Windows.Forms.ComboBox()
        Me.cbSendHardwareBreak = New System.Windows.Forms.CheckBox()
        Me.rtbDataStream = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pbReceiver = New System.Windows.Forms.PictureBox()
        Me.pbComputer = New System.Windows.Forms.PictureBox()
        Me.btnPauseDataStream = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerDiag = New System.Windows.Forms.Timer(Me.components)
        Me.tbHost = New System.Windows.Forms.TextBox()
        Me.btnNetworkScan = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.tabConnectionLog.SuspendLayout()
        Me.tabStatus.SuspendLayout()
        Me.tabConfig.SuspendLayout()
        Me.tabDiags.SuspendLayout()
        Me.tabWarning.SuspendLayout()
        Me.tabWizard.SuspendLayout()
        CType(Me.pbReceiver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbComputer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "This Computer"
        '
        'lblReceiverModel
        '
        Me.lblReceiverModel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReceiverModel.AutoSize = True
        Me.lblReceiverModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiverModel.Location = New System.Drawing.Point(554, 103)
        Me.lblReceiverModel.Name = "lblReceiverModel"
        Me.lblReceiverModel.Size = New System.Drawing.Size(85, 24)
        Me.lblReceiverModel.TabIndex = 3
        Me.lblReceiverModel.Text = "Receiver"
        Me.lblReceiverModel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'boxSerialPort
        '
        Me.boxSerialPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSerialPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxSerialPort.FormattingEnabled = True
        Me.boxSerialPort.Location = New System.Drawing.Point(151, 12)
        Me.boxSerialPort.Name = "boxSerialPort"
        Me.boxSerialPort.Size = New System.Drawing.Size(236, 28)
        Me.boxSerialPort.TabIndex = 63
        '
        'btnSerialConnect
        '
        Me.btnSerialConnect.BackColor = System.Drawing.Color.White
        Me.btnSerialConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSerialConnect.Location = New System.Drawing.Point(151, 80)
        Me.btnSerialConnect.Name = "btnSerialConnect"
        Me.btnSerialConnect.Size = New System.Drawing.Size(136, 28)
        Me.btnSerialConnect.TabIndex = 64
        Me.btnSerialConnect.Text = "Connect"
        Me.btnSerialConnect.UseVisualStyleBackColor = False
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(293, 84)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(162, 20)
        Me.lblStatus.TabIndex = 66
        Me.lblStatus.Text = "Status: Disconnected"
        '
        'lblReceiverComPort
        '
        Me.lblReceiverComPort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReceiverComPort.AutoSize = True
        Me.lblReceiverComPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceiverComPort.Location = New System.Drawing.Point(554, 16)
        Me.lblReceiverComPort.Name = "lblReceiverComPort"
        Me.lblReceiverComPort.Size = New System.Drawing.Size(64, 24)
        Me.lblReceiverComPort.TabIndex = 67
        Me.lblReceiverComPort.Text = "COM?"
        Me.lblReceiverComPort.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(388, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 3)
        Me.Label2.TabIndex = 68
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabConnectionLog)
        Me.TabControl1.Controls.Add(Me.tabStatus)
        Me.TabControl1.Controls.Add(Me.tabConfig)
        Me.TabControl1.Controls.Add(Me.tabDiags)
        Me.TabControl1.Controls.Add(Me.tabWarning)
        Me.TabControl1.Controls.Add(Me.tabWizard)
        Me.TabControl1.Location = New System.Drawing.Point(3, 140)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(780, 272)
        Me.TabControl1.TabIndex = 70
        '
        'tabConnectionLog
        '
        Me.tabConnectionLog.Controls.Add(Me.rtbEvents)
        Me.tabConnectionLog.Location = New System.Drawing.Point(4, 22)
        Me.tabConnectionLog.Name = "tabConnectionLog"
        Me.tabConnectionLog.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConnectionLog.Size = New System.Drawing.Size(772, 246)
        Me.tabConnectionLog.TabIndex = 1
        Me.tabConnectionLog.Text = "Event Log"
        Me.tabConnectionLog.UseVisualStyleBackColor = True
        '
        'rtbEvents
        '
        Me.rtbEvents.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbEvents.BackColor = System.Drawing.Color.White
        Me.rtbEvents.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbEvents.Cursor = System.Windows.Forms.Cursors.Default
        Me.rtbEvents.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbEvents.ForeColor = System.Drawing.Color.Black
        Me.rtbEvents.Location = New System.Drawing.Point(0, 3)
        Me.rtbEvents.Name = "rtbEvents"
        Me.rtbEvents.ReadOnly = True
        Me.rtbEvents.Size = New System.Drawing.Size(772, 243)
        Me.rtbEvents.TabIndex = 67
        Me.rtbEvents.Text = ""
        '
        'tabStatus
        '
        Me.tabStatus.Controls.Add(Me.btnRMCoff)
        Me.tabStatus.Controls.Add(Me.btnGGAoff)
        Me.tabStatus.Controls.Add(Me.Label11)
        Me.tabStatus.Controls.Add(Me.Label9)
        Me.tabStatus.Controls.Add(Me.btnRMCon)
        Me.tabStatus.Controls.Add(Me.btnGGAon)
        Me.tabStatus.Controls.Add(Me.lblNoGGA)
        Me.tabStatus.Controls.Add(Me.lblNoRMC)
        Me.tabStatus.Controls.Add(Me.lblStatCorrStationID)
        Me.tabStatus.Controls.Add(Me.lblStatCorrAge)
        Me.tabStatus.Controls.Add(Me.lblStatHDOP)
        Me.tabStatus.Controls.Add(Me.lblStatSatCount)
        Me.tabStatus.Controls.Add(Me.lblStatGPSType)
        Me.tabStatus.Controls.Add(Me.lblStatHCorrStationID)
        Me.tabStatus.Controls.Add(Me.lblStatHCorrAge)
        Me.tabStatus.Controls.Add(Me.lblStatHHDOP)
        Me.tabStatus.Controls.Add(Me.lblStatHSatCount)
        Me.tabStatus.Controls.Add(Me.lblStatHGPSType)
        Me.tabStatus.Controls.Add(Me.lblStatAltitude)
        Me.tabStatus.Controls.Add(Me.lblStatSpeed)
        Me.tabStatus.Controls.Add(Me.lblStatHeading)
        Me.tabStatus.Controls.Add(Me.lblStatLongitude)
        Me.tabStatus.Controls.Add(Me.lblStatLatitude)
        Me.tabStatus.Controls.Add(Me.lblStatHAltitude)
        Me.tabStatus.Controls.Add(Me.lblStatHSpeed)
        Me.tabStatus.Controls.Add(Me.lblStatHHeading)
        Me.tabStatus.Controls.Add(Me.lblStatHLongitude)
        Me.tabStatus.Controls.Add(Me.lblStatHLatitude)
        Me.tabStatus.Location = New System.Drawing.Point(4, 22)
        Me.tabStatus.Name = "tabStatus"
        Me.tabStatus.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStatus.Size = New System.Drawing.Size(772, 246)
        Me.tabStatus.TabIndex = 3
        Me.tabStatus.Text = "Position Status"
        Me.tabStatus.UseVisualStyleBackColor = True
        '
        'btnRMCoff
        '
        Me.btnRMCoff.BackColor = System.Drawing.Color.White
        Me.btnRMCoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRMCoff.Location = New System.Drawing.Point(217, 210)
        Me.btnRMCoff.Name = "btnRMCoff"
        Me.btnRMCoff.Size = New System.Drawing.Size(70, 28)
        Me.btnRMCoff.TabIndex = 71
        Me.btnRMCoff.Text = "Off"
        Me.btnRMCoff.UseVisualStyleBackColor = False
        '
        'btnGGAoff
        '
        Me.btnGGAoff.BackColor = System.Drawing.Color.White
        Me.btnGGAoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGGAoff.Location = New System.Drawing.Point(217, 177)
        Me.btnGGAoff.Name = "btnGGAoff"
        Me.btnGGAoff.Size = New System.Drawing.Size(70, 28)
        Me.btnGGAoff.TabIndex = 70
        Me.btnGGAoff.Text = "Off"
        Me.btnGGAoff.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(24, 217)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 17)
        Me.Label11.TabIndex = 69
        Me.Label11.Text = "RMC Messages:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 17)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "GGA Messages:"
        '
        'btnRMCon
        '
        Me.btnRMCon.BackColor = System.Drawing.Color.White
        Me.btnRMCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRMCon.Location = New System.Drawing.Point(141, 210)
        Me.btnRMCon.Name = "btnRMCon"
        Me.btnRMCon.Size = New System.Drawing.Size(70, 28)
        Me.btnRMCon.TabIndex = 67
        Me.btnRMCon.Text = "On"
        Me.btnRMCon.UseVisualStyleBackColor = False
        '
        'btnGGAon
        '
        Me.btnGGAon.BackColor = System.Drawing.Color.White
        Me.btnGGAon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGGAon.Location = New System.Drawing.Point(141, 177)
        Me.btnGGAon.Name = "btnGGAon"
        Me.btnGGAon.Size = New System.Drawing.Size(70, 28)
        Me.btnGGAon.TabIndex = 66
        Me.btnGGAon.Text = "On"
        Me.btnGGAon.UseVisualStyleBackColor = False
        '
        'lblNoGGA
        '
        Me.lblNoGGA.AutoSize = True
        Me.lblNoGGA.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoGGA.Location = New System.Drawing.Point(293, 184)
        Me.lblNoGGA.Name = "lblNoGGA"
        Me.lblNoGGA.Size = New System.Drawing.Size(354, 17)
        Me.lblNoGGA.TabIndex = 60
        Me.lblNoGGA.Text = "Note: Valid GPGGA messages are not being received. "
        '
        'lblNoRMC
        '
        Me.lblNoRMC.AutoSize = True
        Me.lblNoRMC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoRMC.Location = New System.Drawing.Point(293, 217)
        Me.lblNoRMC.Name = "lblNoRMC"
        Me.lblNoRMC.Size = New System.Drawing.Size(349, 17)
        Me.lblNoRMC.TabIndex = 59
        Me.lblNoRMC.Text = "Note: Valid GPRMC messages are not being received."
        '
        'lblStatCorrStationID
        '
        Me.lblStatCorrStationID.AutoSize = True
        Me.lblStatCorrStationID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCorrStationID.Location = New System.Drawing.Point(177, 140)
        Me.lblStatCorrStationID.Name = "lblStatCorrStationID"
        Me.lblStatCorrStationID.Size = New System.Drawing.Size(13, 17)
        Me.lblStatCorrStationID.TabIndex = 54
        Me.lblStatCorrStationID.Text = "-"
        '
        'lblStatCorrAge
        '
        Me.lblStatCorrAge.AutoSize = True
        Me.lblStatCorrAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatCorrAge.Location = New System.Drawing.Point(177, 115)
        Me.lblStatCorrAge.Name = "lblStatCorrAge"
        Me.lblStatCorrAge.Size = New System.Drawing.Size(13, 17)
        Me.lblStatCorrAge.TabIndex = 53
        Me.lblStatCorrAge.Text = "-"
        '
        'lblStatHDOP
        '
        Me.lblStatHDOP.AutoSize = True
        Me.lblStatHDOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHDOP.Location = New System.Drawing.Point(497, 90)
        Me.lblStatHDOP.Name = "lblStatHDOP"
        Me.lblStatHDOP.Size = New System.Drawing.Size(13, 17)
        Me.lblStatHDOP.TabIndex = 52
        Me.lblStatHDOP.Text = "-"
        '
        'lblStatSatCount
        '
        Me.lblStatSatCount.AutoSize = True
        Me.lblStatSatCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatSatCount.Location = New System.Drawing.Point(177, 90)
        Me.lblStatSatCount.Name = "lblStatSatCount"
        Me.lblStatSatCount.Size = New System.Drawing.Size(13, 17)
        Me.lblStatSatCount.TabIndex = 51
        Me.lblStatSatCount.Text = "-"
        '
        'lblStatGPSType
        '
        Me.lblStatGPSType.AutoSize = True
        Me.lblStatGPSType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatGPSType.Location = New System.Drawing.Point(177, 65)
        Me.lblStatGPSType.Name = "lblStatGPSType"
        Me.lblStatGPSType.Size = New System.Drawing.Size(13, 17)
        Me.lblStatGPSType.TabIndex = 50
        Me.lblStatGPSType.Text = "-"
        '
        'lblStatHCorrStationID
        '
        Me.lblStatHCorrStationID.AutoSize = True
        Me.lblStatHCorrStationID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHCorrStationID.Location = New System.Drawing.Point(29, 140)
        Me.lblStatHCorrStationID.Name = "lblStatHCorrStationID"
        Me.lblStatHCorrStationID.Size = New System.Drawing.Size(142, 17)
        Me.lblStatHCorrStationID.TabIndex = 49
        Me.lblStatHCorrStationID.Text = "Correction Station ID:"
        '
        'lblStatHCorrAge
        '
        Me.lblStatHCorrAge.AutoSize = True
        Me.lblStatHCorrAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHCorrAge.Location = New System.Drawing.Point(65, 115)
        Me.lblStatHCorrAge.Name = "lblStatHCorrAge"
        Me.lblStatHCorrAge.Size = New System.Drawing.Size(106, 17)
        Me.lblStatHCorrAge.TabIndex = 48
        Me.lblStatHCorrAge.Text = "Correction Age:"
        '
        'lblStatHHDOP
        '
        Me.lblStatHHDOP.AutoSize = True
        Me.lblStatHHDOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHHDOP.Location = New System.Drawing.Point(443, 90)
        Me.lblStatHHDOP.Name = "lblStatHHDOP"
        Me.lblStatHHDOP.Size = New System.Drawing.Size(48, 17)
        Me.lblStatHHDOP.TabIndex = 47
        Me.lblStatHHDOP.Text = "HDOP"
        '
        'lblStatHSatCount
        '
        Me.lblStatHSatCount.AutoSize = True
        Me.lblStatHSatCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHSatCount.Location = New System.Drawing.Point(46, 90)
        Me.lblStatHSatCount.Name = "lblStatHSatCount"
        Me.lblStatHSatCount.Size = New System.Drawing.Size(125, 17)
        Me.lblStatHSatCount.TabIndex = 46
        Me.lblStatHSatCount.Text = "Satellites Tracked:"
        '
        'lblStatHGPSType
        '
        Me.lblStatHGPSType.AutoSize = True
        Me.lblStatHGPSType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHGPSType.Location = New System.Drawing.Point(72, 65)
        Me.lblStatHGPSType.Name = "lblStatHGPSType"
        Me.lblStatHGPSType.Size = New System.Drawing.Size(99, 17)
        Me.lblStatHGPSType.TabIndex = 45
        Me.lblStatHGPSType.Text = "Solution Type:"
        '
        'lblStatAltitude
        '
        Me.lblStatAltitude.AutoSize = True
        Me.lblStatAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatAltitude.Location = New System.Drawing.Point(497, 65)
        Me.lblStatAltitude.Name = "lblStatAltitude"
        Me.lblStatAltitude.Size = New System.Drawing.Size(13, 17)
        Me.lblStatAltitude.TabIndex = 44
        Me.lblStatAltitude.Text = "-"
        '
        'lblStatSpeed
        '
        Me.lblStatSpeed.AutoSize = True
        Me.lblStatSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatSpeed.Location = New System.Drawing.Point(497, 15)
        Me.lblStatSpeed.Name = "lblStatSpeed"
        Me.lblStatSpeed.Size = New System.Drawing.Size(13, 17)
        Me.lblStatSpeed.TabIndex = 43
        Me.lblStatSpeed.Text = "-"
        '
        'lblStatHeading
        '
        Me.lblStatHeading.AutoSize = True
        Me.lblStatHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHeading.Location = New System.Drawing.Point(497, 40)
        Me.lblStatHeading.Name = "lblStatHeading"
        Me.lblStatHeading.Size = New System.Drawing.Size(13, 17)
        Me.lblStatHeading.TabIndex = 42
        Me.lblStatHeading.Text = "-"
        '
        'lblStatLongitude
        '
        Me.lblStatLongitude.AutoSize = True
        Me.lblStatLongitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatLongitude.Location = New System.Drawing.Point(177, 40)
        Me.lblStatLongitude.Name = "lblStatLongitude"
        Me.lblStatLongitude.Size = New System.Drawing.Size(13, 17)
        Me.lblStatLongitude.TabIndex = 41
        Me.lblStatLongitude.Text = "-"
        '
        'lblStatLatitude
        '
        Me.lblStatLatitude.AutoSize = True
        Me.lblStatLatitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatLatitude.Location = New System.Drawing.Point(177, 15)
        Me.lblStatLatitude.Name = "lblStatLatitude"
        Me.lblStatLatitude.Size = New System.Drawing.Size(13, 17)
        Me.lblStatLatitude.TabIndex = 40
        Me.lblStatLatitude.Text = "-"
        '
        'lblStatHAltitude
        '
        Me.lblStatHAltitude.AutoSize = True
        Me.lblStatHAltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHAltitude.Location = New System.Drawing.Point(432, 65)
        Me.lblStatHAltitude.Name = "lblStatHAltitude"
        Me.lblStatHAltitude.Size = New System.Drawing.Size(59, 17)
        Me.lblStatHAltitude.TabIndex = 39
        Me.lblStatHAltitude.Text = "Altitude:"
        '
        'lblStatHSpeed
        '
        Me.lblStatHSpeed.AutoSize = True
        Me.lblStatHSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHSpeed.Location = New System.Drawing.Point(438, 15)
        Me.lblStatHSpeed.Name = "lblStatHSpeed"
        Me.lblStatHSpeed.Size = New System.Drawing.Size(53, 17)
        Me.lblStatHSpeed.TabIndex = 38
        Me.lblStatHSpeed.Text = "Speed:"
        '
        'lblStatHHeading
        '
        Me.lblStatHHeading.AutoSize = True
        Me.lblStatHHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHHeading.Location = New System.Drawing.Point(426, 40)
        Me.lblStatHHeading.Name = "lblStatHHeading"
        Me.lblStatHHeading.Size = New System.Drawing.Size(65, 17)
        Me.lblStatHHeading.TabIndex = 37
        Me.lblStatHHeading.Text = "Heading:"
        '
        'lblStatHLongitude
        '
        Me.lblStatHLongitude.AutoSize = True
        Me.lblStatHLongitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHLongitude.Location = New System.Drawing.Point(96, 40)
        Me.lblStatHLongitude.Name = "lblStatHLongitude"
        Me.lblStatHLongitude.Size = New System.Drawing.Size(75, 17)
        Me.lblStatHLongitude.TabIndex = 36
        Me.lblStatHLongitude.Text = "Longitude:"
        '
        'lblStatHLatitude
        '
        Me.lblStatHLatitude.AutoSize = True
        Me.lblStatHLatitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatHLatitude.Location = New System.Drawing.Point(108, 15)
        Me.lblStatHLatitude.Name = "lblStatHLatitude"
        Me.lblStatHLatitude.Size = New System.Drawing.Size(63, 17)
        Me.lblStatHLatitude.TabIndex = 35
        Me.lblStatHLatitude.Text = "Latitude:"
        '
        'tabConfig
        '
        Me.tabConfig.Controls.Add(Me.Panel1)
        Me.tabConfig.Location = New System.Drawing.Point(4, 22)
        Me.tabConfig.Name = "tabConfig"
        Me.tabConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConfig.Size = New System.Drawing.Size(772, 246)
        Me.tabConfig.TabIndex = 2
        Me.tabConfig.Text = "Configuration"
        Me.tabConfig.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 240)
        Me.Panel1.TabIndex = 75
        '
        'tabDiags
        '
        Me.tabDiags.Controls.Add(Me.btnDiagLogStop)
        Me.tabDiags.Controls.Add(Me.lblDiagText2)
        Me.tabDiags.Controls.Add(Me.lblDiagText1)
        Me.tabDiags.Controls.Add(Me.btnDiagLogStart)
        Me.tabDiags.Location = New System.Drawing.Point(4, 22)
        Me.tabDiags.Name = "tabDiags"
        Me.tabDiags.Padding = New System.Windows.Forms.Padding(3)
        Me.tabDiags.Size = New System.Drawing.Size(772, 246)
        Me.tabDiags.TabIndex = 5
        Me.tabDiags.Text = "Diagnostics"
        Me.tabDiags.UseVisualStyleBackColor = True
        '
        'btnDiagLogStop
        '
        Me.btnDiagLogStop.BackColor = System.Drawing.Color.White
        Me.btnDiagLogStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiagLogStop.Location = New System.Drawing.Point(10, 108)
        Me.btnDiagLogStop.Name = "btnDiagLogStop"
        Me.btnDiagLogStop.Size = New System.Drawing.Size(183, 28)
        Me.btnDiagLogStop.TabIndex = 78
        Me.btnDiagLogStop.Text = "Stop Diagnostic Log"
        Me.btnDiagLogStop.UseVisualStyleBackColor = False
        '
        'lblDiagText2
        '
        Me.lblDiagText2.AutoSize = True
        Me.lblDiagText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiagText2.Location = New System.Drawing.Point(6, 42)
        Me.lblDiagText2.Name = "lblDiagText2"
        Me.lblDiagText2.Size = New System.Drawing.Size(52, 20)
        Me.lblDiagText2.TabIndex = 77
        Me.lblDiagText2.Text = "Text 2"
        '
        'lblDiagText1
        '
        Me.lblDiagText1.AutoSize = True
        Me.lblDiagText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiagText1.Location = New System.Drawing.Point(6, 13)
        Me.lblDiagText1.Name = "lblDiagText1"
        Me.lblDiagText1.Size = New System.Drawing.Size(52, 20)
        Me.lblDiagText1.TabIndex = 76
        Me.lblDiagText1.Text = "Text 1"
        '
        'btnDiagLogStart
        '
        Me.btnDiagLogStart.BackColor = System.Drawing.Color.White
        Me.btnDiagLogStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiagLogStart.Location = New System.Drawing.Point(10, 74)
        Me.btnDiagLogStart.Name = "btnDiagLogStart"
        Me.btnDiagLogStart.Size = New System.Drawing.Size(183, 28)
        Me.btnDiagLogStart.TabIndex = 65
        Me.btnDiagLogStart.Text = "Start Diagnostic Log"
        Me.btnDiagLogStart.UseVisualStyleBackColor = False
        '
        'tabWarning
        '
        Me.tabWarning.BackColor = System.Drawing.Color.Yellow
        Me.tabWarning.Controls.Add(Me.Label10)
        Me.tabWarning.Controls.Add(Me.Label7)
        Me.tabWarning.Controls.Add(Me.Label8)
        Me.tabWarning.Controls.Add(Me.Label5)
        Me.tabWarning.Controls.Add(Me.Label6)
        Me.tabWarning.Controls.Add(Me.Label3)
        Me.tabWarning.Location = New System.Drawing.Point(4, 22)
        Me.tabWarning.Name = "tabWarning"
        Me.tabWarning.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWarning.Size = New System.Drawing.Size(772, 246)
        Me.tabWarning.TabIndex = 4
        Me.tabWarning.Text = "Reset Serial Port Warning"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(31, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(399, 17)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "The configuration of all other serial ports will remain the same."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(31, 133)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(560, 17)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = """WelteRex"", which would mean it is unable to accept configuration commands on this " & _
            "port."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(31, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(555, 17)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "This is usually only necessary if the input interface mode is set to something oth" & _
            "er than"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(31, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(493, 17)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "output messages will be cleared. You will have to re-configure this serial port." & _
            ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(31, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(562, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "That means its interface mode will be set to WelteRex/WelteRex and all currently con" & _
            "figured"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(556, 17)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Warning: The serial port you connect to on the receiver will be reset to factory " & _
            "defaults."
        '
        'tabWizard
        '
        Me.tabWizard.Controls.Add(Me.Panel2)
        Me.tabWizard.Location = New System.Drawing.Point(4, 22)
        Me.tabWizard.Name = "tabWizard"
        Me.tabWizard.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWizard.Size = New System.Drawing.Size(772, 246)
        Me.tabWizard.TabIndex = 6
        Me.tabWizard.Text = "Wizard"
        Me.tabWizard.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Location = New System.Drawing.Point(5, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(760, 240)
        Me.Panel2.TabIndex = 76
        '
        'boxSerialPortSpeed
        '
        Me.boxSerialPortSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSerialPortSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxSerialPortSpeed.FormattingEnabled = True
        Me.boxSerialPortSpeed.Items.AddRange(New Object() {"2400 bps", "4800 bps", "9600 bps", "14,400 bps", "19,200 bps", "38,400 bps", "57,600 bps", "115,200 bps", "230,400 bps", "460,800 bps"})
        Me.boxSerialPortSpeed.Location = New System.Drawing.Point(151, 46)
        Me.boxSerialPortSpeed.Name = "boxSerialPortSpeed"
        Me.boxSerialPortSpeed.Size = New System.Drawing.Size(136, 28)
        Me.boxSerialPortSpeed.TabIndex = 71
        '
        'cbSendHardwareBreak
        '
        Me.cbSendHardwareBreak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbSendHardwareBreak.AutoSize = True
        Me.cbSendHardwareBreak.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSendHardwareBreak.Location = New System.Drawing.Point(558, 43)
        Me.cbSendHardwareBreak.Name = "cbSendHardwareBreak"
        Me.cbSendHardwareBreak.Size = New System.Drawing.Size(148, 24)
        Me.cbSendHardwareBreak.TabIndex = 72
        Me.cbSendHardwareBreak.Text = "Reset Serial Port"
        Me.cbSendHardwareBreak.UseVisualStyleBackColor = True
        '
        'rtbDataStream
        '
        Me.rtbDataStream.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbDataStream.BackColor = System.Drawing.Color.White
        Me.rtbDataStream.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbDataStream.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbDataStream.ForeColor = System.Drawing.Color.Black
        Me.rtbDataStream.Location = New System.Drawing.Point(0, 417)
        Me.rtbDataStream.Name = "rtbDataStream"
        Me.rtbDataStream.ReadOnly = True
        Me.rtbDataStream.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtbDataStream.Size = New System.Drawing.Size(784, 97)
        Me.rtbDataStream.TabIndex = 68
        Me.rtbDataStream.Text = ""
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 414)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(784, 3)
        Me.Label4.TabIndex = 74
        '
        'pbReceiver
        '
        Me.pbReceiver.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbReceiver.Location = New System.Drawing.Point(624, 0)
        Me.pbReceiver.Name = "pbReceiver"
        Me.pbReceiver.Size = New System.Drawing.Size(160, 100)
        Me.pbReceiver.TabIndex = 1
        Me.pbReceiver.TabStop = False
        '
        'pbComputer
        '
        Me.pbComputer.InitialImage = CType(resources.GetObject("pbComputer.InitialImage"), System.Drawing.Image)
        Me.pbComputer.Location = New System.Drawing.Point(0, 0)
        Me.pbComputer.Name = "pbComputer"
        Me.pbComputer.Size = New System.Drawing.Size(150, 100)
        Me.pbComputer.TabIndex = 0
        Me.pbComputer.TabStop = False
        '
        'btnPauseDataStream
        '
        Me.btnPauseDataStream.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPauseDataStream.BackColor = System.Drawing.Color.White
        Me.btnPauseDataStream.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPauseDataStream.Location = New System.Drawing.Point(708, 418)
        Me.btnPauseDataStream.Name = "btnPauseDataStream"
        Me.btnPauseDataStream.Size = New System.Drawing.Size(58, 24)
        Me.btnPauseDataStream.TabIndex = 75
        Me.btnPauseDataStream.Text = "Pause"
        Me.btnPauseDataStream.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TimerDiag
        '
        Me.TimerDiag.Interval = 1000
        '
        'tbHost
        '
        Me.tbHost.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbHost.Location = New System.Drawing.Point(151, 47)
        Me.tbHost.Name = "tbHost"
        Me.tbHost.Size = New System.Drawing.Size(250, 26)
        Me.tbHost.TabIndex = 129
        '
        'btnNetworkScan
        '
        Me.btnNetworkScan.BackColor = System.Drawing.Color.White
        Me.btnNetworkScan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNetworkScan.Location = New System.Drawing.Point(407, 46)
        Me.btnNetworkScan.Name = "btnNetworkScan"
        Me.btnNetworkScan.Size = New System.Drawing.Size(79, 28)
        Me.btnNetworkScan.TabIndex = 130
        Me.btnNetworkScan.Text = "Scan"
        Me.btnNetworkScan.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 514)
        Me.Controls.Add(Me.btnNetworkScan)
        Me.Controls.Add(Me.boxSerialPort)
        Me.Controls.Add(Me.btnPauseDataStream)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rtbDataStream)
        Me.Controls.Add(Me.cbSendHardwareBreak)
        Me.Controls.Add(Me.boxSerialPortSpeed)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblReceiverComPort)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnSerialConnect)
        Me.Controls.Add(Me.lblReceiverModel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbReceiver)
        Me.Controls.Add(Me.pbComputer)
        Me.Controls.Add(Me.tbHost)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(700, 552)
        Me.Name = "Form1"
        Me.Text = "Configuration Utility for WelteRex GNSS Receivers"
        Me.TabControl1.ResumeLayout(False)
        Me.tabConnectionLog.ResumeLayout(False)
        Me.tabStatus.ResumeLayout(False)
        Me.tabStatus.PerformLayout()
        Me.tabConfig.ResumeLayout(False)
        Me.tabDiags.ResumeLayout(False)
        Me.tabDiags.PerformLayout()
        Me.tabWarning.ResumeLayout(False)
        Me.tabWarning.PerformLayout()
        Me.tabWizard.ResumeLayout(False)
        CType(Me.pbReceiver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbComputer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
