''' <summary>
''' Checks the connection side of frmMain as FormDriver drives it: the window's starting state, the
''' four steps logged on connecting, a failed connect, and disconnecting by button or by closing the
''' window. The connect button serves both directions, and its text and second gradient colour show
''' which state the form is in. Lines(f, 0) keeps the connection steps in view, which the other
''' tests skip.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Public Sub MainWindowOpensWithTitleAndPreselectedCombos()
        Using f As frmMain = OpenForm()
            Assert.Equal("MAMC Control", f.Text)
            Assert.NotNull(f.Icon)
            Assert.Equal("USB Device 0", f.cboConnectionMethod.Text)
            Assert.Equal("Unlinked", f.cboZJoystickAxisLink.Text)
            Assert.Equal("0", f.cboXEncoderKnobPolarity.Text)
            Assert.Equal("1024 - Slowest", f.cboYAxisEncoderDivisor.Text)
            Assert.Equal("1 - Slowest", f.cboMotor6Velocity.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("USB Device 0")>
    <InlineData("MAMC_0")>
    Public Sub ConnectOpensResetsAndPurgesTheDevice(ByVal connection As String)
        ' A device index and the MAMC_0 name are expected to give the same four steps.
        Using f As frmMain = OpenForm(connection)
            Assert.Equal(Passed("Connect", "Reset", "Input purge", "Output purge"), Lines(f, 0))
            Assert.Equal("Disconnect", f.btnDeviceConnection.ButtonText)
            Assert.Equal(Color.FromArgb(255, 120, 206, 138), f.btnDeviceConnection.ButtonGradientColor2)
        End Using
    End Sub

    <Fact>
    Public Sub ConnectToAMissingDeviceFailsAndKeepsTheButton()
        Using f As frmMain = OpenForm("USB Device 2")
            ' Only the first line is checked, so whatever the form logs after the failed connect
            ' does not matter here.
            Assert.Equal(Logged("Connect", "FAIL"), Lines(f, 0)(0))
            Assert.Equal("Connect", f.btnDeviceConnection.ButtonText)
            Assert.Equal(Color.LightGray, f.btnDeviceConnection.ButtonGradientColor2)
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectButtonClosesTheDevice()
        Using f As frmMain = OpenForm("USB Device 0")
            Click(f.btnDeviceConnection)
            Assert.Equal(Passed("Disconnect"), Lines(f))
            Assert.Equal("Connect", f.btnDeviceConnection.ButtonText)
            Assert.Equal(Color.LightGray, f.btnDeviceConnection.ButtonGradientColor2)
            ' The device is closed: a command now fails.
            Click(f.btnSendMAMCCommand)
            ' A skip of 5 drops the four connection steps and the Disconnect line, leaving only
            ' the failed command.
            Assert.Equal(Logged("V?", "FAIL"), Lines(f, 5).Single())
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowDisconnects()
        ' The form is closed directly rather than through Using. The Disconnect line must then be
        ' the only line after the four connection steps.
        Dim f As frmMain = OpenForm("MAMC_0")
        f.Close()
        Assert.Equal(Passed("Disconnect"), Lines(f))
    End Sub

End Class
