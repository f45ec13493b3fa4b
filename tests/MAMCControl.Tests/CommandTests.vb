''' <summary>
''' Drives a frmMain through the FormDriver helpers and checks which commands each control sends, by
''' reading the status list lines that end in PASS or FAIL. Most tests connect as MAMC_0, change
''' form fields, click one button and compare the whole expected list, so an extra, missing or
''' reordered command fails them. Lines skips the four connection steps unless told otherwise. The
''' last test calls clsMAMC directly and also checks the bytes of the last command.
''' </summary>
Public Class CommandTests

    <Fact>
    Public Sub TypedCommandReachesTheDeviceAndTheReplyShows()
        Using f As frmMain = OpenForm("MAMC_0")
            f.txtMAMCCommand.Text = "V?"
            Click(f.btnSendMAMCCommand)
            ' Lines drops the four connection steps, so the typed command must be the only line
            ' sent, and the status label shows that last command.
            Assert.Equal(Passed("V?"), Lines(f))
            Assert.Equal("V?", f.statusStripLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CommandWhileNotConnectedFails()
        Using f As frmMain = OpenForm()
            ' Without a connection Lines skips nothing. The command box is expected to hold V?
            ' already, and its one line ends in FAIL while the status label stays empty.
            Click(f.btnSendMAMCCommand)
            Assert.Equal({Logged("V?", "FAIL")}, Lines(f, 0))
            Assert.Equal("", f.statusStripLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LCDBarsSendOnLettingGoAndButtonsSetBarsAndBoxes()
        Using f As frmMain = OpenForm("MAMC_0")
            Dim bar As dragonHSB.dragonHSB = f.hsbLCDBrightness
            ' CursorPosition is the thumb's left edge and the thumb is 10 pixels wide, so x + 2
            ' lands on the thumb. Mouse down therefore starts a drag rather than a LargeChange
            ' jump, and the move drags the thumb 20 pixels right.
            Dim x As Integer = bar.CursorPosition + 2
            Mouse(bar, "OnMouseDown", x)
            Mouse(bar, "OnMouseMove", x + 20)
            Dim brightness As Integer = CInt(bar.Value)
            Assert.True(brightness > 127)
            Assert.Equal(CStr(brightness), f.txtLCDBrightness.Text)
            ' A drag only raises Scroll, which is expected to update the text box without sending.
            ' The Dy command goes out once mouse up raises EndScroll, and it carries the contrast,
            ' still 127.
            Assert.Empty(Lines(f))
            Mouse(bar, "OnMouseUp", x + 20)
            Assert.Equal(Passed("Dy " & brightness & " 127"), Lines(f))

            ' Off and On each set both bars and both boxes. Off is checked on the contrast bar and
            ' the brightness box, On on the other pair, so the two checks cover all four controls.
            Click(f.btnLCDOff)
            Assert.Equal(0.0, f.hsbLCDContrast.Value)
            Assert.Equal("0", f.txtLCDBrightness.Text)
            Click(f.btnLCDOn)
            Assert.Equal(127.0, f.hsbLCDBrightness.Value)
            Assert.Equal("127", f.txtLCDContrast.Text)
            Assert.Equal(Passed("Dy " & brightness & " 127", "Dy 0 0", "Dy 127 127"), Lines(f))
        End Using
    End Sub

    <Fact>
    Public Sub LinkMotorControllersSendsSixLinks()
        Using f As frmMain = OpenForm("MAMC_0")
            ' Only two of the six combos change, and each one left at Unlinked sends -1. The
            ' expected list puts the X encoder knob at link 0 and the Z joystick axis at link 5.
            f.cboXEncoderKnobLink.SelectedItem = "Motor 2"
            f.cboZJoystickAxisLink.SelectedItem = "Motor 6"
            Click(f.btnLinkMotorControllers)
            Assert.Equal(Passed("Li 0 2", "Li 1 -1", "Li 2 -1", "Li 3 -1", "Li 4 -1", "Li 5 6"), Lines(f))
        End Using
    End Sub

    <Fact>
    Public Sub ControllerPolaritiesSendOneMask()
        Using f As frmMain = OpenForm("MAMC_0")
            ' 17 = 1 + 16: one bit for each of the two combos moved to index 1, sent together in a
            ' single Fe command.
            f.cboXEncoderKnobPolarity.SelectedIndex = 1
            f.cboYJoystickAxisPolarity.SelectedIndex = 1
            Click(f.btnSetControllerPolarities)
            Assert.Equal(Passed("Fe 17"), Lines(f))
        End Using
    End Sub

    <Fact>
    Public Sub EncoderDivisorsSendTwoToTheSelectedPower()
        Using f As frmMain = OpenForm("MAMC_0")
            ' Index 3 gives 2^3 = 8, sent as Er 1 8. The other two stay at their 1024 - Slowest
            ' default, which is 2^10.
            f.cboYAxisEncoderDivisor.SelectedIndex = 3
            Click(f.btnSetEncoderDivisors)
            Assert.Equal(Passed("Er 0 1024", "Er 1 8", "Er 2 1024"), Lines(f))
        End Using
    End Sub

    <Fact>
    Public Sub MotorVelocitiesSendEachMotorsSpeedLimit()
        ' The current culture is saved here and set back in Finally, even when an assertion
        ' throws. FormDriver runs tests one at a time, so later tests see the original culture.
        Dim culture As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
        ' Where the culture's decimal separator is a comma, the fields still reach the device with a ".".
        Globalization.CultureInfo.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Using f As frmMain = OpenForm("MAMC_0")
                f.cboMotor0Velocity.SelectedItem = "4"
                f.cboMotor6Velocity.SelectedItem = "8 - Fastest"
                Click(f.btnSetMotorVelocities)
                ' The fields after each speed limit are the same for all motors. The limit follows
                ' 100 * 2^(n - 1) for speed n: the default 1 gives 100, 4 gives 800 and 8 gives
                ' 12800, each with four decimals.
                Dim rest As String = ".0000 0.3125 0.2500 0.0750 0.1000 10.0000 0.0750"
                Assert.Equal(Passed("Mn 0 2000.0000 800" & rest, "Mn 1 2000.0000 100" & rest, "Mn 2 2000.0000 100" & rest,
                                    "Mn 3 2000.0000 100" & rest, "Mn 4 2000.0000 100" & rest, "Mn 5 2000.0000 100" & rest,
                                    "Mn 6 2000.0000 12800" & rest), Lines(f))
            End Using
        Finally
            Globalization.CultureInfo.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub MotorNamesSendEachName()
        Using f As frmMain = OpenForm("MAMC_0")
            ' Untouched name boxes are expected to hold "motor n", so only motor 4's command
            ' differs.
            f.txtMotor4Name.Text = "lift"
            Click(f.btnSetMotorNames)
            Assert.Equal(Passed("Md 0 motor 0", "Md 1 motor 1", "Md 2 motor 2", "Md 3 motor 3", "Md 4 lift", "Md 5 motor 5", "Md 6 motor 6"), Lines(f))
        End Using
    End Sub

    <Fact>
    Public Sub MotionButtonsMoveTheirOwnMotor()
        Using f As frmMain = OpenForm("MAMC_0")
            Dim expected As New List(Of String)
            For motor As Integer = 0 To 6
                ' Find also searches nested containers, and Single throws unless exactly one
                ' control has that name. Each motor gets its own numbers, 250 + n and -200 - n, so
                ' a button that read another motor's box would produce a wrong line.
                Dim box As NumericUpDown = f.Controls.Find("numMotor" & motor & "Motion", True).Single()
                box.Value = 250 + motor
                Click(f.Controls.Find("btnMotor" & motor & "Absolute", True).Single())
                box.Value = -200 - motor
                Click(f.Controls.Find("btnMotor" & motor & "Relative", True).Single())
                expected.AddRange(Passed("Ra " & motor & " " & (250 + motor), "Rb " & motor & " " & (-200 - motor)))
            Next
            Assert.Equal(expected.ToArray(), Lines(f))
        End Using
    End Sub

    <Fact>
    Public Sub ClsMAMCsOtherCallsAreSentAndLogged()
        Using f As frmMain = OpenForm()
            ' This second clsMAMC is opened by index rather than through the connect button. The
            ' open adds no expected line, and each later call's command must appear with PASS.
            Dim mc As New clsMAMC(f)
            mc.Open_USB_Device_By_Index(0)
            mc.GetFirmwareVersion()
            mc.InitializeMotor(1)
            mc.IsMotorMalfunctioning(2)
            mc.IsMotorMoving(3)
            mc.ReadFullMotorStatus(4)
            mc.ReadMotorPerformance(5)
            mc.ReadMotorPosition(6)
            mc.SetStepDirEnablePolarities(1, 0, 1, 1)
            Assert.Equal(Passed("V?", "Ir 1", "Sb 2", "Si 3", "Sr 4", "Mo 5", "Rn 6", "Fr 1 0 1 1"), Lines(f, 0))
            ' CommandBuffer holds the last command as ASCII bytes ended by a carriage return,
            ' while the log and the status label show it without one.
            Assert.Equal(System.Text.Encoding.ASCII.GetBytes("Fr 1 0 1 1" & vbCr), mc.CommandBuffer)
            Assert.Equal("Fr 1 0 1 1", f.statusStripLabel.Text)
        End Using
    End Sub

End Class
