' Declares the main window of a controller program as a designer-generated partial form, with one
' field per control for sending MAMC commands, connecting the device, setting LCD brightness and
' contrast, linking encoder knobs and joystick axes, and choosing motor velocities, encoder
' divisors and polarities. Further fields cover naming and moving seven motors. The form also
' keeps per-window state: a clsMAMC instance bound to this form, a table of motor speed limits and
' a two-value connection enum. Construction runs InitializeComponent, and Dispose releases the
' components container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets Handles clauses bind to its control, and if a field is
    ''' reassigned, Visual Basic moves those handlers from the old control to the new one. Replace a
    ''' control through its field, not beside it, or its handlers stay on the old instance.
    ''' </summary>
    Friend WithEvents lstStatus As System.Windows.Forms.ListBox
    Friend WithEvents lblStatus As dragonGL.dragonGL
    Friend WithEvents btnSendMAMCCommand As dragonGB.dragonGB
    Friend WithEvents lblMAMCCommand As dragonGL.dragonGL
    Friend WithEvents txtMAMCCommand As System.Windows.Forms.TextBox
    Friend WithEvents statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents statusStripLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnDeviceConnection As dragonGB.dragonGB
    ''' <summary>
    ''' Brightness and contrast each get a dragonHSB field paired with a TextBox and a dragonGL
    ''' field, so any change to one setting's trio usually needs the matching change to the other.
    ''' </summary>
    Friend WithEvents hsbLCDBrightness As dragonHSB.dragonHSB
    Friend WithEvents lblLCDBrightness As dragonGL.dragonGL
    Friend WithEvents txtLCDBrightness As System.Windows.Forms.TextBox
    Friend WithEvents txtLCDContrast As System.Windows.Forms.TextBox
    Friend WithEvents lblLCDContrast As dragonGL.dragonGL
    Friend WithEvents hsbLCDContrast As dragonHSB.dragonHSB
    Friend WithEvents btnLCDOff As dragonGB.dragonGB
    Friend WithEvents btnLCDOn As dragonGB.dragonGB
    ''' <summary>
    ''' Each of the X, Y and Z axes has one ComboBox for its encoder knob link and one for its
    ''' joystick axis link, six link selectors in all.
    ''' </summary>
    Friend WithEvents btnLinkMotorControllers As dragonGB.dragonGB
    Friend WithEvents lblXEncoderKnobLink As dragonGL.dragonGL
    Friend WithEvents cboXEncoderKnobLink As System.Windows.Forms.ComboBox
    Friend WithEvents cboYEncoderKnobLink As System.Windows.Forms.ComboBox
    Friend WithEvents lblYEncoderKnobLink As dragonGL.dragonGL
    Friend WithEvents cboZEncoderKnobLink As System.Windows.Forms.ComboBox
    Friend WithEvents lblZEncoderKnobLink As dragonGL.dragonGL
    Friend WithEvents cboZJoystickAxisLink As System.Windows.Forms.ComboBox
    Friend WithEvents lblZJoystickAxisLink As dragonGL.dragonGL
    Friend WithEvents cboYJoystickAxisLink As System.Windows.Forms.ComboBox
    Friend WithEvents lblYJoystickAxisLink As dragonGL.dragonGL
    Friend WithEvents cboXJoystickAxisLink As System.Windows.Forms.ComboBox
    Friend WithEvents lblXJoystickAxisLink As dragonGL.dragonGL
    ''' <summary>
    ''' There is one velocity ComboBox for each motor index from 0 through 6, seven in all, declared
    ''' here from 6 down to 0.
    ''' </summary>
    Friend WithEvents cboMotor6Velocity As System.Windows.Forms.ComboBox
    Friend WithEvents lblMotor6Velocity As dragonGL.dragonGL
    Friend WithEvents cboMotor5Velocity As System.Windows.Forms.ComboBox
    Friend WithEvents lblMotor5Velocity As dragonGL.dragonGL
    Friend WithEvents cboMotor4Velocity As System.Windows.Forms.ComboBox
    Friend WithEvents lblMotor4Velocity As dragonGL.dragonGL
    Friend WithEvents cboMotor3Velocity As System.Windows.Forms.ComboBox
    Friend WithEvents lblMotor3Velocity As dragonGL.dragonGL
    Friend WithEvents cboMotor2Velocity As System.Windows.Forms.ComboBox
    Friend WithEvents lblMotor2Velocity As dragonGL.dragonGL
    Friend WithEvents cboMotor1Velocity As System.Windows.Forms.ComboBox
    Friend WithEvents lblMotor1Velocity As dragonGL.dragonGL
    Friend WithEvents cboMotor0Velocity As System.Windows.Forms.ComboBox
    Friend WithEvents lblMotor0Velocity As dragonGL.dragonGL
    Friend WithEvents btnSetMotorVelocities As dragonGB.dragonGB
    ''' <summary>
    ''' There is one encoder divisor ComboBox per axis, X, Y and Z, set together by
    ''' btnSetEncoderDivisors.
    ''' </summary>
    Friend WithEvents cboZAxisEncoderDivisor As System.Windows.Forms.ComboBox
    Friend WithEvents lblZAxisEncoderDivisor As dragonGL.dragonGL
    Friend WithEvents cboYAxisEncoderDivisor As System.Windows.Forms.ComboBox
    Friend WithEvents lblYAxisEncoderDivisor As dragonGL.dragonGL
    Friend WithEvents cboXAxisEncoderDivisor As System.Windows.Forms.ComboBox
    Friend WithEvents lblXAxisEncoderDivisor As dragonGL.dragonGL
    Friend WithEvents btnSetEncoderDivisors As dragonGB.dragonGB
    Friend WithEvents grpMotorControllers As System.Windows.Forms.GroupBox
    Friend WithEvents grpMotorVelocities As System.Windows.Forms.GroupBox
    Friend WithEvents grpEncoderDivisors As System.Windows.Forms.GroupBox
    Friend WithEvents grpControllerPolarities As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The polarity group mirrors the link selectors: one ComboBox per axis for the encoder knob
    ''' and one per axis for the joystick, six in all.
    ''' </summary>
    Friend WithEvents lblXJoystickAxisPolarity As dragonGL.dragonGL
    Friend WithEvents btnSetControllerPolarities As dragonGB.dragonGB
    Friend WithEvents lblXEncoderPolarity As dragonGL.dragonGL
    Friend WithEvents cboXEncoderKnobPolarity As System.Windows.Forms.ComboBox
    Friend WithEvents lblYEncoderPolarity As dragonGL.dragonGL
    Friend WithEvents cboYEncoderKnobPolarity As System.Windows.Forms.ComboBox
    Friend WithEvents lblZEncoderPolarity As dragonGL.dragonGL
    Friend WithEvents cboZEncoderKnobPolarity As System.Windows.Forms.ComboBox
    Friend WithEvents cboXJoystickAxisPolarity As System.Windows.Forms.ComboBox
    Friend WithEvents lblYJoystickAxisPolarity As dragonGL.dragonGL
    Friend WithEvents cboYJoystickAxisPolarity As System.Windows.Forms.ComboBox
    Friend WithEvents lblZJoystickAxisPolarity As dragonGL.dragonGL
    Friend WithEvents cboZJoystickAxisPolarity As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Seven name TextBoxes, txtMotor0Name through txtMotor6Name, share a single btnSetMotorNames.
    ''' </summary>
    Friend WithEvents grpMotorNames As System.Windows.Forms.GroupBox
    Friend WithEvents lblMotor6Name As dragonGL.dragonGL
    Friend WithEvents btnSetMotorNames As dragonGB.dragonGB
    Friend WithEvents lblMotor0Name As dragonGL.dragonGL
    Friend WithEvents lblMotor1Name As dragonGL.dragonGL
    Friend WithEvents lblMotor2Name As dragonGL.dragonGL
    Friend WithEvents lblMotor3Name As dragonGL.dragonGL
    Friend WithEvents lblMotor4Name As dragonGL.dragonGL
    Friend WithEvents lblMotor5Name As dragonGL.dragonGL
    Friend WithEvents txtMotor6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtMotor0Name As System.Windows.Forms.TextBox
    Friend WithEvents grpMotionControl As System.Windows.Forms.GroupBox
    Friend WithEvents lblMotor6Motion As dragonGL.dragonGL
    Friend WithEvents lblMotor0Motion As dragonGL.dragonGL
    Friend WithEvents lblMotor1Motion As dragonGL.dragonGL
    Friend WithEvents lblMotor2Motion As dragonGL.dragonGL
    Friend WithEvents lblMotor3Motion As dragonGL.dragonGL
    Friend WithEvents lblMotor4Motion As dragonGL.dragonGL
    Friend WithEvents lblMotor5Motion As dragonGL.dragonGL
    ''' <summary>
    ''' Each motor index from 0 through 6 has one NumericUpDown and an Absolute and Relative button
    ''' pair, which makes seven inputs and fourteen buttons.
    ''' </summary>
    Friend WithEvents numMotor6Motion As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMotor5Motion As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMotor4Motion As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMotor3Motion As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMotor2Motion As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMotor1Motion As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMotor0Motion As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnMotor0Absolute As dragonGB.dragonGB
    Friend WithEvents btnMotor0Relative As dragonGB.dragonGB
    Friend WithEvents btnMotor6Relative As dragonGB.dragonGB
    Friend WithEvents btnMotor6Absolute As dragonGB.dragonGB
    Friend WithEvents btnMotor5Relative As dragonGB.dragonGB
    Friend WithEvents btnMotor5Absolute As dragonGB.dragonGB
    Friend WithEvents btnMotor4Relative As dragonGB.dragonGB
    Friend WithEvents btnMotor4Absolute As dragonGB.dragonGB
    Friend WithEvents btnMotor3Relative As dragonGB.dragonGB
    Friend WithEvents btnMotor3Absolute As dragonGB.dragonGB
    Friend WithEvents btnMotor2Relative As dragonGB.dragonGB
    Friend WithEvents btnMotor2Absolute As dragonGB.dragonGB
    Friend WithEvents btnMotor1Relative As dragonGB.dragonGB
    Friend WithEvents btnMotor1Absolute As dragonGB.dragonGB
    Friend WithEvents cboConnectionMethod As System.Windows.Forms.ComboBox

#End Region

#Region "Variables"

    ''' <summary>
    ''' These colors are instance fields with initializers, so every new frmMain starts with White
    ''' then LightGray, whatever an earlier window changed them to.
    ''' </summary>
    Private buttonGradientColor1 As System.Drawing.Color = System.Drawing.Color.White
    Private buttonGradientColor2 As System.Drawing.Color = System.Drawing.Color.LightGray

    ''' <summary>
    ''' The field initializer runs after the implicit base constructor call but before
    ''' InitializeComponent in Sub New. clsMAMC therefore receives this form while every control
    ''' field above is still Nothing.
    ''' </summary>
    Private clsMC As New clsMAMC(Me)

    ''' <summary>
    ''' The eight limits double at each step, so index i holds 100 times 2 to the power i. For
    ''' example, index 3 gives 100 × 8 = 800.0 and index 7 gives 12800.0. Valid indexes run from 0
    ''' to 7.
    ''' </summary>
    Private dblMotorSpeedLimits() As Double = {100.0, 200.0, 400.0, 800.0, 1600.0, 3200.0, 6400.0, 12800.0}

    ''' <summary>
    ''' The modes of ConnectUSB.
    ''' </summary>
    Private Enum enumDeviceConnectionStatus
        ''' <summary>
        ''' The explicit values let an Integer 0 or 1 convert straight to Disconnect or Connect, and
        ''' they keep the mapping stable if members are reordered.
        ''' </summary>
        Disconnect = 0
        Connect = 1
    End Enum

#End Region 'Variables

    ''' <summary>
    ''' Initialization order matters here: base constructor, then field initializers such as clsMC,
    ''' then InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. On the finalizer path only
        ' the base call runs. The Nothing check covers a form that never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths so the form's own handle and resources are released
        ' whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
