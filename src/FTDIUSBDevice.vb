''' <summary>
''' Owns the FTDI D2XX device of the USB link. Every call stores the driver's status in FT_Status,
''' where FT_OK means success.
''' </summary>
Public Class FTDIUSBDevice

    Private ftdiDevice As New FTD2XX_NET.FTDI
    Public FT_Status As FTD2XX_NET.FTDI.FT_STATUS

    Public Sub Open_USB_Device_By_Index(ByVal index As Integer)
        FT_Status = ftdiDevice.OpenByIndex(CUInt(index))
    End Sub

    Public Sub Open_USB_Device_By_Description(ByVal description As String)
        FT_Status = ftdiDevice.OpenByDescription(description)
    End Sub

    Public Sub Close_USB_Device()
        FT_Status = ftdiDevice.Close()
    End Sub

    Public Sub Reset_USB_Device()
        FT_Status = ftdiDevice.ResetDevice()
    End Sub

    Public Sub Purge_USB_Device_In()
        FT_Status = ftdiDevice.Purge(FTD2XX_NET.FTDI.FT_PURGE.FT_PURGE_RX)
    End Sub

    Public Sub Purge_USB_Device_Out()
        FT_Status = ftdiDevice.Purge(FTD2XX_NET.FTDI.FT_PURGE.FT_PURGE_TX)
    End Sub

    Public Sub Write_USB_Device(ByVal data() As Byte)
        Dim bytesWritten As UInteger
        FT_Status = ftdiDevice.Write(data, data.Length, bytesWritten)
    End Sub

    ''' <summary>
    ''' Returns what the device has sent back so far as ASCII text, or "" when nothing is waiting.
    ''' </summary>
    Public Function Read_USB_Device() As String
        Dim bytesAvailable As UInteger
        Dim bytesRead As UInteger
        FT_Status = ftdiDevice.GetRxBytesAvailable(bytesAvailable)
        Dim data(CInt(bytesAvailable) - 1) As Byte
        If FT_Status = FTD2XX_NET.FTDI.FT_STATUS.FT_OK Then FT_Status = ftdiDevice.Read(data, bytesAvailable, bytesRead)
        Return System.Text.Encoding.ASCII.GetString(data, 0, CInt(bytesRead))
    End Function

End Class
