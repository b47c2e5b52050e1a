' Exchanges fixed-size command packets with a USB device through the SiUSBXp library, using the
' shared handle hUSBDevice for every call. Each command builder writes SeqNum into TxBuf(0), a
' command letter into TxBuf(1) and any parameters after that, then calls Send_BL_Command.
' Send_BL_Command writes the packet, waits for a full reply in RxBuf, checks the echoed sequence
' number and advances SeqNum. The callers then read their results from fixed offsets in RxBuf.
' Because TxBuf, RxBuf and Status are module-level, only one exchange can be in progress at a
' time.
Option Strict Off
Option Explicit On
Module modUSBTest
#Region "SiUsbXp DLL"

    Public Declare Function SI_GetNumDevices Lib "SiUSBXp.dll" (ByRef lpwdNumDevices As Int32) As Int32
    Public Declare Function SI_GetProductString Lib "SiUSBXp.dll" (ByVal dwDeviceNum As Int32, ByRef lpvDeviceString As Byte, ByVal dwFlags As Int32) As Int32
    Public Declare Function SI_Open Lib "SiUSBXp.dll" (ByVal dwDevice As UInt32, ByRef cyHandle As UInt32) As Int32
    Public Declare Function SI_Close Lib "SiUSBXp.dll" (ByVal cyHandle As UInt32) As Int32
    ''' <summary>
    ''' Callers pass the first buffer element ByRef, so the library receives a pointer to the start
    ''' of the buffer.
    ''' </summary>
    Public Declare Function SI_Read Lib "SiUSBXp.dll" (ByVal cyHandle As UInt32, ByRef lpBuffer As Byte, ByVal dwBytesToRead As Int32, ByRef lpdwBytesReturned As Int32, ByVal lpOverlapped As Int32) As Int32
    Public Declare Function SI_Write Lib "SiUSBXp.dll" (ByVal cyHandle As UInt32, ByRef lpBuffer As Byte, ByVal dwBytesToWrite As Int32, ByRef lpdwBytesWritten As Int32, ByVal lpOverlapped As Int32) As Int32
    Public Declare Function SI_SetTimeouts Lib "SiUSBXp.dll" (ByVal dwReadTimeout As Int32, ByVal dwWriteTimeout As Int32) As Int32
    Public Declare Function SI_GetTimeouts Lib "SiUSBXp.dll" (ByRef lpdwReadTimeout As Int32, ByRef lpdwWriteTimeout As Int32) As Int32
    Public Declare Function SI_CheckRXQueue Lib "SiUSBXp.dll" (ByVal cyHandle As UInt32, ByRef lpdwNumBytesInQueue As UInt32, ByRef lpdwQueueStatus As UInt32) As Int32
    Public Declare Function SI_FlushBuffers Lib "SiUSBXp.dll" (ByVal cyHandle As Int32, ByVal flush_tx As Byte, ByVal flush_rx As Byte) As Int16

#End Region 'SiUsbXp DLL

' Constants for info which can be requested using the F32x_GetDeviceString
' function in Silabs_F32x.DLL
    Public Const F32x_RETURN_SERIAL_NUMBER As Long = 0
    Public Const F32x_RETURN_DESCRIPTION = 1


' Constants for return codes from Silabs_F32x.DLL
    Public Const F32x_SUCCESS = 0
    Public Const F32x_DEVICE_NOT_FOUND = 255
    Public Const F32x_INVALID_HANDLE = 1
    Public Const F32x_READ_ERROR = 2
    Public Const F32x_RX_QUEUE_NOT_READY = 3
    Public Const F32x_WRITE_ERROR = 4
    Public Const F32x_RESET_ERROR = 5
    Public Const F32x_INVALID_PARAMETER = 6
    Public Const F32x_INVALID_REQUEST_LENGTH = 7
    Public Const F32x_DEVICE_IO_FAILED = 8
    Public Const F32x_READ_TIMED_OUT = 13
    Public Const F32x_QUEUE_NO_OVERRUN = 0
    Public Const F32x_QUEUE_OVERRUN = 1
    Public Const F32x_QUEUE_READY = 2

    Public Const F32x_MAX_DEVICE_STRLEN As Short = 256
    Public Const F32x_MAX_READ_SIZE As Short = 64
    Public Const F32x_MAX_WRITE_SIZE As Short = 64

' Defines from SiUSBDLL.DLL
    Public Const INVALID_HANDLE_VALUE = 1
    Public Const MAX_PACKET_SIZE = 64
    Public Const MAX_WRITE_PKTS = 8

    Public Const FT_READ_MSG = 0
    Public Const FT_WRITE_MSG = 1
    Public Const FT_READ_ACK = 2
    Public Const FT_MSG_SIZE = 3

    Public hUSBDevice As UInt32
    Public Status As Int32
    Public SeqNum As Byte
    Public SW_Timer_1 As Int16
    ''' <summary>
    ''' Every transfer moves exactly 24 bytes, but the arrays declared with this bound have indexes
    ''' 0 to 24.
    ''' </summary>
    Public Const IOBufSize As Int16 = 24
    Public TxBuf(IOBufSize) As Byte
    Public RxBuf(IOBufSize) As Byte
    Public IOBuf(IOBufSize) As Byte

    Public Const MODE_NORMAL_PROGRAM As Short = 0
    Public Const MODE_RT As Short = 1
    Public Const USER_PROGRAM_AREA As UShort = &H3000US

    'gobals for operating mode
    Public Operating_mode As Int16 = MODE_NORMAL_PROGRAM
    Public Operating_mode_changed_flag As Int16 = 0


    

    Public Function Send_BL_Command() As Boolean
        Dim NumBytes As Int32
        Dim NumBytesRead As Int32
        Dim QueueStatus As Int32
        NumBytes = 0
        NumBytesRead = 0
        ' Both directions are flushed first, so leftover bytes from an earlier exchange cannot be
        ' taken as this reply.
        SI_FlushBuffers(hUSBDevice, 1, 1)
        Status = SI_Write(hUSBDevice, TxBuf(0), IOBufSize, NumBytes, 0)
        ' A short or failed transfer ends the whole application through End, so the function never
        ' returns False.
        If ((NumBytes <> IOBufSize) Or (Status <> F32x_SUCCESS)) Then
            MsgBox("Error writing to USB.  Application is exiting. Reset hardware and try again.")
            End
        End If
        Status = F32x_SUCCESS
        ' Check for receive complete
        NumBytesRead = 0
        ' Spins with no delay until 24 bytes are queued or the queue check reports a failure.
        Do While ((Status = F32x_SUCCESS) And (NumBytesRead < IOBufSize))
            Status = SI_CheckRXQueue(hUSBDevice, NumBytesRead, QueueStatus)
        Loop
        ' Get the packet containing the device information
        Status = SI_Read(hUSBDevice, RxBuf(0), IOBufSize, NumBytes, 0)
        If ((NumBytes <> IOBufSize) Or (Status <> F32x_SUCCESS)) Then
            MsgBox("Error reading from USB. Application is exiting. Reset hardware and try again.")
            End
        End If
        ' The device echoes the sequence number in byte 0, and a mismatch means the reply does not
        ' belong to this request.
        If (RxBuf(0) <> TxBuf(0)) Then
            MsgBox("Error executing command  Seqnum R= " & Str(RxBuf(0)) & " Seqnum T= " & Str(TxBuf(0)))
            End
        End If
        Send_BL_Command = True
        SeqNum = SeqNum + 1
        ' Values stay within 0 to 254, so after 254 the next command uses 0.
        If SeqNum > 254 Then
            SeqNum = 0
        End If
    End Function
    ''' <summary>
    ''' Only writes the packet: no reply is read, SeqNum is not advanced, and the write result is
    ''' left in Status.
    ''' </summary>
    Public Sub Send_BL_Command_NO_WAIT()

        Dim NumBytes As Int32
        NumBytes = 0
        SI_FlushBuffers(hUSBDevice, 1, 1)
        Status = SI_Write(hUSBDevice, TxBuf(0), IOBufSize, NumBytes, 0)
    End Sub
    Public Sub EE_Write(ByRef address As Int16, ByRef Data As Byte)
        TxBuf(0) = SeqNum
        TxBuf(1) = Asc("W")
        ' The address is sent high byte first, so address 258 puts 1 in TxBuf(2) and 2 in
        ' TxBuf(3).
        TxBuf(2) = CByte(address \ 256)
        TxBuf(3) = CByte(address Mod 256)
        TxBuf(4) = Data
        Send_BL_Command()
    End Sub
    Public Function EE_Read(ByRef address As Int16) As Byte
        TxBuf(0) = SeqNum
        TxBuf(1) = Asc("R")
        TxBuf(2) = CByte(address \ 256)
        TxBuf(3) = CByte(address Mod 256)
        Send_BL_Command()
        ' The device returns the read byte at offset 4 of the reply.
        Return RxBuf(4)
    End Function
    Public Sub Get_Appid_and_Type()

        ' Makes two exchanges: 'A' returns the type in RxBuf(1), and 'a' returns a length in
        ' RxBuf(2) followed by that many characters.
        App_id = ""
        TxBuf(0) = SeqNum
        TxBuf(1) = Asc("A")
        Send_BL_Command()
        App_id_type = RxBuf(1)
        TxBuf(0) = SeqNum
        TxBuf(1) = Asc("a")
        Send_BL_Command()
        Dim temp_address As Int16
        Dim i As Int16
        temp_address = 3

        i = temp_address
        ' The characters start at index 3, so a length of 5 copies RxBuf(3) through RxBuf(7).
        Do While (i < (temp_address + RxBuf(2)))
            App_id = App_id & Chr(RxBuf(i))
            i = i + 1
        Loop

        ' Mid returns whatever exists, so an App_id shorter than two characters still yields a
        ' path that ends in a backslash.
        sw_pathname = Mid(App_id, 1, 2) & "\"
    End Sub
End Module
