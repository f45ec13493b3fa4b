Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is REQUIRED by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lstStatus = New System.Windows.Forms.ListBox()
        Me.lblStatus = New dragonGL.dragonGL()
        Me.btnSendMAMCCommand = New dragonGB.dragonGB()
        Me.lblMAMCCommand = New dragonGL.dragonGL()
        Me.txtMAMCCommand = New System.Windows.Forms.TextBox()
        Me.statusStrip = New System.Windows.Forms.StatusStrip()
        Me.statusStripLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnDeviceConnection = New dragonGB.dragonGB()
        Me.hsbLCDBrightness = New dragonHSB.dragonHSB()
        Me.lblLCDBrightness = New dragonGL.dragonGL()
        Me.txtLCDBrightness = New System.Windows.Forms.TextBox()
        Me.txtLCDContrast = New System.Windows.Forms.TextBox()
        Me.lblLCDContrast = New dragonGL.dragonGL()
        Me.hsbLCDContrast = New dragonHSB.dragonHSB()
        Me.btnLCDOff = New dragonGB.dragonGB()
        Me.btnLCDOn = New dragonGB.dragonGB()
        Me.btnLinkMotorControllers = New dragonGB.dragonGB()
        Me.lblXEncoderKnobLink = New dragonGL.dragonGL()
        Me.cboXEncoderKnobLink = New System.Windows.Forms.ComboBox()
        Me.cboYEncoderKnobLink = New System.Windows.Forms.ComboBox()
        Me.lblYEncoderKnobLink = New dragonGL.dragonGL()
        Me.cboZEncoderKnobLink = New System.Windows.Forms.ComboBox()
        Me.lblZEncoderKnobLink = New dragonGL.dragonGL()
        Me.cboZJoystickAxisLink = New System.Windows.Forms.ComboBox()
        Me.lblZJoystickAxisLink = New dragonGL.dragonGL()
        Me.cboYJoystickAxisLink = New System.Windows.Forms.ComboBox()
        Me.lblYJoystickAxisLink = New dragonGL.dragonGL()
        Me.cboXJoystickAxisLink = New System.Windows.Forms.ComboBox()
        Me.lblXJoystickAxisLink = New dragonGL.dragonGL()
        Me.cboMotor6Velocity = New System.Windows.Forms.ComboBox()
        Me.lblMotor6Velocity = New dragonGL.dragonGL()
        Me.cboMotor5Velocity = New System.Windows.Forms.ComboBox()
        Me.lblMotor5Velocity = New dragonGL.dragonGL()
        Me.cboMotor4Velocity = New System.Windows.Forms.ComboBox()
        Me.lblMotor4Velocity = New dragonGL.dragonGL()
        Me.cboMotor3Velocity = New System.Windows.Forms.ComboBox()
        Me.lblMotor3Velocity = New dragonGL.dragonGL()
        Me.cboMotor2Velocity = New System.Windows.Forms.ComboBox()
        Me.lblMotor2Velocity = New dragonGL.dragonGL()
        Me.cboMotor1Velocity = New System.Windows.Forms.ComboBox()
        Me.lblMotor1Velocity = New dragonGL.dragonGL()
        Me.cboMotor0Velocity = New System.Windows.Forms.ComboBox()
        Me.lblMotor0Velocity = New dragonGL.dragonGL()
        Me.btnSetMotorVelocities = New dragonGB.dragonGB()
        Me.cboZAxisEncoderDivisor = New System.Windows.Forms.ComboBox()
        Me.lblZAxisEncoderDivisor = New dragonGL.dragonGL()
        Me.cboYAxisEncoderDivisor = New System.Windows.Forms.ComboBox()
        Me.lblYAxisEncoderDivisor = New dragonGL.dragonGL()
        Me.cboXAxisEncoderDivisor = New System.Windows.Forms.ComboBox()
        Me.lblXAxisEncoderDivisor = New dragonGL.dragonGL()
        Me.btnSetEncoderDivisors = New dragonGB.dragonGB()
        Me.grpMotorControllers = New System.Windows.Forms.GroupBox()
        Me.grpMotorVelocities = New System.Windows.Forms.GroupBox()
        Me.grpEncoderDivisors = New System.Windows.Forms.GroupBox()
        Me.grpControllerPolarities = New System.Windows.Forms.GroupBox()
        Me.lblXJoystickAxisPolarity = New dragonGL.dragonGL()
        Me.btnSetControllerPolarities = New dragonGB.dragonGB()
        Me.lblXEncoderPolarity = New dragonGL.dragonGL()
        Me.cboXEncoderKnobPolarity = New System.Windows.Forms.ComboBox()
        Me.lblYEncoderPolarity = New dragonGL.dragonGL()
        Me.cboYEncoderKnobPolarity = New System.Windows.Forms.ComboBox()
        Me.lblZEncoderPolarity = New dragonGL.dragonGL()
        Me.cboZEncoderKnobPolarity = New System.Windows.Forms.ComboBox()
        Me.cboXJoystickAxisPolarity = New System.Windows.Forms.ComboBox()
        Me.lblYJoystickAxisPolarity = New dragonGL.dragonGL()
        Me.cboYJoystickAxisPolarity = New System.Windows.Forms.ComboBox()
        Me.lblZJoystickAxisPolarity = New dragonGL.dragonGL()
        Me.cboZJoystickAxisPolarity = New System.Windows.Forms.ComboBox()
        Me.grpMotorNames = New System.Windows.Forms.GroupBox()
        Me.txtMotor6Name = New System.Windows.Forms.TextBox()
        Me.txtMotor5Name = New System.Windows.Forms.TextBox()
        Me.txtMotor4Name = New System.Windows.Forms.TextBox()
        Me.txtMotor3Name = New System.Windows.Forms.TextBox()
        Me.txtMotor2Name = New System.Windows.Forms.TextBox()
        Me.txtMotor1Name = New System.Windows.Forms.TextBox()
        Me.txtMotor0Name = New System.Windows.Forms.TextBox()
        Me.lblMotor6Name = New dragonGL.dragonGL()
        Me.btnSetMotorNames = New dragonGB.dragonGB()
        Me.lblMotor0Name = New dragonGL.dragonGL()
        Me.lblMotor1Name = New dragonGL.dragonGL()
        Me.lblMotor2Name = New dragonGL.dragonGL()
        Me.lblMotor3Name = New dragonGL.dragonGL()
        Me.lblMotor4Name = New dragonGL.dragonGL()
        Me.lblMotor5Name = New dragonGL.dragonGL()
        Me.grpMotionControl = New System.Windows.Forms.GroupBox()
        Me.btnMotor6Relative = New dragonGB.dragonGB()
        Me.btnMotor6Absolute = New dragonGB.dragonGB()
        Me.btnMotor5Relative = New dragonGB.dragonGB()
        Me.btnMotor5Absolute = New dragonGB.dragonGB()
        Me.btnMotor4Relative = New dragonGB.dragonGB()
        Me.btnMotor4Absolute = New dragonGB.dragonGB()
        Me.btnMotor3Relative = New dragonGB.dragonGB()
        Me.btnMotor3Absolute = New dragonGB.dragonGB()
        Me.btnMotor2Relative = New dragonGB.dragonGB()
        Me.btnMotor2Absolute = New dragonGB.dragonGB()
        Me.btnMotor1Relative = New dragonGB.dragonGB()
        Me.btnMotor1Absolute = New dragonGB.dragonGB()
        Me.btnMotor0Relative = New dragonGB.dragonGB()
        Me.btnMotor0Absolute = New dragonGB.dragonGB()
        Me.numMotor6Motion = New System.Windows.Forms.NumericUpDown()
        Me.numMotor5Motion = New System.Windows.Forms.NumericUpDown()
        Me.numMotor4Motion = New System.Windows.Forms.NumericUpDown()
        Me.numMotor3Motion = New System.Windows.Forms.NumericUpDown()
        Me.numMotor2Motion = New System.Windows.Forms.NumericUpDown()
        Me.numMotor1Motion = New System.Windows.Forms.NumericUpDown()
        Me.numMotor0Motion = New System.Windows.Forms.NumericUpDown()
        Me.lblMotor6Motion = New dragonGL.dragonGL()
        Me.lblMotor0Motion = New dragonGL.dragonGL()
        Me.lblMotor1Motion = New dragonGL.dragonGL()
        Me.lblMotor2Motion = New dragonGL.dragonGL()
        Me.lblMotor3Motion = New dragonGL.dragonGL()
        Me.lblMotor4Motion = New dragonGL.dragonGL()
        Me.lblMotor5Motion = New dragonGL.dragonGL()
        Me.cboConnectionMethod = New System.Windows.Forms.ComboBox()
        Me.statusStrip.SuspendLayout()
        Me.grpMotorControllers.SuspendLayout()
        Me.grpMotorVelocities.SuspendLayout()
        Me.grpEncoderDivisors.SuspendLayout()
        Me.grpControllerPolarities.SuspendLayout()
        Me.grpMotorNames.SuspendLayout()
        Me.grpMotionControl.SuspendLayout()
        CType(Me.numMotor6Motion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMotor5Motion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMotor4Motion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMotor3Motion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMotor2Motion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMotor1Motion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMotor0Motion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstStatus
        '
        Me.lstStatus.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstStatus.ItemHeight = 14
        Me.lstStatus.Location = New System.Drawing.Point(1, 26)
        Me.lstStatus.Name = "lstStatus"
        Me.lstStatus.Size = New System.Drawing.Size(675, 228)
        Me.lstStatus.TabIndex = 275
        '
        'lblStatus
        '
        Me.lblStatus.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblStatus.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblStatus.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblStatus.LabelText = "Status"
        Me.lblStatus.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.Location = New System.Drawing.Point(1, 1)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(675, 24)
        Me.lblStatus.TabIndex = 276
        '
        'btnSendMAMCCommand
        '
        Me.btnSendMAMCCommand.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSendMAMCCommand.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnSendMAMCCommand.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnSendMAMCCommand.ButtonImage = Nothing
        Me.btnSendMAMCCommand.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSendMAMCCommand.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnSendMAMCCommand.ButtonStateLock = False
        Me.btnSendMAMCCommand.ButtonText = "Send MAMC Command"
        Me.btnSendMAMCCommand.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSendMAMCCommand.Location = New System.Drawing.Point(682, 107)
        Me.btnSendMAMCCommand.Name = "btnSendMAMCCommand"
        Me.btnSendMAMCCommand.Size = New System.Drawing.Size(130, 24)
        Me.btnSendMAMCCommand.TabIndex = 277
        '
        'lblMAMCCommand
        '
        Me.lblMAMCCommand.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMAMCCommand.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMAMCCommand.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMAMCCommand.LabelText = "MAMC Command"
        Me.lblMAMCCommand.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMAMCCommand.Location = New System.Drawing.Point(682, 60)
        Me.lblMAMCCommand.Name = "lblMAMCCommand"
        Me.lblMAMCCommand.Size = New System.Drawing.Size(130, 20)
        Me.lblMAMCCommand.TabIndex = 304
        '
        'txtMAMCCommand
        '
        Me.txtMAMCCommand.Location = New System.Drawing.Point(682, 81)
        Me.txtMAMCCommand.Name = "txtMAMCCommand"
        Me.txtMAMCCommand.Size = New System.Drawing.Size(130, 20)
        Me.txtMAMCCommand.TabIndex = 305
        Me.txtMAMCCommand.Text = "V?"
        '
        'statusStrip
        '
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusStripLabel})
        Me.statusStrip.Location = New System.Drawing.Point(0, 917)
        Me.statusStrip.Name = "statusStrip"
        Me.statusStrip.Size = New System.Drawing.Size(821, 22)
        Me.statusStrip.SizingGrip = False
        Me.statusStrip.TabIndex = 320
        Me.statusStrip.Text = "StatusStrip1"
        '
        'statusStripLabel
        '
        Me.statusStripLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.statusStripLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.statusStripLabel.Name = "statusStripLabel"
        Me.statusStripLabel.Size = New System.Drawing.Size(806, 17)
        Me.statusStripLabel.Spring = True
        Me.statusStripLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDeviceConnection
        '
        Me.btnDeviceConnection.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDeviceConnection.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDeviceConnection.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDeviceConnection.ButtonImage = Nothing
        Me.btnDeviceConnection.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDeviceConnection.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnDeviceConnection.ButtonStateLock = False
        Me.btnDeviceConnection.ButtonText = "Connect"
        Me.btnDeviceConnection.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDeviceConnection.Location = New System.Drawing.Point(682, 1)
        Me.btnDeviceConnection.Name = "btnDeviceConnection"
        Me.btnDeviceConnection.Size = New System.Drawing.Size(130, 24)
        Me.btnDeviceConnection.TabIndex = 335
        '
        'hsbLCDBrightness
        '
        Me.hsbLCDBrightness.CursorPosition = 0
        Me.hsbLCDBrightness.CursorValue = 0.0R
        Me.hsbLCDBrightness.LargeChange = 10.0R
        Me.hsbLCDBrightness.Location = New System.Drawing.Point(682, 157)
        Me.hsbLCDBrightness.Maximum = 255.0R
        Me.hsbLCDBrightness.Minimum = 0.0R
        Me.hsbLCDBrightness.Name = "hsbLCDBrightness"
        Me.hsbLCDBrightness.Size = New System.Drawing.Size(84, 20)
        Me.hsbLCDBrightness.SmallChange = 1.0R
        Me.hsbLCDBrightness.TabIndex = 336
        Me.hsbLCDBrightness.Value = 127.0R
        '
        'lblLCDBrightness
        '
        Me.lblLCDBrightness.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblLCDBrightness.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblLCDBrightness.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblLCDBrightness.LabelText = "LCD Brightness"
        Me.lblLCDBrightness.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLCDBrightness.Location = New System.Drawing.Point(682, 136)
        Me.lblLCDBrightness.Name = "lblLCDBrightness"
        Me.lblLCDBrightness.Size = New System.Drawing.Size(130, 20)
        Me.lblLCDBrightness.TabIndex = 337
        '
        'txtLCDBrightness
        '
        Me.txtLCDBrightness.Location = New System.Drawing.Point(772, 157)
        Me.txtLCDBrightness.Name = "txtLCDBrightness"
        Me.txtLCDBrightness.ReadOnly = True
        Me.txtLCDBrightness.Size = New System.Drawing.Size(40, 20)
        Me.txtLCDBrightness.TabIndex = 339
        Me.txtLCDBrightness.Text = "127"
        '
        'txtLCDContrast
        '
        Me.txtLCDContrast.Location = New System.Drawing.Point(772, 204)
        Me.txtLCDContrast.Name = "txtLCDContrast"
        Me.txtLCDContrast.ReadOnly = True
        Me.txtLCDContrast.Size = New System.Drawing.Size(40, 20)
        Me.txtLCDContrast.TabIndex = 342
        Me.txtLCDContrast.Text = "127"
        '
        'lblLCDContrast
        '
        Me.lblLCDContrast.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblLCDContrast.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblLCDContrast.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblLCDContrast.LabelText = "LCD Constrast"
        Me.lblLCDContrast.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLCDContrast.Location = New System.Drawing.Point(682, 183)
        Me.lblLCDContrast.Name = "lblLCDContrast"
        Me.lblLCDContrast.Size = New System.Drawing.Size(130, 20)
        Me.lblLCDContrast.TabIndex = 341
        '
        'hsbLCDContrast
        '
        Me.hsbLCDContrast.CursorPosition = 0
        Me.hsbLCDContrast.CursorValue = 0.0R
        Me.hsbLCDContrast.LargeChange = 10.0R
        Me.hsbLCDContrast.Location = New System.Drawing.Point(682, 204)
        Me.hsbLCDContrast.Maximum = 255.0R
        Me.hsbLCDContrast.Minimum = 0.0R
        Me.hsbLCDContrast.Name = "hsbLCDContrast"
        Me.hsbLCDContrast.Size = New System.Drawing.Size(84, 20)
        Me.hsbLCDContrast.SmallChange = 1.0R
        Me.hsbLCDContrast.TabIndex = 340
        Me.hsbLCDContrast.Value = 127.0R
        '
        'btnLCDOff
        '
        Me.btnLCDOff.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnLCDOff.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnLCDOff.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnLCDOff.ButtonImage = Nothing
        Me.btnLCDOff.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLCDOff.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnLCDOff.ButtonStateLock = False
        Me.btnLCDOff.ButtonText = "LCD Off"
        Me.btnLCDOff.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLCDOff.Location = New System.Drawing.Point(682, 230)
        Me.btnLCDOff.Name = "btnLCDOff"
        Me.btnLCDOff.Size = New System.Drawing.Size(60, 24)
        Me.btnLCDOff.TabIndex = 343
        '
        'btnLCDOn
        '
        Me.btnLCDOn.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnLCDOn.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnLCDOn.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnLCDOn.ButtonImage = Nothing
        Me.btnLCDOn.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLCDOn.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnLCDOn.ButtonStateLock = False
        Me.btnLCDOn.ButtonText = "LCD On"
        Me.btnLCDOn.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLCDOn.Location = New System.Drawing.Point(752, 230)
        Me.btnLCDOn.Name = "btnLCDOn"
        Me.btnLCDOn.Size = New System.Drawing.Size(60, 24)
        Me.btnLCDOn.TabIndex = 344
        '
        'btnLinkMotorControllers
        '
        Me.btnLinkMotorControllers.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnLinkMotorControllers.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnLinkMotorControllers.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnLinkMotorControllers.ButtonImage = Nothing
        Me.btnLinkMotorControllers.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLinkMotorControllers.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnLinkMotorControllers.ButtonStateLock = False
        Me.btnLinkMotorControllers.ButtonText = "Link Motor Controllers"
        Me.btnLinkMotorControllers.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLinkMotorControllers.Location = New System.Drawing.Point(284, 67)
        Me.btnLinkMotorControllers.Name = "btnLinkMotorControllers"
        Me.btnLinkMotorControllers.Size = New System.Drawing.Size(250, 24)
        Me.btnLinkMotorControllers.TabIndex = 345
        '
        'lblXEncoderKnobLink
        '
        Me.lblXEncoderKnobLink.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblXEncoderKnobLink.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblXEncoderKnobLink.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblXEncoderKnobLink.LabelText = "X Encoder Knob"
        Me.lblXEncoderKnobLink.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXEncoderKnobLink.Location = New System.Drawing.Point(65, 19)
        Me.lblXEncoderKnobLink.Name = "lblXEncoderKnobLink"
        Me.lblXEncoderKnobLink.Size = New System.Drawing.Size(110, 20)
        Me.lblXEncoderKnobLink.TabIndex = 346
        '
        'cboXEncoderKnobLink
        '
        Me.cboXEncoderKnobLink.FormattingEnabled = True
        Me.cboXEncoderKnobLink.Items.AddRange(New Object() {"Unlinked", "Motor 0", "Motor 1", "Motor 2", "Motor 3", "Motor 4", "Motor 5", "Motor 6"})
        Me.cboXEncoderKnobLink.Location = New System.Drawing.Point(65, 40)
        Me.cboXEncoderKnobLink.Name = "cboXEncoderKnobLink"
        Me.cboXEncoderKnobLink.Size = New System.Drawing.Size(110, 21)
        Me.cboXEncoderKnobLink.TabIndex = 347
        '
        'cboYEncoderKnobLink
        '
        Me.cboYEncoderKnobLink.FormattingEnabled = True
        Me.cboYEncoderKnobLink.Items.AddRange(New Object() {"Unlinked", "Motor 0", "Motor 1", "Motor 2", "Motor 3", "Motor 4", "Motor 5", "Motor 6"})
        Me.cboYEncoderKnobLink.Location = New System.Drawing.Point(181, 40)
        Me.cboYEncoderKnobLink.Name = "cboYEncoderKnobLink"
        Me.cboYEncoderKnobLink.Size = New System.Drawing.Size(110, 21)
        Me.cboYEncoderKnobLink.TabIndex = 356
        '
        'lblYEncoderKnobLink
        '
        Me.lblYEncoderKnobLink.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblYEncoderKnobLink.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblYEncoderKnobLink.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblYEncoderKnobLink.LabelText = "Y Encoder Knob"
        Me.lblYEncoderKnobLink.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblYEncoderKnobLink.Location = New System.Drawing.Point(181, 19)
        Me.lblYEncoderKnobLink.Name = "lblYEncoderKnobLink"
        Me.lblYEncoderKnobLink.Size = New System.Drawing.Size(110, 20)
        Me.lblYEncoderKnobLink.TabIndex = 355
        '
        'cboZEncoderKnobLink
        '
        Me.cboZEncoderKnobLink.FormattingEnabled = True
        Me.cboZEncoderKnobLink.Items.AddRange(New Object() {"Unlinked", "Motor 0", "Motor 1", "Motor 2", "Motor 3", "Motor 4", "Motor 5", "Motor 6"})
        Me.cboZEncoderKnobLink.Location = New System.Drawing.Point(297, 40)
        Me.cboZEncoderKnobLink.Name = "cboZEncoderKnobLink"
        Me.cboZEncoderKnobLink.Size = New System.Drawing.Size(110, 21)
        Me.cboZEncoderKnobLink.TabIndex = 358
        '
        'lblZEncoderKnobLink
        '
        Me.lblZEncoderKnobLink.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblZEncoderKnobLink.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblZEncoderKnobLink.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblZEncoderKnobLink.LabelText = "Z Encoder Knob"
        Me.lblZEncoderKnobLink.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZEncoderKnobLink.Location = New System.Drawing.Point(297, 19)
        Me.lblZEncoderKnobLink.Name = "lblZEncoderKnobLink"
        Me.lblZEncoderKnobLink.Size = New System.Drawing.Size(110, 20)
        Me.lblZEncoderKnobLink.TabIndex = 357
        '
        'cboZJoystickAxisLink
        '
        Me.cboZJoystickAxisLink.FormattingEnabled = True
        Me.cboZJoystickAxisLink.Items.AddRange(New Object() {"Unlinked", "Motor 0", "Motor 1", "Motor 2", "Motor 3", "Motor 4", "Motor 5", "Motor 6"})
        Me.cboZJoystickAxisLink.Location = New System.Drawing.Point(645, 40)
        Me.cboZJoystickAxisLink.Name = "cboZJoystickAxisLink"
        Me.cboZJoystickAxisLink.Size = New System.Drawing.Size(110, 21)
        Me.cboZJoystickAxisLink.TabIndex = 364
        '
        'lblZJoystickAxisLink
        '
        Me.lblZJoystickAxisLink.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblZJoystickAxisLink.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblZJoystickAxisLink.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblZJoystickAxisLink.LabelText = "Z Joystick Axis"
        Me.lblZJoystickAxisLink.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZJoystickAxisLink.Location = New System.Drawing.Point(645, 19)
        Me.lblZJoystickAxisLink.Name = "lblZJoystickAxisLink"
        Me.lblZJoystickAxisLink.Size = New System.Drawing.Size(110, 20)
        Me.lblZJoystickAxisLink.TabIndex = 363
        '
        'cboYJoystickAxisLink
        '
        Me.cboYJoystickAxisLink.FormattingEnabled = True
        Me.cboYJoystickAxisLink.Items.AddRange(New Object() {"Unlinked", "Motor 0", "Motor 1", "Motor 2", "Motor 3", "Motor 4", "Motor 5", "Motor 6"})
        Me.cboYJoystickAxisLink.Location = New System.Drawing.Point(529, 40)
        Me.cboYJoystickAxisLink.Name = "cboYJoystickAxisLink"
        Me.cboYJoystickAxisLink.Size = New System.Drawing.Size(110, 21)
        Me.cboYJoystickAxisLink.TabIndex = 362
        '
        'lblYJoystickAxisLink
        '
        Me.lblYJoystickAxisLink.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblYJoystickAxisLink.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblYJoystickAxisLink.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblYJoystickAxisLink.LabelText = "Y Joystick Axis"
        Me.lblYJoystickAxisLink.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblYJoystickAxisLink.Location = New System.Drawing.Point(529, 19)
        Me.lblYJoystickAxisLink.Name = "lblYJoystickAxisLink"
        Me.lblYJoystickAxisLink.Size = New System.Drawing.Size(110, 20)
        Me.lblYJoystickAxisLink.TabIndex = 361
        '
        'cboXJoystickAxisLink
        '
        Me.cboXJoystickAxisLink.FormattingEnabled = True
        Me.cboXJoystickAxisLink.Items.AddRange(New Object() {"Unlinked", "Motor 0", "Motor 1", "Motor 2", "Motor 3", "Motor 4", "Motor 5", "Motor 6"})
        Me.cboXJoystickAxisLink.Location = New System.Drawing.Point(413, 40)
        Me.cboXJoystickAxisLink.Name = "cboXJoystickAxisLink"
        Me.cboXJoystickAxisLink.Size = New System.Drawing.Size(110, 21)
        Me.cboXJoystickAxisLink.TabIndex = 360
        '
        'lblXJoystickAxisLink
        '
        Me.lblXJoystickAxisLink.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblXJoystickAxisLink.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblXJoystickAxisLink.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblXJoystickAxisLink.LabelText = "X Joystick Axis"
        Me.lblXJoystickAxisLink.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXJoystickAxisLink.Location = New System.Drawing.Point(413, 19)
        Me.lblXJoystickAxisLink.Name = "lblXJoystickAxisLink"
        Me.lblXJoystickAxisLink.Size = New System.Drawing.Size(110, 20)
        Me.lblXJoystickAxisLink.TabIndex = 359
        '
        'cboMotor6Velocity
        '
        Me.cboMotor6Velocity.FormattingEnabled = True
        Me.cboMotor6Velocity.Items.AddRange(New Object() {"1 - Slowest", "2", "3", "4", "5", "6", "7", "8 - Fastest"})
        Me.cboMotor6Velocity.Location = New System.Drawing.Point(702, 40)
        Me.cboMotor6Velocity.Name = "cboMotor6Velocity"
        Me.cboMotor6Velocity.Size = New System.Drawing.Size(110, 21)
        Me.cboMotor6Velocity.TabIndex = 382
        '
        'lblMotor6Velocity
        '
        Me.lblMotor6Velocity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor6Velocity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor6Velocity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor6Velocity.LabelText = "Motor 6"
        Me.lblMotor6Velocity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor6Velocity.Location = New System.Drawing.Point(702, 19)
        Me.lblMotor6Velocity.Name = "lblMotor6Velocity"
        Me.lblMotor6Velocity.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor6Velocity.TabIndex = 381
        '
        'cboMotor5Velocity
        '
        Me.cboMotor5Velocity.FormattingEnabled = True
        Me.cboMotor5Velocity.Items.AddRange(New Object() {"1 - Slowest", "2", "3", "4", "5", "6", "7", "8 - Fastest"})
        Me.cboMotor5Velocity.Location = New System.Drawing.Point(586, 40)
        Me.cboMotor5Velocity.Name = "cboMotor5Velocity"
        Me.cboMotor5Velocity.Size = New System.Drawing.Size(110, 21)
        Me.cboMotor5Velocity.TabIndex = 380
        '
        'lblMotor5Velocity
        '
        Me.lblMotor5Velocity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor5Velocity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor5Velocity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor5Velocity.LabelText = "Motor 5"
        Me.lblMotor5Velocity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor5Velocity.Location = New System.Drawing.Point(586, 19)
        Me.lblMotor5Velocity.Name = "lblMotor5Velocity"
        Me.lblMotor5Velocity.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor5Velocity.TabIndex = 379
        '
        'cboMotor4Velocity
        '
        Me.cboMotor4Velocity.FormattingEnabled = True
        Me.cboMotor4Velocity.Items.AddRange(New Object() {"1 - Slowest", "2", "3", "4", "5", "6", "7", "8 - Fastest"})
        Me.cboMotor4Velocity.Location = New System.Drawing.Point(470, 40)
        Me.cboMotor4Velocity.Name = "cboMotor4Velocity"
        Me.cboMotor4Velocity.Size = New System.Drawing.Size(110, 21)
        Me.cboMotor4Velocity.TabIndex = 378
        '
        'lblMotor4Velocity
        '
        Me.lblMotor4Velocity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor4Velocity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor4Velocity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor4Velocity.LabelText = "Motor 4"
        Me.lblMotor4Velocity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor4Velocity.Location = New System.Drawing.Point(470, 19)
        Me.lblMotor4Velocity.Name = "lblMotor4Velocity"
        Me.lblMotor4Velocity.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor4Velocity.TabIndex = 377
        '
        'cboMotor3Velocity
        '
        Me.cboMotor3Velocity.FormattingEnabled = True
        Me.cboMotor3Velocity.Items.AddRange(New Object() {"1 - Slowest", "2", "3", "4", "5", "6", "7", "8 - Fastest"})
        Me.cboMotor3Velocity.Location = New System.Drawing.Point(354, 40)
        Me.cboMotor3Velocity.Name = "cboMotor3Velocity"
        Me.cboMotor3Velocity.Size = New System.Drawing.Size(110, 21)
        Me.cboMotor3Velocity.TabIndex = 376
        '
        'lblMotor3Velocity
        '
        Me.lblMotor3Velocity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor3Velocity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor3Velocity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor3Velocity.LabelText = "Motor 3"
        Me.lblMotor3Velocity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor3Velocity.Location = New System.Drawing.Point(354, 19)
        Me.lblMotor3Velocity.Name = "lblMotor3Velocity"
        Me.lblMotor3Velocity.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor3Velocity.TabIndex = 375
        '
        'cboMotor2Velocity
        '
        Me.cboMotor2Velocity.FormattingEnabled = True
        Me.cboMotor2Velocity.Items.AddRange(New Object() {"1 - Slowest", "2", "3", "4", "5", "6", "7", "8 - Fastest"})
        Me.cboMotor2Velocity.Location = New System.Drawing.Point(238, 40)
        Me.cboMotor2Velocity.Name = "cboMotor2Velocity"
        Me.cboMotor2Velocity.Size = New System.Drawing.Size(110, 21)
        Me.cboMotor2Velocity.TabIndex = 374
        '
        'lblMotor2Velocity
        '
        Me.lblMotor2Velocity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor2Velocity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor2Velocity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor2Velocity.LabelText = "Motor 2"
        Me.lblMotor2Velocity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor2Velocity.Location = New System.Drawing.Point(238, 19)
        Me.lblMotor2Velocity.Name = "lblMotor2Velocity"
        Me.lblMotor2Velocity.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor2Velocity.TabIndex = 373
        '
        'cboMotor1Velocity
        '
        Me.cboMotor1Velocity.FormattingEnabled = True
        Me.cboMotor1Velocity.Items.AddRange(New Object() {"1 - Slowest", "2", "3", "4", "5", "6", "7", "8 - Fastest"})
        Me.cboMotor1Velocity.Location = New System.Drawing.Point(122, 40)
        Me.cboMotor1Velocity.Name = "cboMotor1Velocity"
        Me.cboMotor1Velocity.Size = New System.Drawing.Size(110, 21)
        Me.cboMotor1Velocity.TabIndex = 372
        '
        'lblMotor1Velocity
        '
        Me.lblMotor1Velocity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor1Velocity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor1Velocity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor1Velocity.LabelText = "Motor 1"
        Me.lblMotor1Velocity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor1Velocity.Location = New System.Drawing.Point(122, 19)
        Me.lblMotor1Velocity.Name = "lblMotor1Velocity"
        Me.lblMotor1Velocity.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor1Velocity.TabIndex = 371
        '
        'cboMotor0Velocity
        '
        Me.cboMotor0Velocity.FormattingEnabled = True
        Me.cboMotor0Velocity.Items.AddRange(New Object() {"1 - Slowest", "2", "3", "4", "5", "6", "7", "8 - Fastest"})
        Me.cboMotor0Velocity.Location = New System.Drawing.Point(6, 40)
        Me.cboMotor0Velocity.Name = "cboMotor0Velocity"
        Me.cboMotor0Velocity.Size = New System.Drawing.Size(110, 21)
        Me.cboMotor0Velocity.TabIndex = 370
        '
        'lblMotor0Velocity
        '
        Me.lblMotor0Velocity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Velocity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Velocity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Velocity.LabelText = "Motor 0"
        Me.lblMotor0Velocity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Velocity.Location = New System.Drawing.Point(6, 19)
        Me.lblMotor0Velocity.Name = "lblMotor0Velocity"
        Me.lblMotor0Velocity.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor0Velocity.TabIndex = 369
        '
        'btnSetMotorVelocities
        '
        Me.btnSetMotorVelocities.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSetMotorVelocities.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnSetMotorVelocities.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnSetMotorVelocities.ButtonImage = Nothing
        Me.btnSetMotorVelocities.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetMotorVelocities.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnSetMotorVelocities.ButtonStateLock = False
        Me.btnSetMotorVelocities.ButtonText = "Set Motor Velocities"
        Me.btnSetMotorVelocities.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetMotorVelocities.Location = New System.Drawing.Point(284, 67)
        Me.btnSetMotorVelocities.Name = "btnSetMotorVelocities"
        Me.btnSetMotorVelocities.Size = New System.Drawing.Size(250, 24)
        Me.btnSetMotorVelocities.TabIndex = 368
        '
        'cboZAxisEncoderDivisor
        '
        Me.cboZAxisEncoderDivisor.FormattingEnabled = True
        Me.cboZAxisEncoderDivisor.Items.AddRange(New Object() {"1 - Fastest", "2", "4", "8", "16", "32", "64", "128", "256", "512", "1024 - Slowest"})
        Me.cboZAxisEncoderDivisor.Location = New System.Drawing.Point(470, 40)
        Me.cboZAxisEncoderDivisor.Name = "cboZAxisEncoderDivisor"
        Me.cboZAxisEncoderDivisor.Size = New System.Drawing.Size(110, 21)
        Me.cboZAxisEncoderDivisor.TabIndex = 390
        '
        'lblZAxisEncoderDivisor
        '
        Me.lblZAxisEncoderDivisor.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblZAxisEncoderDivisor.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblZAxisEncoderDivisor.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblZAxisEncoderDivisor.LabelText = "Z-Axis"
        Me.lblZAxisEncoderDivisor.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZAxisEncoderDivisor.Location = New System.Drawing.Point(470, 19)
        Me.lblZAxisEncoderDivisor.Name = "lblZAxisEncoderDivisor"
        Me.lblZAxisEncoderDivisor.Size = New System.Drawing.Size(110, 20)
        Me.lblZAxisEncoderDivisor.TabIndex = 389
        '
        'cboYAxisEncoderDivisor
        '
        Me.cboYAxisEncoderDivisor.FormattingEnabled = True
        Me.cboYAxisEncoderDivisor.Items.AddRange(New Object() {"1 - Fastest", "2", "4", "8", "16", "32", "64", "128", "256", "512", "1024 - Slowest"})
        Me.cboYAxisEncoderDivisor.Location = New System.Drawing.Point(354, 40)
        Me.cboYAxisEncoderDivisor.Name = "cboYAxisEncoderDivisor"
        Me.cboYAxisEncoderDivisor.Size = New System.Drawing.Size(110, 21)
        Me.cboYAxisEncoderDivisor.TabIndex = 388
        '
        'lblYAxisEncoderDivisor
        '
        Me.lblYAxisEncoderDivisor.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblYAxisEncoderDivisor.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblYAxisEncoderDivisor.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblYAxisEncoderDivisor.LabelText = "Y-Axis"
        Me.lblYAxisEncoderDivisor.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblYAxisEncoderDivisor.Location = New System.Drawing.Point(354, 19)
        Me.lblYAxisEncoderDivisor.Name = "lblYAxisEncoderDivisor"
        Me.lblYAxisEncoderDivisor.Size = New System.Drawing.Size(110, 20)
        Me.lblYAxisEncoderDivisor.TabIndex = 387
        '
        'cboXAxisEncoderDivisor
        '
        Me.cboXAxisEncoderDivisor.FormattingEnabled = True
        Me.cboXAxisEncoderDivisor.Items.AddRange(New Object() {"1 - Fastest", "2", "4", "8", "16", "32", "64", "128", "256", "512", "1024 - Slowest"})
        Me.cboXAxisEncoderDivisor.Location = New System.Drawing.Point(238, 40)
        Me.cboXAxisEncoderDivisor.Name = "cboXAxisEncoderDivisor"
        Me.cboXAxisEncoderDivisor.Size = New System.Drawing.Size(110, 21)
        Me.cboXAxisEncoderDivisor.TabIndex = 386
        '
        'lblXAxisEncoderDivisor
        '
        Me.lblXAxisEncoderDivisor.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblXAxisEncoderDivisor.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblXAxisEncoderDivisor.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblXAxisEncoderDivisor.LabelText = "X-Axis"
        Me.lblXAxisEncoderDivisor.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXAxisEncoderDivisor.Location = New System.Drawing.Point(238, 19)
        Me.lblXAxisEncoderDivisor.Name = "lblXAxisEncoderDivisor"
        Me.lblXAxisEncoderDivisor.Size = New System.Drawing.Size(110, 20)
        Me.lblXAxisEncoderDivisor.TabIndex = 385
        '
        'btnSetEncoderDivisors
        '
        Me.btnSetEncoderDivisors.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSetEncoderDivisors.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnSetEncoderDivisors.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnSetEncoderDivisors.ButtonImage = Nothing
        Me.btnSetEncoderDivisors.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetEncoderDivisors.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnSetEncoderDivisors.ButtonStateLock = False
        Me.btnSetEncoderDivisors.ButtonText = "Set Encoder Divisors"
        Me.btnSetEncoderDivisors.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetEncoderDivisors.Location = New System.Drawing.Point(284, 67)
        Me.btnSetEncoderDivisors.Name = "btnSetEncoderDivisors"
        Me.btnSetEncoderDivisors.Size = New System.Drawing.Size(250, 24)
        Me.btnSetEncoderDivisors.TabIndex = 384
        '
        'grpMotorControllers
        '
        Me.grpMotorControllers.Controls.Add(Me.lblXJoystickAxisLink)
        Me.grpMotorControllers.Controls.Add(Me.btnLinkMotorControllers)
        Me.grpMotorControllers.Controls.Add(Me.lblXEncoderKnobLink)
        Me.grpMotorControllers.Controls.Add(Me.cboXEncoderKnobLink)
        Me.grpMotorControllers.Controls.Add(Me.lblYEncoderKnobLink)
        Me.grpMotorControllers.Controls.Add(Me.cboYEncoderKnobLink)
        Me.grpMotorControllers.Controls.Add(Me.lblZEncoderKnobLink)
        Me.grpMotorControllers.Controls.Add(Me.cboZEncoderKnobLink)
        Me.grpMotorControllers.Controls.Add(Me.cboXJoystickAxisLink)
        Me.grpMotorControllers.Controls.Add(Me.lblYJoystickAxisLink)
        Me.grpMotorControllers.Controls.Add(Me.cboYJoystickAxisLink)
        Me.grpMotorControllers.Controls.Add(Me.lblZJoystickAxisLink)
        Me.grpMotorControllers.Controls.Add(Me.cboZJoystickAxisLink)
        Me.grpMotorControllers.Location = New System.Drawing.Point(1, 256)
        Me.grpMotorControllers.Name = "grpMotorControllers"
        Me.grpMotorControllers.Size = New System.Drawing.Size(820, 100)
        Me.grpMotorControllers.TabIndex = 396
        Me.grpMotorControllers.TabStop = False
        Me.grpMotorControllers.Text = "Motor Controllers"
        '
        'grpMotorVelocities
        '
        Me.grpMotorVelocities.Controls.Add(Me.lblMotor6Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.btnSetMotorVelocities)
        Me.grpMotorVelocities.Controls.Add(Me.lblMotor0Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.cboMotor0Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.lblMotor1Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.cboMotor1Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.lblMotor2Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.cboMotor2Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.lblMotor3Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.cboMotor3Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.cboMotor6Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.lblMotor4Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.cboMotor4Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.cboMotor5Velocity)
        Me.grpMotorVelocities.Controls.Add(Me.lblMotor5Velocity)
        Me.grpMotorVelocities.Location = New System.Drawing.Point(1, 468)
        Me.grpMotorVelocities.Name = "grpMotorVelocities"
        Me.grpMotorVelocities.Size = New System.Drawing.Size(820, 100)
        Me.grpMotorVelocities.TabIndex = 397
        Me.grpMotorVelocities.TabStop = False
        Me.grpMotorVelocities.Text = "Motor Velocities"
        '
        'grpEncoderDivisors
        '
        Me.grpEncoderDivisors.Controls.Add(Me.lblZAxisEncoderDivisor)
        Me.grpEncoderDivisors.Controls.Add(Me.btnSetEncoderDivisors)
        Me.grpEncoderDivisors.Controls.Add(Me.lblXAxisEncoderDivisor)
        Me.grpEncoderDivisors.Controls.Add(Me.cboZAxisEncoderDivisor)
        Me.grpEncoderDivisors.Controls.Add(Me.cboXAxisEncoderDivisor)
        Me.grpEncoderDivisors.Controls.Add(Me.lblYAxisEncoderDivisor)
        Me.grpEncoderDivisors.Controls.Add(Me.cboYAxisEncoderDivisor)
        Me.grpEncoderDivisors.Location = New System.Drawing.Point(1, 362)
        Me.grpEncoderDivisors.Name = "grpEncoderDivisors"
        Me.grpEncoderDivisors.Size = New System.Drawing.Size(820, 100)
        Me.grpEncoderDivisors.TabIndex = 398
        Me.grpEncoderDivisors.TabStop = False
        Me.grpEncoderDivisors.Text = "Encoder Divisors"
        '
        'grpControllerPolarities
        '
        Me.grpControllerPolarities.Controls.Add(Me.lblXJoystickAxisPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.btnSetControllerPolarities)
        Me.grpControllerPolarities.Controls.Add(Me.lblXEncoderPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.cboXEncoderKnobPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.lblYEncoderPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.cboYEncoderKnobPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.lblZEncoderPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.cboZEncoderKnobPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.cboXJoystickAxisPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.lblYJoystickAxisPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.cboYJoystickAxisPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.lblZJoystickAxisPolarity)
        Me.grpControllerPolarities.Controls.Add(Me.cboZJoystickAxisPolarity)
        Me.grpControllerPolarities.Location = New System.Drawing.Point(1, 574)
        Me.grpControllerPolarities.Name = "grpControllerPolarities"
        Me.grpControllerPolarities.Size = New System.Drawing.Size(820, 100)
        Me.grpControllerPolarities.TabIndex = 399
        Me.grpControllerPolarities.TabStop = False
        Me.grpControllerPolarities.Text = "Controller Polarities"
        '
        'lblXJoystickAxisPolarity
        '
        Me.lblXJoystickAxisPolarity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblXJoystickAxisPolarity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblXJoystickAxisPolarity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblXJoystickAxisPolarity.LabelText = "X Joystick Axis"
        Me.lblXJoystickAxisPolarity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXJoystickAxisPolarity.Location = New System.Drawing.Point(413, 19)
        Me.lblXJoystickAxisPolarity.Name = "lblXJoystickAxisPolarity"
        Me.lblXJoystickAxisPolarity.Size = New System.Drawing.Size(110, 20)
        Me.lblXJoystickAxisPolarity.TabIndex = 372
        '
        'btnSetControllerPolarities
        '
        Me.btnSetControllerPolarities.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSetControllerPolarities.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnSetControllerPolarities.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnSetControllerPolarities.ButtonImage = Nothing
        Me.btnSetControllerPolarities.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetControllerPolarities.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnSetControllerPolarities.ButtonStateLock = False
        Me.btnSetControllerPolarities.ButtonText = "Set Controller Polarities"
        Me.btnSetControllerPolarities.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetControllerPolarities.Location = New System.Drawing.Point(284, 67)
        Me.btnSetControllerPolarities.Name = "btnSetControllerPolarities"
        Me.btnSetControllerPolarities.Size = New System.Drawing.Size(250, 24)
        Me.btnSetControllerPolarities.TabIndex = 365
        '
        'lblXEncoderPolarity
        '
        Me.lblXEncoderPolarity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblXEncoderPolarity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblXEncoderPolarity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblXEncoderPolarity.LabelText = "X Encoder Knob"
        Me.lblXEncoderPolarity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblXEncoderPolarity.Location = New System.Drawing.Point(65, 19)
        Me.lblXEncoderPolarity.Name = "lblXEncoderPolarity"
        Me.lblXEncoderPolarity.Size = New System.Drawing.Size(110, 20)
        Me.lblXEncoderPolarity.TabIndex = 366
        '
        'cboXEncoderKnobPolarity
        '
        Me.cboXEncoderKnobPolarity.FormattingEnabled = True
        Me.cboXEncoderKnobPolarity.Items.AddRange(New Object() {"0", "1"})
        Me.cboXEncoderKnobPolarity.Location = New System.Drawing.Point(65, 40)
        Me.cboXEncoderKnobPolarity.Name = "cboXEncoderKnobPolarity"
        Me.cboXEncoderKnobPolarity.Size = New System.Drawing.Size(110, 21)
        Me.cboXEncoderKnobPolarity.TabIndex = 367
        '
        'lblYEncoderPolarity
        '
        Me.lblYEncoderPolarity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblYEncoderPolarity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblYEncoderPolarity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblYEncoderPolarity.LabelText = "Y Encoder Knob"
        Me.lblYEncoderPolarity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblYEncoderPolarity.Location = New System.Drawing.Point(181, 19)
        Me.lblYEncoderPolarity.Name = "lblYEncoderPolarity"
        Me.lblYEncoderPolarity.Size = New System.Drawing.Size(110, 20)
        Me.lblYEncoderPolarity.TabIndex = 368
        '
        'cboYEncoderKnobPolarity
        '
        Me.cboYEncoderKnobPolarity.FormattingEnabled = True
        Me.cboYEncoderKnobPolarity.Items.AddRange(New Object() {"0", "1"})
        Me.cboYEncoderKnobPolarity.Location = New System.Drawing.Point(181, 40)
        Me.cboYEncoderKnobPolarity.Name = "cboYEncoderKnobPolarity"
        Me.cboYEncoderKnobPolarity.Size = New System.Drawing.Size(110, 21)
        Me.cboYEncoderKnobPolarity.TabIndex = 369
        '
        'lblZEncoderPolarity
        '
        Me.lblZEncoderPolarity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblZEncoderPolarity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblZEncoderPolarity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblZEncoderPolarity.LabelText = "Z Encoder Knob"
        Me.lblZEncoderPolarity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZEncoderPolarity.Location = New System.Drawing.Point(297, 19)
        Me.lblZEncoderPolarity.Name = "lblZEncoderPolarity"
        Me.lblZEncoderPolarity.Size = New System.Drawing.Size(110, 20)
        Me.lblZEncoderPolarity.TabIndex = 370
        '
        'cboZEncoderKnobPolarity
        '
        Me.cboZEncoderKnobPolarity.FormattingEnabled = True
        Me.cboZEncoderKnobPolarity.Items.AddRange(New Object() {"0", "1"})
        Me.cboZEncoderKnobPolarity.Location = New System.Drawing.Point(297, 40)
        Me.cboZEncoderKnobPolarity.Name = "cboZEncoderKnobPolarity"
        Me.cboZEncoderKnobPolarity.Size = New System.Drawing.Size(110, 21)
        Me.cboZEncoderKnobPolarity.TabIndex = 371
        '
        'cboXJoystickAxisPolarity
        '
        Me.cboXJoystickAxisPolarity.FormattingEnabled = True
        Me.cboXJoystickAxisPolarity.Items.AddRange(New Object() {"0", "1"})
        Me.cboXJoystickAxisPolarity.Location = New System.Drawing.Point(413, 40)
        Me.cboXJoystickAxisPolarity.Name = "cboXJoystickAxisPolarity"
        Me.cboXJoystickAxisPolarity.Size = New System.Drawing.Size(110, 21)
        Me.cboXJoystickAxisPolarity.TabIndex = 373
        '
        'lblYJoystickAxisPolarity
        '
        Me.lblYJoystickAxisPolarity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblYJoystickAxisPolarity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblYJoystickAxisPolarity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblYJoystickAxisPolarity.LabelText = "Y Joystick Axis"
        Me.lblYJoystickAxisPolarity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblYJoystickAxisPolarity.Location = New System.Drawing.Point(529, 19)
        Me.lblYJoystickAxisPolarity.Name = "lblYJoystickAxisPolarity"
        Me.lblYJoystickAxisPolarity.Size = New System.Drawing.Size(110, 20)
        Me.lblYJoystickAxisPolarity.TabIndex = 374
        '
        'cboYJoystickAxisPolarity
        '
        Me.cboYJoystickAxisPolarity.FormattingEnabled = True
        Me.cboYJoystickAxisPolarity.Items.AddRange(New Object() {"0", "1"})
        Me.cboYJoystickAxisPolarity.Location = New System.Drawing.Point(529, 40)
        Me.cboYJoystickAxisPolarity.Name = "cboYJoystickAxisPolarity"
        Me.cboYJoystickAxisPolarity.Size = New System.Drawing.Size(110, 21)
        Me.cboYJoystickAxisPolarity.TabIndex = 375
        '
        'lblZJoystickAxisPolarity
        '
        Me.lblZJoystickAxisPolarity.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblZJoystickAxisPolarity.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblZJoystickAxisPolarity.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblZJoystickAxisPolarity.LabelText = "Z Joystick Axis"
        Me.lblZJoystickAxisPolarity.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZJoystickAxisPolarity.Location = New System.Drawing.Point(645, 19)
        Me.lblZJoystickAxisPolarity.Name = "lblZJoystickAxisPolarity"
        Me.lblZJoystickAxisPolarity.Size = New System.Drawing.Size(110, 20)
        Me.lblZJoystickAxisPolarity.TabIndex = 376
        '
        'cboZJoystickAxisPolarity
        '
        Me.cboZJoystickAxisPolarity.FormattingEnabled = True
        Me.cboZJoystickAxisPolarity.Items.AddRange(New Object() {"0", "1"})
        Me.cboZJoystickAxisPolarity.Location = New System.Drawing.Point(645, 40)
        Me.cboZJoystickAxisPolarity.Name = "cboZJoystickAxisPolarity"
        Me.cboZJoystickAxisPolarity.Size = New System.Drawing.Size(110, 21)
        Me.cboZJoystickAxisPolarity.TabIndex = 377
        '
        'grpMotorNames
        '
        Me.grpMotorNames.Controls.Add(Me.txtMotor6Name)
        Me.grpMotorNames.Controls.Add(Me.txtMotor5Name)
        Me.grpMotorNames.Controls.Add(Me.txtMotor4Name)
        Me.grpMotorNames.Controls.Add(Me.txtMotor3Name)
        Me.grpMotorNames.Controls.Add(Me.txtMotor2Name)
        Me.grpMotorNames.Controls.Add(Me.txtMotor1Name)
        Me.grpMotorNames.Controls.Add(Me.txtMotor0Name)
        Me.grpMotorNames.Controls.Add(Me.lblMotor6Name)
        Me.grpMotorNames.Controls.Add(Me.btnSetMotorNames)
        Me.grpMotorNames.Controls.Add(Me.lblMotor0Name)
        Me.grpMotorNames.Controls.Add(Me.lblMotor1Name)
        Me.grpMotorNames.Controls.Add(Me.lblMotor2Name)
        Me.grpMotorNames.Controls.Add(Me.lblMotor3Name)
        Me.grpMotorNames.Controls.Add(Me.lblMotor4Name)
        Me.grpMotorNames.Controls.Add(Me.lblMotor5Name)
        Me.grpMotorNames.Location = New System.Drawing.Point(1, 680)
        Me.grpMotorNames.Name = "grpMotorNames"
        Me.grpMotorNames.Size = New System.Drawing.Size(820, 100)
        Me.grpMotorNames.TabIndex = 400
        Me.grpMotorNames.TabStop = False
        Me.grpMotorNames.Text = "Motor Names"
        '
        'txtMotor6Name
        '
        Me.txtMotor6Name.Location = New System.Drawing.Point(702, 40)
        Me.txtMotor6Name.Name = "txtMotor6Name"
        Me.txtMotor6Name.Size = New System.Drawing.Size(110, 20)
        Me.txtMotor6Name.TabIndex = 388
        Me.txtMotor6Name.Text = "motor 6"
        '
        'txtMotor5Name
        '
        Me.txtMotor5Name.Location = New System.Drawing.Point(586, 40)
        Me.txtMotor5Name.Name = "txtMotor5Name"
        Me.txtMotor5Name.Size = New System.Drawing.Size(110, 20)
        Me.txtMotor5Name.TabIndex = 387
        Me.txtMotor5Name.Text = "motor 5"
        '
        'txtMotor4Name
        '
        Me.txtMotor4Name.Location = New System.Drawing.Point(470, 40)
        Me.txtMotor4Name.Name = "txtMotor4Name"
        Me.txtMotor4Name.Size = New System.Drawing.Size(110, 20)
        Me.txtMotor4Name.TabIndex = 386
        Me.txtMotor4Name.Text = "motor 4"
        '
        'txtMotor3Name
        '
        Me.txtMotor3Name.Location = New System.Drawing.Point(354, 40)
        Me.txtMotor3Name.Name = "txtMotor3Name"
        Me.txtMotor3Name.Size = New System.Drawing.Size(110, 20)
        Me.txtMotor3Name.TabIndex = 385
        Me.txtMotor3Name.Text = "motor 3"
        '
        'txtMotor2Name
        '
        Me.txtMotor2Name.Location = New System.Drawing.Point(238, 40)
        Me.txtMotor2Name.Name = "txtMotor2Name"
        Me.txtMotor2Name.Size = New System.Drawing.Size(110, 20)
        Me.txtMotor2Name.TabIndex = 384
        Me.txtMotor2Name.Text = "motor 2"
        '
        'txtMotor1Name
        '
        Me.txtMotor1Name.Location = New System.Drawing.Point(122, 40)
        Me.txtMotor1Name.Name = "txtMotor1Name"
        Me.txtMotor1Name.Size = New System.Drawing.Size(110, 20)
        Me.txtMotor1Name.TabIndex = 383
        Me.txtMotor1Name.Text = "motor 1"
        '
        'txtMotor0Name
        '
        Me.txtMotor0Name.Location = New System.Drawing.Point(6, 40)
        Me.txtMotor0Name.Name = "txtMotor0Name"
        Me.txtMotor0Name.Size = New System.Drawing.Size(110, 20)
        Me.txtMotor0Name.TabIndex = 382
        Me.txtMotor0Name.Text = "motor 0"
        '
        'lblMotor6Name
        '
        Me.lblMotor6Name.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor6Name.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor6Name.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor6Name.LabelText = "Motor 6"
        Me.lblMotor6Name.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor6Name.Location = New System.Drawing.Point(702, 19)
        Me.lblMotor6Name.Name = "lblMotor6Name"
        Me.lblMotor6Name.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor6Name.TabIndex = 381
        '
        'btnSetMotorNames
        '
        Me.btnSetMotorNames.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSetMotorNames.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnSetMotorNames.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnSetMotorNames.ButtonImage = Nothing
        Me.btnSetMotorNames.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetMotorNames.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnSetMotorNames.ButtonStateLock = False
        Me.btnSetMotorNames.ButtonText = "Set Motor Names"
        Me.btnSetMotorNames.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSetMotorNames.Location = New System.Drawing.Point(284, 67)
        Me.btnSetMotorNames.Name = "btnSetMotorNames"
        Me.btnSetMotorNames.Size = New System.Drawing.Size(250, 24)
        Me.btnSetMotorNames.TabIndex = 368
        '
        'lblMotor0Name
        '
        Me.lblMotor0Name.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Name.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Name.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Name.LabelText = "Motor 0"
        Me.lblMotor0Name.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Name.Location = New System.Drawing.Point(6, 19)
        Me.lblMotor0Name.Name = "lblMotor0Name"
        Me.lblMotor0Name.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor0Name.TabIndex = 369
        '
        'lblMotor1Name
        '
        Me.lblMotor1Name.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor1Name.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor1Name.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor1Name.LabelText = "Motor 1"
        Me.lblMotor1Name.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor1Name.Location = New System.Drawing.Point(122, 19)
        Me.lblMotor1Name.Name = "lblMotor1Name"
        Me.lblMotor1Name.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor1Name.TabIndex = 371
        '
        'lblMotor2Name
        '
        Me.lblMotor2Name.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor2Name.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor2Name.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor2Name.LabelText = "Motor 2"
        Me.lblMotor2Name.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor2Name.Location = New System.Drawing.Point(238, 19)
        Me.lblMotor2Name.Name = "lblMotor2Name"
        Me.lblMotor2Name.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor2Name.TabIndex = 373
        '
        'lblMotor3Name
        '
        Me.lblMotor3Name.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor3Name.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor3Name.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor3Name.LabelText = "Motor 3"
        Me.lblMotor3Name.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor3Name.Location = New System.Drawing.Point(354, 19)
        Me.lblMotor3Name.Name = "lblMotor3Name"
        Me.lblMotor3Name.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor3Name.TabIndex = 375
        '
        'lblMotor4Name
        '
        Me.lblMotor4Name.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor4Name.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor4Name.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor4Name.LabelText = "Motor 4"
        Me.lblMotor4Name.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor4Name.Location = New System.Drawing.Point(470, 19)
        Me.lblMotor4Name.Name = "lblMotor4Name"
        Me.lblMotor4Name.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor4Name.TabIndex = 377
        '
        'lblMotor5Name
        '
        Me.lblMotor5Name.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor5Name.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor5Name.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor5Name.LabelText = "Motor 5"
        Me.lblMotor5Name.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor5Name.Location = New System.Drawing.Point(586, 19)
        Me.lblMotor5Name.Name = "lblMotor5Name"
        Me.lblMotor5Name.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor5Name.TabIndex = 379
        '
        'grpMotionControl
        '
        Me.grpMotionControl.Controls.Add(Me.btnMotor6Relative)
        Me.grpMotionControl.Controls.Add(Me.btnMotor6Absolute)
        Me.grpMotionControl.Controls.Add(Me.btnMotor5Relative)
        Me.grpMotionControl.Controls.Add(Me.btnMotor5Absolute)
        Me.grpMotionControl.Controls.Add(Me.btnMotor4Relative)
        Me.grpMotionControl.Controls.Add(Me.btnMotor4Absolute)
        Me.grpMotionControl.Controls.Add(Me.btnMotor3Relative)
        Me.grpMotionControl.Controls.Add(Me.btnMotor3Absolute)
        Me.grpMotionControl.Controls.Add(Me.btnMotor2Relative)
        Me.grpMotionControl.Controls.Add(Me.btnMotor2Absolute)
        Me.grpMotionControl.Controls.Add(Me.btnMotor1Relative)
        Me.grpMotionControl.Controls.Add(Me.btnMotor1Absolute)
        Me.grpMotionControl.Controls.Add(Me.btnMotor0Relative)
        Me.grpMotionControl.Controls.Add(Me.btnMotor0Absolute)
        Me.grpMotionControl.Controls.Add(Me.numMotor6Motion)
        Me.grpMotionControl.Controls.Add(Me.numMotor5Motion)
        Me.grpMotionControl.Controls.Add(Me.numMotor4Motion)
        Me.grpMotionControl.Controls.Add(Me.numMotor3Motion)
        Me.grpMotionControl.Controls.Add(Me.numMotor2Motion)
        Me.grpMotionControl.Controls.Add(Me.numMotor1Motion)
        Me.grpMotionControl.Controls.Add(Me.numMotor0Motion)
        Me.grpMotionControl.Controls.Add(Me.lblMotor6Motion)
        Me.grpMotionControl.Controls.Add(Me.lblMotor0Motion)
        Me.grpMotionControl.Controls.Add(Me.lblMotor1Motion)
        Me.grpMotionControl.Controls.Add(Me.lblMotor2Motion)
        Me.grpMotionControl.Controls.Add(Me.lblMotor3Motion)
        Me.grpMotionControl.Controls.Add(Me.lblMotor4Motion)
        Me.grpMotionControl.Controls.Add(Me.lblMotor5Motion)
        Me.grpMotionControl.Location = New System.Drawing.Point(1, 786)
        Me.grpMotionControl.Name = "grpMotionControl"
        Me.grpMotionControl.Size = New System.Drawing.Size(820, 129)
        Me.grpMotionControl.TabIndex = 401
        Me.grpMotionControl.TabStop = False
        Me.grpMotionControl.Text = "Motion Control"
        '
        'btnMotor6Relative
        '
        Me.btnMotor6Relative.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor6Relative.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor6Relative.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor6Relative.ButtonImage = Nothing
        Me.btnMotor6Relative.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor6Relative.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor6Relative.ButtonStateLock = False
        Me.btnMotor6Relative.ButtonText = "Relative"
        Me.btnMotor6Relative.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor6Relative.Location = New System.Drawing.Point(702, 96)
        Me.btnMotor6Relative.Name = "btnMotor6Relative"
        Me.btnMotor6Relative.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor6Relative.TabIndex = 409
        '
        'btnMotor6Absolute
        '
        Me.btnMotor6Absolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor6Absolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor6Absolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor6Absolute.ButtonImage = Nothing
        Me.btnMotor6Absolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor6Absolute.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor6Absolute.ButtonStateLock = False
        Me.btnMotor6Absolute.ButtonText = "Absolute"
        Me.btnMotor6Absolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor6Absolute.Location = New System.Drawing.Point(702, 66)
        Me.btnMotor6Absolute.Name = "btnMotor6Absolute"
        Me.btnMotor6Absolute.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor6Absolute.TabIndex = 408
        '
        'btnMotor5Relative
        '
        Me.btnMotor5Relative.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor5Relative.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor5Relative.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor5Relative.ButtonImage = Nothing
        Me.btnMotor5Relative.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor5Relative.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor5Relative.ButtonStateLock = False
        Me.btnMotor5Relative.ButtonText = "Relative"
        Me.btnMotor5Relative.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor5Relative.Location = New System.Drawing.Point(586, 96)
        Me.btnMotor5Relative.Name = "btnMotor5Relative"
        Me.btnMotor5Relative.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor5Relative.TabIndex = 407
        '
        'btnMotor5Absolute
        '
        Me.btnMotor5Absolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor5Absolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor5Absolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor5Absolute.ButtonImage = Nothing
        Me.btnMotor5Absolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor5Absolute.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor5Absolute.ButtonStateLock = False
        Me.btnMotor5Absolute.ButtonText = "Absolute"
        Me.btnMotor5Absolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor5Absolute.Location = New System.Drawing.Point(586, 66)
        Me.btnMotor5Absolute.Name = "btnMotor5Absolute"
        Me.btnMotor5Absolute.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor5Absolute.TabIndex = 406
        '
        'btnMotor4Relative
        '
        Me.btnMotor4Relative.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor4Relative.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor4Relative.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor4Relative.ButtonImage = Nothing
        Me.btnMotor4Relative.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor4Relative.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor4Relative.ButtonStateLock = False
        Me.btnMotor4Relative.ButtonText = "Relative"
        Me.btnMotor4Relative.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor4Relative.Location = New System.Drawing.Point(470, 96)
        Me.btnMotor4Relative.Name = "btnMotor4Relative"
        Me.btnMotor4Relative.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor4Relative.TabIndex = 405
        '
        'btnMotor4Absolute
        '
        Me.btnMotor4Absolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor4Absolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor4Absolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor4Absolute.ButtonImage = Nothing
        Me.btnMotor4Absolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor4Absolute.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor4Absolute.ButtonStateLock = False
        Me.btnMotor4Absolute.ButtonText = "Absolute"
        Me.btnMotor4Absolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor4Absolute.Location = New System.Drawing.Point(470, 66)
        Me.btnMotor4Absolute.Name = "btnMotor4Absolute"
        Me.btnMotor4Absolute.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor4Absolute.TabIndex = 404
        '
        'btnMotor3Relative
        '
        Me.btnMotor3Relative.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor3Relative.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor3Relative.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor3Relative.ButtonImage = Nothing
        Me.btnMotor3Relative.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor3Relative.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor3Relative.ButtonStateLock = False
        Me.btnMotor3Relative.ButtonText = "Relative"
        Me.btnMotor3Relative.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor3Relative.Location = New System.Drawing.Point(354, 96)
        Me.btnMotor3Relative.Name = "btnMotor3Relative"
        Me.btnMotor3Relative.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor3Relative.TabIndex = 403
        '
        'btnMotor3Absolute
        '
        Me.btnMotor3Absolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor3Absolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor3Absolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor3Absolute.ButtonImage = Nothing
        Me.btnMotor3Absolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor3Absolute.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor3Absolute.ButtonStateLock = False
        Me.btnMotor3Absolute.ButtonText = "Absolute"
        Me.btnMotor3Absolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor3Absolute.Location = New System.Drawing.Point(354, 66)
        Me.btnMotor3Absolute.Name = "btnMotor3Absolute"
        Me.btnMotor3Absolute.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor3Absolute.TabIndex = 402
        '
        'btnMotor2Relative
        '
        Me.btnMotor2Relative.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor2Relative.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor2Relative.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor2Relative.ButtonImage = Nothing
        Me.btnMotor2Relative.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor2Relative.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor2Relative.ButtonStateLock = False
        Me.btnMotor2Relative.ButtonText = "Relative"
        Me.btnMotor2Relative.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor2Relative.Location = New System.Drawing.Point(238, 96)
        Me.btnMotor2Relative.Name = "btnMotor2Relative"
        Me.btnMotor2Relative.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor2Relative.TabIndex = 401
        '
        'btnMotor2Absolute
        '
        Me.btnMotor2Absolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor2Absolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor2Absolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor2Absolute.ButtonImage = Nothing
        Me.btnMotor2Absolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor2Absolute.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor2Absolute.ButtonStateLock = False
        Me.btnMotor2Absolute.ButtonText = "Absolute"
        Me.btnMotor2Absolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor2Absolute.Location = New System.Drawing.Point(238, 66)
        Me.btnMotor2Absolute.Name = "btnMotor2Absolute"
        Me.btnMotor2Absolute.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor2Absolute.TabIndex = 400
        '
        'btnMotor1Relative
        '
        Me.btnMotor1Relative.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1Relative.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1Relative.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1Relative.ButtonImage = Nothing
        Me.btnMotor1Relative.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1Relative.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor1Relative.ButtonStateLock = False
        Me.btnMotor1Relative.ButtonText = "Relative"
        Me.btnMotor1Relative.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1Relative.Location = New System.Drawing.Point(122, 96)
        Me.btnMotor1Relative.Name = "btnMotor1Relative"
        Me.btnMotor1Relative.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor1Relative.TabIndex = 399
        '
        'btnMotor1Absolute
        '
        Me.btnMotor1Absolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor1Absolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor1Absolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor1Absolute.ButtonImage = Nothing
        Me.btnMotor1Absolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1Absolute.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor1Absolute.ButtonStateLock = False
        Me.btnMotor1Absolute.ButtonText = "Absolute"
        Me.btnMotor1Absolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor1Absolute.Location = New System.Drawing.Point(122, 66)
        Me.btnMotor1Absolute.Name = "btnMotor1Absolute"
        Me.btnMotor1Absolute.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor1Absolute.TabIndex = 398
        '
        'btnMotor0Relative
        '
        Me.btnMotor0Relative.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0Relative.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0Relative.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0Relative.ButtonImage = Nothing
        Me.btnMotor0Relative.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0Relative.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor0Relative.ButtonStateLock = False
        Me.btnMotor0Relative.ButtonText = "Relative"
        Me.btnMotor0Relative.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0Relative.Location = New System.Drawing.Point(6, 96)
        Me.btnMotor0Relative.Name = "btnMotor0Relative"
        Me.btnMotor0Relative.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor0Relative.TabIndex = 397
        '
        'btnMotor0Absolute
        '
        Me.btnMotor0Absolute.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMotor0Absolute.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnMotor0Absolute.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnMotor0Absolute.ButtonImage = Nothing
        Me.btnMotor0Absolute.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0Absolute.ButtonState = dragonGB.dragonGB.States.Up
        Me.btnMotor0Absolute.ButtonStateLock = False
        Me.btnMotor0Absolute.ButtonText = "Absolute"
        Me.btnMotor0Absolute.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor0Absolute.Location = New System.Drawing.Point(6, 66)
        Me.btnMotor0Absolute.Name = "btnMotor0Absolute"
        Me.btnMotor0Absolute.Size = New System.Drawing.Size(110, 24)
        Me.btnMotor0Absolute.TabIndex = 396
        '
        'numMotor6Motion
        '
        Me.numMotor6Motion.DecimalPlaces = 2
        Me.numMotor6Motion.Location = New System.Drawing.Point(702, 40)
        Me.numMotor6Motion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numMotor6Motion.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numMotor6Motion.Name = "numMotor6Motion"
        Me.numMotor6Motion.Size = New System.Drawing.Size(110, 20)
        Me.numMotor6Motion.TabIndex = 395
        '
        'numMotor5Motion
        '
        Me.numMotor5Motion.DecimalPlaces = 2
        Me.numMotor5Motion.Location = New System.Drawing.Point(586, 40)
        Me.numMotor5Motion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numMotor5Motion.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numMotor5Motion.Name = "numMotor5Motion"
        Me.numMotor5Motion.Size = New System.Drawing.Size(110, 20)
        Me.numMotor5Motion.TabIndex = 394
        '
        'numMotor4Motion
        '
        Me.numMotor4Motion.DecimalPlaces = 2
        Me.numMotor4Motion.Location = New System.Drawing.Point(470, 40)
        Me.numMotor4Motion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numMotor4Motion.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numMotor4Motion.Name = "numMotor4Motion"
        Me.numMotor4Motion.Size = New System.Drawing.Size(110, 20)
        Me.numMotor4Motion.TabIndex = 393
        '
        'numMotor3Motion
        '
        Me.numMotor3Motion.DecimalPlaces = 2
        Me.numMotor3Motion.Location = New System.Drawing.Point(354, 40)
        Me.numMotor3Motion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numMotor3Motion.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numMotor3Motion.Name = "numMotor3Motion"
        Me.numMotor3Motion.Size = New System.Drawing.Size(110, 20)
        Me.numMotor3Motion.TabIndex = 392
        '
        'numMotor2Motion
        '
        Me.numMotor2Motion.DecimalPlaces = 2
        Me.numMotor2Motion.Location = New System.Drawing.Point(238, 40)
        Me.numMotor2Motion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numMotor2Motion.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numMotor2Motion.Name = "numMotor2Motion"
        Me.numMotor2Motion.Size = New System.Drawing.Size(110, 20)
        Me.numMotor2Motion.TabIndex = 391
        '
        'numMotor1Motion
        '
        Me.numMotor1Motion.DecimalPlaces = 2
        Me.numMotor1Motion.Location = New System.Drawing.Point(122, 40)
        Me.numMotor1Motion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numMotor1Motion.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numMotor1Motion.Name = "numMotor1Motion"
        Me.numMotor1Motion.Size = New System.Drawing.Size(110, 20)
        Me.numMotor1Motion.TabIndex = 390
        '
        'numMotor0Motion
        '
        Me.numMotor0Motion.DecimalPlaces = 2
        Me.numMotor0Motion.Location = New System.Drawing.Point(6, 40)
        Me.numMotor0Motion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numMotor0Motion.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.numMotor0Motion.Name = "numMotor0Motion"
        Me.numMotor0Motion.Size = New System.Drawing.Size(110, 20)
        Me.numMotor0Motion.TabIndex = 389
        '
        'lblMotor6Motion
        '
        Me.lblMotor6Motion.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor6Motion.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor6Motion.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor6Motion.LabelText = "Motor 6"
        Me.lblMotor6Motion.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor6Motion.Location = New System.Drawing.Point(702, 19)
        Me.lblMotor6Motion.Name = "lblMotor6Motion"
        Me.lblMotor6Motion.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor6Motion.TabIndex = 388
        '
        'lblMotor0Motion
        '
        Me.lblMotor0Motion.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor0Motion.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor0Motion.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor0Motion.LabelText = "Motor 0"
        Me.lblMotor0Motion.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor0Motion.Location = New System.Drawing.Point(6, 19)
        Me.lblMotor0Motion.Name = "lblMotor0Motion"
        Me.lblMotor0Motion.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor0Motion.TabIndex = 382
        '
        'lblMotor1Motion
        '
        Me.lblMotor1Motion.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor1Motion.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor1Motion.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor1Motion.LabelText = "Motor 1"
        Me.lblMotor1Motion.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor1Motion.Location = New System.Drawing.Point(122, 19)
        Me.lblMotor1Motion.Name = "lblMotor1Motion"
        Me.lblMotor1Motion.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor1Motion.TabIndex = 383
        '
        'lblMotor2Motion
        '
        Me.lblMotor2Motion.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor2Motion.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor2Motion.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor2Motion.LabelText = "Motor 2"
        Me.lblMotor2Motion.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor2Motion.Location = New System.Drawing.Point(238, 19)
        Me.lblMotor2Motion.Name = "lblMotor2Motion"
        Me.lblMotor2Motion.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor2Motion.TabIndex = 384
        '
        'lblMotor3Motion
        '
        Me.lblMotor3Motion.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor3Motion.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor3Motion.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor3Motion.LabelText = "Motor 3"
        Me.lblMotor3Motion.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor3Motion.Location = New System.Drawing.Point(354, 19)
        Me.lblMotor3Motion.Name = "lblMotor3Motion"
        Me.lblMotor3Motion.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor3Motion.TabIndex = 385
        '
        'lblMotor4Motion
        '
        Me.lblMotor4Motion.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor4Motion.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor4Motion.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor4Motion.LabelText = "Motor 4"
        Me.lblMotor4Motion.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor4Motion.Location = New System.Drawing.Point(470, 19)
        Me.lblMotor4Motion.Name = "lblMotor4Motion"
        Me.lblMotor4Motion.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor4Motion.TabIndex = 386
        '
        'lblMotor5Motion
        '
        Me.lblMotor5Motion.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblMotor5Motion.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblMotor5Motion.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblMotor5Motion.LabelText = "Motor 5"
        Me.lblMotor5Motion.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMotor5Motion.Location = New System.Drawing.Point(586, 19)
        Me.lblMotor5Motion.Name = "lblMotor5Motion"
        Me.lblMotor5Motion.Size = New System.Drawing.Size(110, 20)
        Me.lblMotor5Motion.TabIndex = 387
        '
        'cboConnectionMethod
        '
        Me.cboConnectionMethod.FormattingEnabled = True
        Me.cboConnectionMethod.Items.AddRange(New Object() {"USB Device 0", "USB Device 1", "USB Device 2", "USB Device 3", "MAMC_0"})
        Me.cboConnectionMethod.Location = New System.Drawing.Point(682, 26)
        Me.cboConnectionMethod.Name = "cboConnectionMethod"
        Me.cboConnectionMethod.Size = New System.Drawing.Size(130, 21)
        Me.cboConnectionMethod.TabIndex = 402
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 939)
        Me.Controls.Add(Me.cboConnectionMethod)
        Me.Controls.Add(Me.grpMotionControl)
        Me.Controls.Add(Me.grpMotorNames)
        Me.Controls.Add(Me.grpControllerPolarities)
        Me.Controls.Add(Me.grpEncoderDivisors)
        Me.Controls.Add(Me.grpMotorVelocities)
        Me.Controls.Add(Me.grpMotorControllers)
        Me.Controls.Add(Me.btnLCDOn)
        Me.Controls.Add(Me.btnLCDOff)
        Me.Controls.Add(Me.txtLCDContrast)
        Me.Controls.Add(Me.lblLCDContrast)
        Me.Controls.Add(Me.hsbLCDContrast)
        Me.Controls.Add(Me.txtLCDBrightness)
        Me.Controls.Add(Me.lblLCDBrightness)
        Me.Controls.Add(Me.hsbLCDBrightness)
        Me.Controls.Add(Me.btnDeviceConnection)
        Me.Controls.Add(Me.statusStrip)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lstStatus)
        Me.Controls.Add(Me.lblMAMCCommand)
        Me.Controls.Add(Me.btnSendMAMCCommand)
        Me.Controls.Add(Me.txtMAMCCommand)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.statusStrip.ResumeLayout(False)
        Me.statusStrip.PerformLayout()
        Me.grpMotorControllers.ResumeLayout(False)
        Me.grpMotorVelocities.ResumeLayout(False)
        Me.grpEncoderDivisors.ResumeLayout(False)
        Me.grpControllerPolarities.ResumeLayout(False)
        Me.grpMotorNames.ResumeLayout(False)
        Me.grpMotorNames.PerformLayout()
        Me.grpMotionControl.ResumeLayout(False)
        CType(Me.numMotor6Motion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMotor5Motion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMotor4Motion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMotor3Motion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMotor2Motion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMotor1Motion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMotor0Motion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
