' Stand-in for the FTDI USB driver and the Confocal10 controller behind it, which are hardware that
' can't be had here. It has only the members that clsConfocal10 and frmMain call. The one device
' is CONFOCAL_0 at index 0; what is written to it goes to the Confocal10Controller below, whose
' reply bytes wait in the receive queue until read or purged.

''' <summary>
''' FT_OK and the failure codes this stand-in gives.
''' </summary>
Public Enum ResponseCode
    FT_OK = 0
    FT_DEVICE_NOT_FOUND = 2
    FT_DEVICE_NOT_OPENED = 3
End Enum

Public Class FTDIUSBDevice
    Private Const DeviceDescription As String = "CONFOCAL_0"

    ' One controller for the whole program, so its state outlives a disconnect.
    Private Shared ReadOnly controller As New Confocal10Controller()

    Private ReadOnly receiveQueue As New Queue(Of Byte)
    Private isOpen As Boolean

    Public FT_Status As ResponseCode = ResponseCode.FT_DEVICE_NOT_OPENED
    Public FT_In_Buffer() As Byte = New Byte(4095) {}
    Public FT_Out_Buffer() As Byte = New Byte() {}

    Public Function Open_USB_Device_By_Description(ByVal description As String) As ResponseCode
        Return Open(description = DeviceDescription)
    End Function

    Public Function Open_USB_Device_By_Index(ByVal index As Integer) As ResponseCode
        Return Open(index = 0)
    End Function

    Private Function Open(ByVal found As Boolean) As ResponseCode
        If found Then isOpen = True
        Return SetStatus(If(found, ResponseCode.FT_OK, ResponseCode.FT_DEVICE_NOT_FOUND))
    End Function

    Public Function Close_USB_Device() As ResponseCode
        Dim status As ResponseCode = OpenStatus()
        isOpen = False
        receiveQueue.Clear()
        Return status
    End Function

    Public Function Reset_USB_Device() As ResponseCode
        Return Purge_USB_Device_In()
    End Function

    ''' <summary>
    ''' Drops the reply bytes that wait to be read.
    ''' </summary>
    Public Function Purge_USB_Device_In() As ResponseCode
        If isOpen Then receiveQueue.Clear()
        Return OpenStatus()
    End Function

    ''' <summary>
    ''' The controller acts on each write at once, so nothing waits to go out.
    ''' </summary>
    Public Function Purge_USB_Device_Out() As ResponseCode
        Return OpenStatus()
    End Function

    ''' <summary>
    ''' Sends the first count bytes of FT_Out_Buffer: a command's text closed by a zero byte.
    ''' </summary>
    Public Function Write_Data_Bytes(ByVal count As Integer) As Integer
        If OpenStatus() <> ResponseCode.FT_OK Then Return 0
        count = Math.Min(count, FT_Out_Buffer.Length)
        Dim command As New System.Text.StringBuilder()
        For i As Integer = 0 To count - 1
            If FT_Out_Buffer(i) = 0 Then Exit For
            command.Append(ChrW(FT_Out_Buffer(i)))
        Next
        For Each c As Char In controller.Execute(command.ToString())
            receiveQueue.Enqueue(CByte(Math.Min(AscW(c), 255)))
        Next
        Return count
    End Function

    ''' <summary>
    ''' How many reply bytes wait to be read.
    ''' </summary>
    Public Function Get_USB_Device_Queue_Status() As Integer
        OpenStatus()
        Return receiveQueue.Count
    End Function

    ''' <summary>
    ''' Moves up to count waiting bytes into FT_In_Buffer from index 0 and returns how many.
    ''' </summary>
    Public Function Read_Data_Bytes(ByVal count As Integer) As Integer
        If OpenStatus() <> ResponseCode.FT_OK Then Return 0
        count = Math.Min(count, receiveQueue.Count)
        If FT_In_Buffer.Length < count Then ReDim FT_In_Buffer(count - 1)
        For i As Integer = 0 To count - 1
            FT_In_Buffer(i) = receiveQueue.Dequeue()
        Next
        Return count
    End Function

    Private Function OpenStatus() As ResponseCode
        Return SetStatus(If(isOpen, ResponseCode.FT_OK, ResponseCode.FT_DEVICE_NOT_OPENED))
    End Function

    Private Function SetStatus(ByVal status As ResponseCode) As ResponseCode
        FT_Status = status
        Return status
    End Function
End Class
