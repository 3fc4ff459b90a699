''' <summary>
''' One FTDI USB device, driven through FTDI's D2XX driver. Each call keeps the driver's status
''' in FT_Status, where 0 is FT_OK.
''' </summary>
Public Class FTDIUSBDevice

    Private Const FT_OPEN_BY_DESCRIPTION As Integer = 2
    Private Const FT_PURGE_RX As Integer = 1
    Private Const FT_PURGE_TX As Integer = 2

    ' Windows loads ftd2xx.dll; Mono on Linux loads libftd2xx.so for the same name.
    Private Declare Function FT_Open Lib "ftd2xx.dll" (ByVal index As Integer, ByRef handle As IntPtr) As Integer
    Private Declare Function FT_OpenEx Lib "ftd2xx.dll" (ByVal description As String, ByVal flags As Integer, ByRef handle As IntPtr) As Integer
    Private Declare Function FT_Close Lib "ftd2xx.dll" (ByVal handle As IntPtr) As Integer
    Private Declare Function FT_ResetDevice Lib "ftd2xx.dll" (ByVal handle As IntPtr) As Integer
    Private Declare Function FT_Purge Lib "ftd2xx.dll" (ByVal handle As IntPtr, ByVal mask As Integer) As Integer
    Private Declare Function FT_Write Lib "ftd2xx.dll" (ByVal handle As IntPtr, ByVal buffer() As Byte, ByVal count As Integer, ByRef written As Integer) As Integer
    Private Declare Function FT_Read Lib "ftd2xx.dll" (ByVal handle As IntPtr, <Runtime.InteropServices.Out()> ByVal buffer() As Byte, ByVal count As Integer, ByRef received As Integer) As Integer
    Private Declare Function FT_GetQueueStatus Lib "ftd2xx.dll" (ByVal handle As IntPtr, ByRef waiting As Integer) As Integer

    Private FT_Handle As IntPtr

    Public FT_Status As Integer
    Public FT_Out_Buffer() As Byte
    Public FT_In_Buffer(65535) As Byte

    Public Sub Open_USB_Device_By_Index(ByVal index As Integer)
        FT_Status = FT_Open(index, FT_Handle)
    End Sub

    Public Sub Open_USB_Device_By_Description(ByVal description As String)
        FT_Status = FT_OpenEx(description, FT_OPEN_BY_DESCRIPTION, FT_Handle)
    End Sub

    Public Sub Close_USB_Device()
        FT_Status = FT_Close(FT_Handle)
    End Sub

    Public Sub Reset_USB_Device()
        FT_Status = FT_ResetDevice(FT_Handle)
    End Sub

    Public Sub Purge_USB_Device_In()
        FT_Status = FT_Purge(FT_Handle, FT_PURGE_RX)
    End Sub

    Public Sub Purge_USB_Device_Out()
        FT_Status = FT_Purge(FT_Handle, FT_PURGE_TX)
    End Sub

    ''' <summary>Writes the first count bytes of FT_Out_Buffer.</summary>
    Public Sub Write_Data_Bytes(ByVal count As Integer)
        Dim written As Integer
        FT_Status = FT_Write(FT_Handle, FT_Out_Buffer, count, written)
    End Sub

    ''' <summary>Returns the number of received bytes waiting to be read.</summary>
    Public Function Get_USB_Device_Queue_Status() As Integer
        Dim waiting As Integer
        FT_Status = FT_GetQueueStatus(FT_Handle, waiting)
        Return waiting
    End Function

    ''' <summary>Reads up to count bytes into FT_In_Buffer and returns how many came.</summary>
    Public Function Read_Data_Bytes(ByVal count As Integer) As Integer
        Dim received As Integer
        FT_Status = FT_Read(FT_Handle, FT_In_Buffer, Math.Min(count, FT_In_Buffer.Length), received)
        Return received
    End Function

End Class
