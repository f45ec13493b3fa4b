' Stand-in for FTDI's D2XX driver, its managed wrapper FTD2XX_NET and the controller behind it,
' none of which can be had here. It has one attached device, at index 0 with the description
' "MAMC_0": a loopback, like a plug with its lines tied. What is written to it is what a read gets
' back, and each write is printed to standard output as one line ("MAMC_0 <- Dy 127 127").
Namespace FTD2XX_NET

    Public Class FTDI

        Public Enum FT_STATUS
            FT_OK = 0
            FT_DEVICE_NOT_FOUND = 2
            FT_DEVICE_NOT_OPENED = 3
        End Enum

        Public Class FT_PURGE
            Public Const FT_PURGE_RX As Byte = 1
            Public Const FT_PURGE_TX As Byte = 2
        End Class

        Private Const DeviceDescription As String = "MAMC_0"

        Private blnOpen As Boolean
        Private lstLoopback As New List(Of Byte)

        Public Function OpenByIndex(ByVal index As UInteger) As FT_STATUS
            Return Open(index = 0)
        End Function

        Public Function OpenByDescription(ByVal description As String) As FT_STATUS
            Return Open(description = DeviceDescription)
        End Function

        Private Function Open(ByVal found As Boolean) As FT_STATUS
            If Not found Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
            blnOpen = True
            Return FT_STATUS.FT_OK
        End Function

        Public Function Close() As FT_STATUS
            If Not blnOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            blnOpen = False
            lstLoopback.Clear()
            Return FT_STATUS.FT_OK
        End Function

        Public Function ResetDevice() As FT_STATUS
            Return Purge(FT_PURGE.FT_PURGE_RX Or FT_PURGE.FT_PURGE_TX)
        End Function

        ''' <summary>
        ''' Written bytes go straight back to the receive side, so the transmit buffer is always
        ''' empty and only FT_PURGE_RX has anything to clear.
        ''' </summary>
        Public Function Purge(ByVal purgemask As UInteger) As FT_STATUS
            If Not blnOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            If (purgemask And FT_PURGE.FT_PURGE_RX) <> 0 Then lstLoopback.Clear()
            Return FT_STATUS.FT_OK
        End Function

        Public Function Write(ByVal dataBuffer() As Byte, ByVal numBytesToWrite As Integer, ByRef numBytesWritten As UInteger) As FT_STATUS
            numBytesWritten = 0
            If Not blnOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            lstLoopback.AddRange(dataBuffer.Take(numBytesToWrite))
            numBytesWritten = CUInt(numBytesToWrite)
            Console.WriteLine(DeviceDescription & " <- " & System.Text.Encoding.ASCII.GetString(dataBuffer, 0, numBytesToWrite).TrimEnd(vbCr, vbLf))
            Return FT_STATUS.FT_OK
        End Function

        Public Function GetRxBytesAvailable(ByRef rxQueue As UInteger) As FT_STATUS
            rxQueue = 0
            If Not blnOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            rxQueue = CUInt(lstLoopback.Count)
            Return FT_STATUS.FT_OK
        End Function

        Public Function Read(ByVal dataBuffer() As Byte, ByVal numBytesToRead As UInteger, ByRef numBytesRead As UInteger) As FT_STATUS
            numBytesRead = 0
            If Not blnOpen Then Return FT_STATUS.FT_DEVICE_NOT_OPENED
            numBytesRead = CUInt(Math.Min(numBytesToRead, lstLoopback.Count))
            lstLoopback.CopyTo(0, dataBuffer, 0, CInt(numBytesRead))
            lstLoopback.RemoveRange(0, CInt(numBytesRead))
            Return FT_STATUS.FT_OK
        End Function

    End Class

End Namespace
