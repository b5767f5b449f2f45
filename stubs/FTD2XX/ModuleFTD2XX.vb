' Stand-in for the FTDI D2XX driver (FTD2XX.DLL) and the ignition controller behind it, used where
' the OS is not Windows. The same FT_* functions as src/ModuleFTD2XX.vb; it acts as one FT232R
' with the product plugged in:
' - FT_Open of device 0 succeeds, unless the environment variable FTD2XX_STUB_ABSENT is 1;
' - CTS is high while the device is open;
' - bytes written are read as the product's one-byte commands, the answers queue up for FT_Read,
'   and a read of more than is queued returns what there is, as a time-out would;
' - it keeps a 1024-byte EEPROM (erased: &HFF), a PV position, and reads rpm and the TPS reading
'   at each READ_MONITOR from the text file named by FTD2XX_STUB_SENSORS (no file: both 0);
' - APPLY_NEW_SETTINGS, PULSE_WIDTH_TEST and SET_PV_POSITION each write a line to standard error.
Imports System
Imports System.Collections.Generic
Imports System.IO

Public Module ModuleFTD2XX

    Public Enum FT_STATUS As Integer
        FT_OK = 0
        FT_INVALID_HANDLE = 1
        FT_DEVICE_NOT_FOUND = 2
        FT_DEVICE_NOT_OPENED = 3
        FT_IO_ERROR = 4
    End Enum

    Private ReadOnly OpenHandle As New IntPtr(&H2320)
    Private IsOpen As Boolean
    Private ReadOnly Eeprom() As Byte = NewEeprom()
    Private PvPosition As Integer
    Private ReadOnly Received As New List(Of Byte)
    Private ReadOnly Answers As New Queue(Of Byte)

    Private Function NewEeprom() As Byte()
        Dim Erased(1023) As Byte
        For Ix As Integer = 0 To 1023
            Erased(Ix) = &HFF
        Next
        Return Erased
    End Function

    Public Function FT_Open(ByVal intDeviceNumber As Integer, ByRef ftHandle As IntPtr) As FT_STATUS
        If intDeviceNumber <> 0 OrElse Environment.GetEnvironmentVariable("FTD2XX_STUB_ABSENT") = "1" Then
            Return FT_STATUS.FT_DEVICE_NOT_FOUND
        End If
        IsOpen = True
        Received.Clear()
        Answers.Clear()
        ftHandle = OpenHandle
        Return FT_STATUS.FT_OK
    End Function

    Private Function Check(ByVal ftHandle As IntPtr) As FT_STATUS
        If IsOpen AndAlso ftHandle = OpenHandle Then Return FT_STATUS.FT_OK
        Return FT_STATUS.FT_INVALID_HANDLE
    End Function

    Public Function FT_SetTimeouts(ByVal ftHandle As IntPtr, ByVal ReadTimeout As UInt32, ByVal WriteTimeout As UInt32) As FT_STATUS
        Return Check(ftHandle)
    End Function

    Public Function FT_Purge(ByVal ftHandle As IntPtr, ByVal Mask As UInt32) As FT_STATUS
        If Check(ftHandle) <> FT_STATUS.FT_OK Then Return FT_STATUS.FT_INVALID_HANDLE
        If (Mask And 1UI) <> 0 Then Answers.Clear()
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_SetRts(ByVal ftHandle As IntPtr) As FT_STATUS
        Return Check(ftHandle)
    End Function

    Public Function FT_ClrRts(ByVal ftHandle As IntPtr) As FT_STATUS
        Return Check(ftHandle)
    End Function

    Public Function FT_GetModemStatus(ByVal ftHandle As IntPtr, ByRef ModemStatus As UInt32) As FT_STATUS
        If Check(ftHandle) <> FT_STATUS.FT_OK Then Return FT_STATUS.FT_INVALID_HANDLE
        ModemStatus = &H10UI
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_GetStatus(ByVal ftHandle As IntPtr, ByRef RxQueue As UInt32, ByRef TxQueue As UInt32, ByRef EventStatus As UInt32) As FT_STATUS
        If Check(ftHandle) <> FT_STATUS.FT_OK Then Return FT_STATUS.FT_INVALID_HANDLE
        RxQueue = CUInt(Answers.Count)
        TxQueue = 0
        EventStatus = 0
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Write(ByVal ftHandle As IntPtr, ByVal lpszBuffer As String, ByVal BytesToWrite As UInt32, ByRef BytesWritten As UInt32) As FT_STATUS
        Dim Buffer(lpszBuffer.Length - 1) As Byte
        For Ix As Integer = 0 To lpszBuffer.Length - 1
            Buffer(Ix) = CByte(AscW(lpszBuffer(Ix)) And &HFF)
        Next
        Return FT_Write(ftHandle, Buffer, BytesToWrite, BytesWritten)
    End Function

    Public Function FT_Write(ByVal ftHandle As IntPtr, ByVal lpBuffer() As Byte, ByVal BytesToWrite As UInt32, ByRef BytesWritten As UInt32) As FT_STATUS
        If Check(ftHandle) <> FT_STATUS.FT_OK Then Return FT_STATUS.FT_INVALID_HANDLE
        BytesWritten = 0
        For Ix As Integer = 0 To CInt(Math.Min(BytesToWrite, CUInt(lpBuffer.Length))) - 1
            Received.Add(lpBuffer(Ix))
            BytesWritten += 1UI
        Next
        RunCommands()
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_Read(ByVal ftHandle As IntPtr, ByVal lpBuffer() As Byte, ByVal BytesToRead As UInt32, ByRef BytesReturned As UInt32) As FT_STATUS
        If Check(ftHandle) <> FT_STATUS.FT_OK Then Return FT_STATUS.FT_INVALID_HANDLE
        BytesReturned = 0
        Do While BytesReturned < BytesToRead AndAlso Answers.Count > 0
            lpBuffer(CInt(BytesReturned)) = Answers.Dequeue()
            BytesReturned += 1UI
        Loop
        Return FT_STATUS.FT_OK
    End Function

    ''' <summary>The product: runs every command that has all its bytes, and queues its answers.</summary>
    Private Sub RunCommands()
        Do While Received.Count > 0
            Dim Code As Byte = Received(0)
            Dim Length As Integer
            Select Case Code
                Case &H52, &H50 : Length = 3    ' READ_EEP, SET_PV_POSITION: code, high, low
                Case &H57 : Length = 4          ' WRITE_EEP: code, address high, low, value
                Case Else : Length = 1
            End Select
            If Received.Count < Length Then Exit Do
            Dim Args As Byte() = Received.GetRange(0, Length).ToArray()
            Received.RemoveRange(0, Length)
            Dim Word As Integer = 0
            If Length >= 3 Then Word = (Args(1) * 256 + Args(2)) And &H3FF
            Select Case Code
                Case &H49   ' READ_DEVICE_IDENT
                    For Each C As Char In "PDCI-44V".PadRight(8) & "1.0.32".PadRight(8)
                        Answers.Enqueue(CByte(AscW(C)))
                    Next
                Case &H52   ' READ_EEP
                    Answers.Enqueue(Eeprom(Word))
                Case &H57   ' WRITE_EEP
                    Eeprom(Word) = Args(3)
                    Answers.Enqueue(Code)
                Case &H41, &H54   ' APPLY_NEW_SETTINGS, PULSE_WIDTH_TEST
                    Console.Error.WriteLine("FTD2XX stand-in: " & If(Code = &H41, "APPLY_NEW_SETTINGS", "PULSE_WIDTH_TEST"))
                    Answers.Enqueue(Code)
                Case &H50   ' SET_PV_POSITION
                    PvPosition = Args(1) * 256 + Args(2)
                    Console.Error.WriteLine("FTD2XX stand-in: SET_PV_POSITION " & PvPosition)
                    Answers.Enqueue(Code)
                Case &H4D   ' READ_MONITOR: rpm, TPS reading, PV position, high byte first
                    Dim Sensors() As Integer = ReadSensors()
                    For Each Value As Integer In New Integer() {Sensors(0), Sensors(1), PvPosition}
                        Answers.Enqueue(CByte((Value >> 8) And &HFF))
                        Answers.Enqueue(CByte(Value And &HFF))
                    Next
            End Select
        Loop
    End Sub

    ''' <summary>rpm and TPS reading from the file named by FTD2XX_STUB_SENSORS; no file: both 0.</summary>
    Private Function ReadSensors() As Integer()
        Dim Path As String = Environment.GetEnvironmentVariable("FTD2XX_STUB_SENSORS")
        Dim Values() As Integer = {0, 0}
        If String.IsNullOrEmpty(Path) OrElse Not File.Exists(Path) Then Return Values
        Dim Words() As String = File.ReadAllText(Path).Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        For Ix As Integer = 0 To Math.Min(Words.Length, 2) - 1
            Values(Ix) = Integer.Parse(Words(Ix))
        Next
        Return Values
    End Function

End Module
