''' <summary>
''' Drives a motion controller over the USB connection inherited from FTDIUSBDevice by turning each
''' request into a short text command. Each command method joins a two-letter code from the nested
''' Cmd structure and its arguments with single spaces, then hands the text to SendMAMCCommand.
''' SendMAMCCommand encodes it as ASCII with a trailing carriage return, writes it, and logs it on
''' the main form. Every caller here passes True, so one reply is read after each command and shown
''' in the form's status strip. Exceptions in any method end in a message box and are never passed
''' to the caller.
''' </summary>
Public Class clsMAMC
    Inherits FTDIUSBDevice


    ''' <summary>
    ''' The form that receives the command log and device replies; set only in the constructor and
    ''' used on every send.
    ''' </summary>
    Private clsFrmMain As frmMain
    ''' <summary>
    ''' Bytes of the most recent command, carriage return included, replaced on each send; "V?"
    ''' becomes three bytes, the last being 13.
    ''' </summary>
    Public CommandBuffer() As Byte
    ''' <summary>
    ''' Rounds to exactly four decimal places, so 0.00004 becomes "0.0000" and 12.34567 becomes
    ''' "12.3457". The decimal separator is always ".", whatever the current culture.
    ''' </summary>
    Private Function FormatLength(ByVal data As Double)
        Try
            Return data.ToString("0.0000", System.Globalization.CultureInfo.InvariantCulture)

        Catch ex As Exception
            ' If formatting throws, the error is shown and "0" is returned, so the command is
            ' still built and sent with that field as "0".
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
            Return "0"
        End Try
    End Function

    ''' <summary>
    ''' Sends the code with no arguments; the version is only displayed in the status strip by
    ''' SendMAMCCommand, not returned.
    ''' </summary>
    Public Sub GetFirmwareVersion()
        Try
            Dim strCommandBuffer As String
            strCommandBuffer = Cmd.GetFirmwareVersion
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub InitializeMotor(ByVal motorSelect As Integer)
        Try
            Dim strCommandBuffer As String
            ' CStr gives plain decimal digits, so motor 3 produces "Ir 3".
            strCommandBuffer = (Cmd.InitializeMotor + " " + CStr(motorSelect))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Despite the question-like name nothing is returned; the device's answer only reaches the
    ''' status strip.
    ''' </summary>
    Public Sub IsMotorMalfunctioning(ByVal motorSelect As Integer)
        Try
            Dim strCommandBuffer As String
            strCommandBuffer = (Cmd.IsMotorMalfunctioning + " " + CStr(motorSelect))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub IsMotorMoving(ByVal motorSelect As Integer)
        Try
            Dim strCommandBuffer As String
            strCommandBuffer = (Cmd.IsMotorMoving + " " + CStr(motorSelect))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub LinkControlToMotor(ByVal controlSelect As Integer, ByVal motorSelect As Integer)
        Try
            Dim strCommandBuffer As String
            ' The control number comes before the motor number, so control 1 and motor 2 give "Li
            ' 1 2".
            strCommandBuffer = (Cmd.LinkControlToMotor + " " + CStr(controlSelect) + " " + CStr(motorSelect))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub MoveMotorAbsolute(ByVal motorSelect As Integer, ByVal position As Integer)
        Try
            Dim strCommandBuffer As String
            ' The target is sent as a whole number, so motor 1 to position 5000 gives "Ra 1 5000".
            strCommandBuffer = (Cmd.MoveMotorAbsolute + " " + CStr(motorSelect) + " " + CStr(position))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub MoveMotorRelative(ByVal motorSelect As Integer, ByVal distance As Integer)
        Try
            Dim strCommandBuffer As String
            ' A negative distance keeps its minus sign, so motor 2 by -200 gives "Rb 2 -200".
            strCommandBuffer = (Cmd.MoveMotorRelative + " " + CStr(motorSelect) + " " + CStr(distance))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub New(ByVal frm As frmMain)
        Try
            ' Only the form reference is stored here; SendMAMCCommand depends on it for all
            ' logging and display.
            clsFrmMain = frm
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try

    End Sub

    Public Sub ReadFullMotorStatus(ByVal motorSelect As Integer)
        Try
            Dim strCommandBuffer As String
            strCommandBuffer = (Cmd.ReadFullMotorStatus + " " + CStr(motorSelect))
            ' As with the other read commands, the status text is shown, not parsed or returned.
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub ReadMotorPerformance(ByVal motorSelect As Integer)
        Try
            Dim strCommandBuffer As String
            strCommandBuffer = (Cmd.ReadMotorPerformance + " " + CStr(motorSelect))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub ReadMotorPosition(ByVal motorSelect As Integer)
        Try
            Dim strCommandBuffer As String
            strCommandBuffer = (Cmd.ReadMotorPosition + " " + CStr(motorSelect))
            ' The position reply is shown in the status strip as text; callers that need the
            ' number have nothing returned to them here.
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try

    End Sub

    Public Sub SetControllerPolarities(ByVal polarity As Integer)
        Try
            Dim strCommandBuffer As String
            ' One value covers the controller's polarities, so polarity 1 gives "Fe 1".
            strCommandBuffer = (Cmd.SetControllerPolarities + " " + CStr(polarity))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub SetEncoderCharacteristics(ByVal encoderSelect As Integer, ByVal divideFactor As Integer)
        Try
            Dim strCommandBuffer As String
            ' The encoder number precedes its divide factor, so encoder 2 divided by 4 gives "Er 2
            ' 4".
            strCommandBuffer = (Cmd.SetEncoderCharacteristics + " " + CStr(encoderSelect) + " " + CStr(divideFactor))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub SetLCDBrightnessContrast(ByVal brightness As Integer, ByVal contrast As Integer)
        Try
            Dim strCommandBuffer As String
            ' Brightness is sent before contrast, so 50 and 30 give "Dy 50 30".
            strCommandBuffer = (Cmd.SetLCDBrightnessContrast + " " + CStr(brightness) + " " + CStr(contrast))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub SetMotorID(ByVal motorSelect As Integer, ByVal motorName As String)
        Try
            Dim strCommandBuffer As String
            ' The name is appended unchanged, so a space inside it adds an extra field, and
            ' non-ASCII characters become "?" when SendMAMCCommand encodes the command as ASCII.
            strCommandBuffer = (Cmd.SetMotorID + " " + CStr(motorSelect) + " " + motorName)
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub SetMotorPerformance(ByVal motorSelect As Integer, ByVal acceleration As Double, _
                                    ByVal speedLimit As Double, _
                                    ByVal encoderTicksPerMicroStep As Double, _
                                    ByVal micronsPerEncoderTick As Double, _
                                    ByVal staticTolerance As Double, _
                                    ByVal disableTime As Double, _
                                    ByVal failureDistance As Double, _
                                    ByVal dynamicTolerance As Double)
        Try
            Dim strCommandBuffer As String

            ' Each field is space-separated with four decimals. For example, motor 2 with
            ' acceleration 1.5 and speed limit 10 starts "Mn 2 1.5000 10.0000", followed by six
            ' more fields.
            strCommandBuffer = Cmd.SetMotorPerformance + " " + CStr(motorSelect) + " " _
            & Me.FormatLength(acceleration) & " " _
            & Me.FormatLength(speedLimit) & " " _
            & Me.FormatLength(encoderTicksPerMicroStep) & " " _
            & Me.FormatLength(micronsPerEncoderTick) & " " _
            & Me.FormatLength(staticTolerance) & " " _
            & Me.FormatLength(disableTime) & " " _
            & Me.FormatLength(failureDistance) & " " _
            & Me.FormatLength(dynamicTolerance)
            ' The eight values follow the parameter order, so swapping two arguments sends each
            ' value in the other's field.
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the command, ended by a carriage return, to the device and logs it in the status list
    ''' with PASS or FAIL. When readResponse is True, what the device sent back goes to the status
    ''' strip.
    ''' </summary>
    Public Sub SendMAMCCommand(ByVal command As String, ByVal readResponse As Boolean)
        Try
            ' Only a carriage return ends the command, with no line feed.
            CommandBuffer = System.Text.Encoding.ASCII.GetBytes(command + vbCr)
            Me.Write_USB_Device(CommandBuffer)
            clsFrmMain.DelegateUpdateStatusListBox(0, command)
            ' FT_Status is inherited state left by Write_USB_Device, so PASS or FAIL reports that
            ' write; the command text is logged first, so its result follows it in the list.
            If FT_Status = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then
                clsFrmMain.DelegateUpdateStatusListBox(1, "PASS")
            Else
                clsFrmMain.DelegateUpdateStatusListBox(1, "FAIL")
            End If
            If readResponse Then
                ' Reading happens only after the write and its logging; Trim removes leading and
                ' trailing whitespace, such as carriage returns, before display.
                clsFrmMain.DelegateUpdateStatusStripLabel(Me.Read_USB_Device().Trim())
            End If
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    Public Sub SetStepDirEnablePolarities(ByVal motorSelect As Integer, ByVal stepPolarity As Integer, _
                                            ByVal dirPolarity As Integer, ByVal enablePolarity As Integer)

        Try
            Dim strCommandBuffer As String
            ' Fields go motor, step, direction, enable, so motor 1 with polarities 0, 1, 0 gives
            ' "Fr 1 0 1 0".
            strCommandBuffer = (Cmd.SetStepDirEnablePolarities + " " + CStr(motorSelect) + " " + CStr(stepPolarity) + " " + CStr(dirPolarity) + " " + CStr(enablePolarity))
            Me.SendMAMCCommand(strCommandBuffer, True)
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try


    End Sub

    ''' <summary>
    ''' Holds the command codes as constants, which the methods read as Cmd members without creating
    ''' an instance.
    ''' </summary>
    Public Structure Cmd
        Private Header As Integer

        ''' <summary>
        ''' The only code sent with no arguments after it.
        ''' </summary>
        Public Const GetFirmwareVersion As String = "V?"
        Public Const InitializeMotor As String = "Ir"
        Public Const IsMotorMalfunctioning As String = "Sb"
        Public Const IsMotorMoving As String = "Si"
        Public Const LinkControlToMotor As String = "Li"
        Public Const MoveMotorAbsolute As String = "Ra"
        Public Const MoveMotorRelative As String = "Rb"
        Public Const ReadFullMotorStatus As String = "Sr"
        Public Const ReadMotorPerformance As String = "Mo"
        Public Const ReadMotorPosition As String = "Rn"
        Public Const SetControllerPolarities As String = "Fe"
        Public Const SetEncoderCharacteristics As String = "Er"
        Public Const SetLCDBrightnessContrast As String = "Dy"
        Public Const SetMotorID As String = "Md"
        Public Const SetMotorPerformance As String = "Mn"
        Public Const SetStepDirEnablePolarities As String = "Fr"
    End Structure

End Class
