<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmMain as a user would: the form is shown, so frmMain_Load runs, and its controls are
''' clicked and dragged through their own event methods.
''' </summary>
Friend Module FormDriver

    Friend Function OpenForm(Optional ByVal connection As String = Nothing) As frmMain
        Dim f As New frmMain
        f.Show()
        If connection IsNot Nothing Then
            f.cboConnectionMethod.SelectedItem = connection
            Click(f.btnDeviceConnection)
        End If
        Return f
    End Function

    Friend Sub Click(ByVal ctl As Control)
        Raise(ctl, "OnClick", EventArgs.Empty)
    End Sub

    Friend Sub Mouse(ByVal ctl As Control, ByVal method As String, ByVal x As Integer)
        Raise(ctl, method, New MouseEventArgs(MouseButtons.Left, 1, x, 5, 0))
    End Sub

    Private Sub Raise(ByVal ctl As Control, ByVal method As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {args})
    End Sub

    ''' <summary>
    ''' A status list line as UpdateStatusListBox completes it.
    ''' </summary>
    Friend Function Logged(ByVal stepText As String, ByVal result As String) As String
        Return stepText.PadRight(87, "."c) & result
    End Function

    ''' <summary>
    ''' The status list lines after the first skip lines, which are the connection's four steps.
    ''' </summary>
    Friend Function Lines(ByVal f As frmMain, Optional ByVal skip As Integer = 4) As String()
        Return f.lstStatus.Items.Cast(Of String)().Skip(skip).ToArray()
    End Function

    Friend Function Passed(ByVal ParamArray commands() As String) As String()
        Return commands.Select(Function(c) Logged(c, "PASS")).ToArray()
    End Function

End Module
