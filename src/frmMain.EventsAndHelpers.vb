' Event handlers of the main form turn the user's selections into calls on clsMC, which drives the
' motor controller, and helper routines log the USB connection steps in a status list.
' frmMain_Load sets default selections. The button handlers read combo indices, text boxes and
' numeric fields and forward them per control, axis or motor, and each handler catches its own
' exceptions and shows the message and stack trace in a message box. ConnectUSB opens or closes
' the device and reads clsMC.FT_Status after each step. Each step is logged in two calls:
' UpdateStatusListBox mode 0 adds the step name and selects it, then mode 1 adds PASS or FAIL to
' that selected line, so the two must run in that order.
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

	' ------------------------------------------
	' MAMC Control
	' ------------------------------------------

	Private Sub btnLinkMotorControllers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLinkMotorControllers.Click

		Try


			' Control numbers 0 to 5 are the X, Y and Z encoder knobs followed by the X, Y and Z
			' joystick axes; subtracting one makes the first combo entry pass -1 and entry n pass
			' n-1.
			clsMC.LinkControlToMotor(0, cboXEncoderKnobLink.SelectedIndex - 1)
			clsMC.LinkControlToMotor(1, cboYEncoderKnobLink.SelectedIndex - 1)
			clsMC.LinkControlToMotor(2, cboZEncoderKnobLink.SelectedIndex - 1)
			clsMC.LinkControlToMotor(3, cboXJoystickAxisLink.SelectedIndex - 1)
			clsMC.LinkControlToMotor(4, cboYJoystickAxisLink.SelectedIndex - 1)
			clsMC.LinkControlToMotor(5, cboZJoystickAxisLink.SelectedIndex - 1)
		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnSetControllerPolarities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetControllerPolarities.Click

		Try
			Dim bytPolarity(7) As Byte
			bytPolarity(0) = 0
			bytPolarity(1) = 0
			bytPolarity(2) = 0
			bytPolarity(3) = 0
			bytPolarity(4) = 0
			bytPolarity(5) = 0
			bytPolarity(6) = 0
			bytPolarity(7) = 0
			' Each polarity combo set to index 1 contributes its own bit (X knob 1, Y knob 2, Z
			' knob 4, joystick X 8, Y 16, Z 32) and any other index leaves that bit at zero; for
			' example, the X knob and Y joystick at index 1 give 1 Or 16 = 17.
			If cboXEncoderKnobPolarity.SelectedIndex = 1 Then bytPolarity(0) = 1
			If cboYEncoderKnobPolarity.SelectedIndex = 1 Then bytPolarity(1) = 2
			If cboZEncoderKnobPolarity.SelectedIndex = 1 Then bytPolarity(2) = 4
			If cboXJoystickAxisPolarity.SelectedIndex = 1 Then bytPolarity(3) = 8
			If cboYJoystickAxisPolarity.SelectedIndex = 1 Then bytPolarity(4) = 16
			If cboZJoystickAxisPolarity.SelectedIndex = 1 Then bytPolarity(5) = 32
			' Only elements 0 to 5 are combined, so the mask sent lies between 0 and 63.
			clsMC.SetControllerPolarities(bytPolarity(0) Or bytPolarity(1) Or bytPolarity(2) Or bytPolarity(3) Or bytPolarity(4) Or bytPolarity(5))
		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnSendMAMCCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMAMCCommand.Click

		Try
			' The command text goes out exactly as typed, with no validation here.
			clsMC.SendMAMCCommand(txtMAMCCommand.Text, True)

			' Avert focus from control to display control takeover
			AvertControlFocus()

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnSetMotorVelocities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetMotorVelocities.Click

		Try
			' Every motor gets the same acceleration, resolution, slow-zone and separation values;
			' only the speed differs, taken from dblMotorSpeedLimits at that motor's combo index.
			Dim dblMotorAccelerationMax As Double = 2000.0
			Dim dblMotorDecelerationMax As Double = 2000.0
			Dim dblMotorPositionResolutionAbsolute As Double = 0.3125
			Dim dblMotorPositionResolutionRelative As Double = 0.25
			Dim dblMotorPositionSlowZone As Double = 0.075
			Dim dblMotorAccelerationSlowZone As Double = 0.1
			Dim dblMotorDecelerationSlowZone As Double = 10.0
			Dim dblMotorTransverseSeparation As Double = 0.075

			' The calls run in motor order 0 to 6, so if one throws, the Catch ends the handler
			' and the later motors keep their previous settings.
			clsMC.SetMotorPerformance(0, dblMotorAccelerationMax, dblMotorSpeedLimits(cboMotor0Velocity.SelectedIndex), dblMotorPositionResolutionAbsolute, dblMotorPositionResolutionRelative, dblMotorPositionSlowZone, dblMotorAccelerationSlowZone, dblMotorDecelerationSlowZone, dblMotorTransverseSeparation)
			clsMC.SetMotorPerformance(1, dblMotorAccelerationMax, dblMotorSpeedLimits(cboMotor1Velocity.SelectedIndex), dblMotorPositionResolutionAbsolute, dblMotorPositionResolutionRelative, dblMotorPositionSlowZone, dblMotorAccelerationSlowZone, dblMotorDecelerationSlowZone, dblMotorTransverseSeparation)
			clsMC.SetMotorPerformance(2, dblMotorAccelerationMax, dblMotorSpeedLimits(cboMotor2Velocity.SelectedIndex), dblMotorPositionResolutionAbsolute, dblMotorPositionResolutionRelative, dblMotorPositionSlowZone, dblMotorAccelerationSlowZone, dblMotorDecelerationSlowZone, dblMotorTransverseSeparation)
			clsMC.SetMotorPerformance(3, dblMotorAccelerationMax, dblMotorSpeedLimits(cboMotor3Velocity.SelectedIndex), dblMotorPositionResolutionAbsolute, dblMotorPositionResolutionRelative, dblMotorPositionSlowZone, dblMotorAccelerationSlowZone, dblMotorDecelerationSlowZone, dblMotorTransverseSeparation)
			clsMC.SetMotorPerformance(4, dblMotorAccelerationMax, dblMotorSpeedLimits(cboMotor4Velocity.SelectedIndex), dblMotorPositionResolutionAbsolute, dblMotorPositionResolutionRelative, dblMotorPositionSlowZone, dblMotorAccelerationSlowZone, dblMotorDecelerationSlowZone, dblMotorTransverseSeparation)
			clsMC.SetMotorPerformance(5, dblMotorAccelerationMax, dblMotorSpeedLimits(cboMotor5Velocity.SelectedIndex), dblMotorPositionResolutionAbsolute, dblMotorPositionResolutionRelative, dblMotorPositionSlowZone, dblMotorAccelerationSlowZone, dblMotorDecelerationSlowZone, dblMotorTransverseSeparation)
			clsMC.SetMotorPerformance(6, dblMotorAccelerationMax, dblMotorSpeedLimits(cboMotor6Velocity.SelectedIndex), dblMotorPositionResolutionAbsolute, dblMotorPositionResolutionRelative, dblMotorPositionSlowZone, dblMotorAccelerationSlowZone, dblMotorDecelerationSlowZone, dblMotorTransverseSeparation)
		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnSetEncoderDivisors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetEncoderDivisors.Click

		Try
			' All three divisors start at 1, and each Select maps combo index k to 2^k (index 3
			' gives 8, index 10 gives 1024); an index outside 0 to 10, such as -1 with nothing
			' selected, leaves the divisor at 1.
			Dim intEncoderDivisor(2) As Integer
			intEncoderDivisor(0) = 1
			intEncoderDivisor(1) = 1
			intEncoderDivisor(2) = 1
			Select Case cboXAxisEncoderDivisor.SelectedIndex
				Case Is = 0
					intEncoderDivisor(0) = 1
				Case Is = 1
					intEncoderDivisor(0) = 2
				Case Is = 2
					intEncoderDivisor(0) = 4
				Case Is = 3
					intEncoderDivisor(0) = 8
				Case Is = 4
					intEncoderDivisor(0) = 16
				Case Is = 5
					intEncoderDivisor(0) = 32
				Case Is = 6
					intEncoderDivisor(0) = 64
				Case Is = 7
					intEncoderDivisor(0) = 128
				Case Is = 8
					intEncoderDivisor(0) = 256
				Case Is = 9
					intEncoderDivisor(0) = 512
				Case Is = 10
					intEncoderDivisor(0) = 1024
			End Select
			Select Case cboYAxisEncoderDivisor.SelectedIndex
				Case Is = 0
					intEncoderDivisor(1) = 1
				Case Is = 1
					intEncoderDivisor(1) = 2
				Case Is = 2
					intEncoderDivisor(1) = 4
				Case Is = 3
					intEncoderDivisor(1) = 8
				Case Is = 4
					intEncoderDivisor(1) = 16
				Case Is = 5
					intEncoderDivisor(1) = 32
				Case Is = 6
					intEncoderDivisor(1) = 64
				Case Is = 7
					intEncoderDivisor(1) = 128
				Case Is = 8
					intEncoderDivisor(1) = 256
				Case Is = 9
					intEncoderDivisor(1) = 512
				Case Is = 10
					intEncoderDivisor(1) = 1024
			End Select
			Select Case cboZAxisEncoderDivisor.SelectedIndex
				Case Is = 0
					intEncoderDivisor(2) = 1
				Case Is = 1
					intEncoderDivisor(2) = 2
				Case Is = 2
					intEncoderDivisor(2) = 4
				Case Is = 3
					intEncoderDivisor(2) = 8
				Case Is = 4
					intEncoderDivisor(2) = 16
				Case Is = 5
					intEncoderDivisor(2) = 32
				Case Is = 6
					intEncoderDivisor(2) = 64
				Case Is = 7
					intEncoderDivisor(2) = 128
				Case Is = 8
					intEncoderDivisor(2) = 256
				Case Is = 9
					intEncoderDivisor(2) = 512
				Case Is = 10
					intEncoderDivisor(2) = 1024
			End Select
			' Encoder numbers 0, 1 and 2 take the X, Y and Z divisors in that order.
			clsMC.SetEncoderCharacteristics(0, intEncoderDivisor(0))
			clsMC.SetEncoderCharacteristics(1, intEncoderDivisor(1))
			clsMC.SetEncoderCharacteristics(2, intEncoderDivisor(2))
		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	''' <summary>
	''' Changing the connection method opens nothing; ConnectUSB reads this combo only when it
	''' connects.
	''' </summary>
	Private Sub cboConnectionMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConnectionMethod.SelectedIndexChanged

		Try

			' Avert focus from control to display control takeover
			AvertControlFocus()

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub cboMotor0VelocityRange_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

		Try

			' Avert focus from control to display control takeover
			AvertControlFocus()

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub cboXEncoderKnobDivisor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

		Try

			' Avert focus from control to display control takeover
			AvertControlFocus()

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	''' <summary>
	''' The Closing handler disconnects through ConnectUSB so the close attempt is logged like any
	''' other. Its return value is ignored and e.Cancel is never set, so the form closes even if the
	''' disconnect fails.
	''' </summary>
	Private Sub frmMain_Close(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

		Try

			' dispose of any connection existing
			Me.ConnectUSB(enumDeviceConnectionStatus.Disconnect)

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		Try

			' set strings based on project information inherited from Project-> Properties -> Application -> Information
			Dim frmInfo As New AssemblyInfo
			' The window title comes from the assembly's Title attribute through AssemblyInfo.
			Me.Text = frmInfo.Title

			' set combo boxes with first entry selected
			cboConnectionMethod.SelectedIndex = 0
			' At index 0 each link combo makes btnLinkMotorControllers pass -1 for its control.
			cboXEncoderKnobLink.SelectedIndex = 0
			cboYEncoderKnobLink.SelectedIndex = 0
			cboZEncoderKnobLink.SelectedIndex = 0
			cboXJoystickAxisLink.SelectedIndex = 0
			cboYJoystickAxisLink.SelectedIndex = 0
			cboZJoystickAxisLink.SelectedIndex = 0
			' At index 0 each polarity combo leaves its bit clear, so the default mask is 0.
			cboXEncoderKnobPolarity.SelectedIndex = 0
			cboYEncoderKnobPolarity.SelectedIndex = 0
			cboZEncoderKnobPolarity.SelectedIndex = 0
			cboXJoystickAxisPolarity.SelectedIndex = 0
			cboYJoystickAxisPolarity.SelectedIndex = 0
			cboZJoystickAxisPolarity.SelectedIndex = 0
			' Index 10 makes btnSetEncoderDivisors send a divisor of 1024 for each axis.
			cboXAxisEncoderDivisor.SelectedIndex = 10
			cboYAxisEncoderDivisor.SelectedIndex = 10
			cboZAxisEncoderDivisor.SelectedIndex = 10
			' Each motor starts at entry 0 of dblMotorSpeedLimits.
			cboMotor0Velocity.SelectedIndex = 0
			cboMotor1Velocity.SelectedIndex = 0
			cboMotor2Velocity.SelectedIndex = 0
			cboMotor3Velocity.SelectedIndex = 0
			cboMotor4Velocity.SelectedIndex = 0
			cboMotor5Velocity.SelectedIndex = 0
			cboMotor6Velocity.SelectedIndex = 0

			' Avert focus from control to label control takeover
			AvertControlFocus()

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub hsbLCDBrightness_EndScroll() Handles hsbLCDBrightness.EndScroll

		Try

			' Both values are sent together on each end of scroll, so releasing either bar also
			' resends the other bar's current value.
			clsMC.SetLCDBrightnessContrast(CInt(hsbLCDBrightness.Value), CInt(hsbLCDContrast.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub hsbLCDBrightness_Scroll() Handles hsbLCDBrightness.Scroll

		Try

			' While the bar is dragged, only the text box follows it; the device is updated once,
			' on EndScroll.
			txtLCDBrightness.Text = CStr(CInt(hsbLCDBrightness.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub hsbLCDContrast_EndScroll() Handles hsbLCDContrast.EndScroll

		Try

			' This matches the brightness EndScroll call, so the device always receives the
			' current pair from both bars.
			clsMC.SetLCDBrightnessContrast(CInt(hsbLCDBrightness.Value), CInt(hsbLCDContrast.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub hsbLCDContrast_Scroll() Handles hsbLCDContrast.Scroll

		Try

			txtLCDContrast.Text = CStr(CInt(hsbLCDContrast.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnSetMotorNames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetMotorNames.Click

		Try

			' Motors 0 to 6 take their names from the matching text boxes, in order. If one call
			' throws, later motors keep their old names.
			clsMC.SetMotorID(0, txtMotor0Name.Text)
			clsMC.SetMotorID(1, txtMotor1Name.Text)
			clsMC.SetMotorID(2, txtMotor2Name.Text)
			clsMC.SetMotorID(3, txtMotor3Name.Text)
			clsMC.SetMotorID(4, txtMotor4Name.Text)
			clsMC.SetMotorID(5, txtMotor5Name.Text)
			clsMC.SetMotorID(6, txtMotor6Name.Text)

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor0Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor0Absolute.Click

		Try

			' CInt rounds a fractional field value to the nearest integer, with ties going to the
			' even number (2.5 gives 2, 3.5 gives 4).
			clsMC.MoveMotorAbsolute(0, CInt(numMotor0Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor0Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor0Relative.Click

		Try

			' The same numeric field serves both the absolute and the relative button for each
			' motor, so its value is a target in one case and an offset in the other.
			clsMC.MoveMotorRelative(0, CInt(numMotor0Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor1Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor1Absolute.Click

		Try

			clsMC.MoveMotorAbsolute(1, CInt(numMotor1Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor1Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor1Relative.Click

		Try

			clsMC.MoveMotorRelative(1, CInt(numMotor1Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor2Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor2Absolute.Click

		Try

			clsMC.MoveMotorAbsolute(2, CInt(numMotor2Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor2Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor2Relative.Click

		Try

			clsMC.MoveMotorRelative(2, CInt(numMotor2Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor3Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor3Absolute.Click

		Try

			clsMC.MoveMotorAbsolute(3, CInt(numMotor3Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor3Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor3Relative.Click

		Try

			clsMC.MoveMotorRelative(3, CInt(numMotor3Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor4Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor4Absolute.Click

		Try

			clsMC.MoveMotorAbsolute(4, CInt(numMotor4Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor4Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor4Relative.Click

		Try

			clsMC.MoveMotorRelative(4, CInt(numMotor4Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor5Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor5Absolute.Click

		Try

			clsMC.MoveMotorAbsolute(5, CInt(numMotor5Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor5Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor5Relative.Click

		Try

			clsMC.MoveMotorRelative(5, CInt(numMotor5Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor6Absolute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor6Absolute.Click

		Try

			clsMC.MoveMotorAbsolute(6, CInt(numMotor6Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub btnMotor6Relative_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMotor6Relative.Click

		Try

			clsMC.MoveMotorRelative(6, CInt(numMotor6Motion.Value))

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	' ------------------------------------------
	' Helper Functions
	' ------------------------------------------

	Private Sub AvertControlFocus()

		' The handlers call this after the user changes a selection or sends a command, so focus
		' leaves the input control and rests on the status label.
		Try

			' susceptible user controls having focus during status update are cboConnectionMethod, txtSerialNumber, cboBaudRate, lstStatus

			' select a mostly benign control to get focus
			lblStatus.Select()

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Private Sub ChangeButtonColor(ByVal strMode As String, ByRef btn As dragonGB.dragonGB)

		' modify colors used for toggle button to reflect the state of the toggle switch

		Try
			' change background color of toggle button to show active mode
			Select Case strMode
				' "ON" sets a fixed light-to-mid green gradient, "OFF" restores the stored
				' buttonGradientColor1 and buttonGradientColor2, and any other string leaves the
				' button unchanged.
				Case Is = "ON"
					' set background gradient color 1 to Color
					btn.ButtonGradientColor1 = Color.FromArgb(255, 199, 255, 203)
					' set background gradient color 2 to Color
					btn.ButtonGradientColor2 = Color.FromArgb(255, 120, 206, 138)
				Case Is = "OFF"
					' set background gradient color 1 to Color
					btn.ButtonGradientColor1 = buttonGradientColor1
					' set background gradient color 2 to Color
					btn.ButtonGradientColor2 = buttonGradientColor2
			End Select
		Catch Ex As Exception
			' The mode string is added to the message so the failing case can be identified.
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace & vbNewLine & "Case Is = " & strMode)
		End Try

	End Sub

	''' <summary>
	''' Returns 0 when the open or close reports FT_OK and 1 otherwise. A mode that is neither
	''' Connect nor Disconnect returns 0, and if an exception is caught the function returns
	''' Integer's default, which is also 0.
	''' </summary>
	Private Function ConnectUSB(ByVal mode As Integer) As Integer

		Try
			Dim intStatus As Integer = 0

			Select Case mode
				
				' The button text and colour revert only on success; after a failed close, the
				' button still reads Disconnect and stays green.
				Case enumDeviceConnectionStatus.Disconnect
					
					clsMC.Close_USB_Device()
					UpdateStatusListBox(0, "Disconnect")
					' FT_OK is taken as success; every other status counts as FAIL.
					If clsMC.FT_Status = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then
						UpdateStatusListBox(1, "PASS")
						intStatus = 0
						btnDeviceConnection.ButtonText = "Connect"
						ChangeButtonColor("OFF", btnDeviceConnection)
					Else
						UpdateStatusListBox(1, "FAIL")
						intStatus = 1
					End If

				Case enumDeviceConnectionStatus.Connect
					
					Select Case cboConnectionMethod.SelectedIndex
						' Indices 0 to 3 open the device at that index, and index 4 opens it by
						' the selected item's text used as its description; any other index makes
						' no open call, and the check below reads whatever status clsMC reports.
						Case 0, 1, 2, 3
							clsMC.Open_USB_Device_By_Index(cboConnectionMethod.SelectedIndex)
						Case 4
							clsMC.Open_USB_Device_By_Description(CStr(cboConnectionMethod.SelectedItem))
					End Select
					UpdateStatusListBox(0, "Connect")
					If clsMC.FT_Status = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then
						UpdateStatusListBox(1, "PASS")
						intStatus = 0
						' On success the same button becomes the disconnect control and turns
						' green.
						btnDeviceConnection.ButtonText = "Disconnect"
						ChangeButtonColor("ON", btnDeviceConnection)
					Else
						UpdateStatusListBox(1, "FAIL")
						intStatus = 1
					End If

					'Reset.
					clsMC.Reset_USB_Device()
					' The reset and both purges run whether or not the open passed. Their results
					' are only logged and never change intStatus, so the return value reflects the
					' open alone.
					UpdateStatusListBox(0, "Reset")
					If clsMC.FT_Status = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then
						UpdateStatusListBox(1, "PASS")
					Else
						UpdateStatusListBox(1, "FAIL")
					End If

					'Input buffer purge
					clsMC.Purge_USB_Device_In()
					UpdateStatusListBox(0, "Input purge")
					If clsMC.FT_Status = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then
						UpdateStatusListBox(1, "PASS")
					Else
						UpdateStatusListBox(1, "FAIL")
					End If

					'Output buffer purge
					clsMC.Purge_USB_Device_Out()
					UpdateStatusListBox(0, "Output purge")
					If clsMC.FT_Status = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then
						UpdateStatusListBox(1, "PASS")
					Else
						UpdateStatusListBox(1, "FAIL")
					End If

			End Select

			Return intStatus

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Function

	''' <summary>
	''' Mode 0 appends strText as a new line and selects it. Mode 1 pads the selected line's text
	''' with dots to 87 characters, adds strText, and writes the result over the last line. Any
	''' other mode only repaints the list.
	''' </summary>
	Public Sub UpdateStatusListBox(ByVal mode As Integer, ByVal strText As String)

		Try
			Dim strItem As String
			Dim intPad As Integer

			Select Case mode
				
				Case Is = 0

					lstStatus.Items.Add(strText)
					' Selecting the new line is what lets mode 1 find it through SelectedItem.
					lstStatus.SelectedIndex = lstStatus.Items.Count - 1

				Case Is = 1

					' If mode 1 runs before any line exists or is selected, SelectedItem is
					' Nothing and ToString throws a NullReferenceException, which the Catch shows.
					strItem = lstStatus.SelectedItem.ToString
					intPad = 87
					' For example, "Connect" has 7 characters, so 80 dots are added before "PASS".
					' Text already 87 characters or longer gets no dots, and the result replaces
					' the last line, which is the selected one only when mode 0 ran just before.
					lstStatus.Items(lstStatus.Items.Count - 1) = strItem.PadRight(intPad, "."c) & strText

			End Select

			' Refresh repaints at once so each step appears while ConnectUSB is still working on
			' the same thread.
			lstStatus.Refresh()

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

	Public Sub UpdateStatusStripLabel(ByVal objData As Object)

		Try

			' CStr converts numbers and other convertible values to text; a value with no
			' conversion throws an InvalidCastException, which the Catch shows.
			statusStripLabel.Text = CStr(objData)

		Catch Ex As Exception
			MsgBox(Ex.Message & vbNewLine & Ex.StackTrace)
		End Try

	End Sub

End Class
