' Handles the connection and LCD buttons and forwards status updates to UpdateStatusListBox and
' UpdateStatusStripLabel unchanged. The connection button's current caption decides whether
' ConnectUSB connects or disconnects. The LCD buttons set both scroll bars, their text boxes and
' the device to one shared value. Handler errors show a message box with the stack trace instead
' of propagating.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub DelegateUpdateStatusListBox(ByVal objData1 As Object, ByVal objData2 As Object)
        UpdateStatusListBox(objData1, objData2)
    End Sub

    Public Sub DelegateUpdateStatusStripLabel(ByVal objData As Object)
        UpdateStatusStripLabel(objData)
    End Sub


    Private Sub btnDeviceConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeviceConnection.Click
        Try
            ' The caption must match exactly; any other text makes no connection call but still
            ' runs AvertControlFocus.
            Select Case btnDeviceConnection.ButtonText
                Case "Connect"
                    'connect
                    Call ConnectUSB(enumDeviceConnectionStatus.Connect)
                Case "Disconnect"
                    'Disconnect
                    Call ConnectUSB(enumDeviceConnectionStatus.Disconnect)

            End Select
            AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub


    Private Sub btnLCDOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLCDOff.Click
        Try

            ' The controls change before the device call, so if SetLCDBrightnessContrast throws,
            ' the form already shows 0.
            hsbLCDBrightness.Value = 0
            hsbLCDContrast.Value = 0
            txtLCDBrightness.Text = 0
            txtLCDContrast.Text = 0

            Call clsMC.SetLCDBrightnessContrast(0, 0)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

    Private Sub btnLCDOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLCDOn.Click
        Try
            ' Same order as the off button, with 127 in place of 0.
            hsbLCDBrightness.Value = 127
            hsbLCDContrast.Value = 127
            txtLCDBrightness.Text = 127
            txtLCDContrast.Text = 127
            Call clsMC.SetLCDBrightnessContrast(127, 127)
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace)
        End Try
    End Sub

End Class
