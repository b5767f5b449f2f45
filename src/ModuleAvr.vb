''' <summary>
''' The link to the product through the FT232R of the USB programmer: one command byte, its
''' arguments, then the product's answer. Every transfer sets comErr to 0 when it succeeds and to
''' 1 when it fails (an FT_* error, a short answer or a wrong echo).
''' </summary>
Public Module ModuleAvr

    Public comErr As Byte
    Public ftConnectStatus As Byte
    Public avrConnectStatus As Byte
    Public ftHandle As IntPtr
    Public AvrDeviceVerTxt As String = ""
    Public AvrSoftwareVer As String = ""

    Public Enum INTERNAL_COMMAND_CODE As Byte
        READ_DEVICE_IDENT = &H49
        READ_EEP = &H52
        WRITE_EEP = &H57
        APPLY_NEW_SETTINGS = &H41
        PULSE_WIDTH_TEST = &H54
        READ_MONITOR = &H4D
        SET_PV_POSITION = &H50
    End Enum

    ''' <summary>Opens the programmer (device 0); ftConnectStatus is 1 when it is open.</summary>
    Public Sub AVR_FT_Connect()
        If FT_Open(0, ftHandle) = FT_STATUS.FT_OK AndAlso FT_SetTimeouts(ftHandle, 100, 100) = FT_STATUS.FT_OK Then
            ftConnectStatus = 1
            comErr = 0
        Else
            ftConnectStatus = 0
            comErr = 1
        End If
    End Sub

    Public Sub AVR_SetRTS(ByVal State As Byte)
        Dim Status As FT_STATUS
        If State = 0 Then
            Status = FT_ClrRts(ftHandle)
        Else
            Status = FT_SetRts(ftHandle)
        End If
        comErr = If(Status = FT_STATUS.FT_OK, 0, 1)
    End Sub

    ''' <summary>1 while CTS is high (modem status bit &amp;H10), else 0.</summary>
    Public Function AVR_GetCTS() As Byte
        Dim ModemStatus As UInt32
        If FT_GetModemStatus(ftHandle, ModemStatus) <> FT_STATUS.FT_OK Then
            comErr = 1
            Return 0
        End If
        comErr = 0
        Return If((ModemStatus And &H10UI) <> 0, 1, 0)
    End Function

    ''' <summary>Sends the bytes and reads an answer of AnswerLength bytes.</summary>
    Private Function Transfer(ByVal Command() As Byte, ByVal AnswerLength As Integer) As Byte()
        Dim Answer(AnswerLength - 1) As Byte
        Dim Written, Returned As UInt32
        comErr = 1
        If FT_Write(ftHandle, Command, CUInt(Command.Length), Written) = FT_STATUS.FT_OK AndAlso Written = Command.Length _
            AndAlso FT_Read(ftHandle, Answer, CUInt(AnswerLength), Returned) = FT_STATUS.FT_OK AndAlso Returned = AnswerLength Then
            comErr = 0
        End If
        Return Answer
    End Function

    ''' <summary>A command whose answer is its own code echoed back.</summary>
    Private Sub TransferEcho(ByVal Command() As Byte)
        If Transfer(Command, 1)(0) <> Command(0) Then comErr = 1
    End Sub

    ''' <summary>Product name and software version, 8 characters each.</summary>
    Public Sub AVR_ReadDeviceIdent()
        Dim Answer() As Byte = Transfer({INTERNAL_COMMAND_CODE.READ_DEVICE_IDENT}, 16)
        If comErr = 0 Then
            Dim Text As String = BytesToText(Answer)
            AvrDeviceVerTxt = Text.Substring(0, 8)
            AvrSoftwareVer = Text.Substring(8, 8)
        End If
    End Sub

    Public Sub AVR_SendCommand(ByVal Code As INTERNAL_COMMAND_CODE)
        TransferEcho({Code})
    End Sub

    Public Sub AVR_ApplyNewSettings()
        AVR_SendCommand(INTERNAL_COMMAND_CODE.APPLY_NEW_SETTINGS)
    End Sub

    ''' <summary>Moves the power valve to Position (0-1000).</summary>
    Public Sub AVR_SetPvPosition(ByVal Position As Integer)
        TransferEcho({INTERNAL_COMMAND_CODE.SET_PV_POSITION, CByte(Position >> 8), CByte(Position And &HFF)})
    End Sub

    ''' <summary>The live values of the product: rpm, TPS reading (0-1023) and PV position (0-1000).</summary>
    Public Sub AVR_ReadMonitor(ByRef Rpm As Integer, ByRef TpsReading As Integer, ByRef PvPosition As Integer)
        Dim Answer() As Byte = Transfer({INTERNAL_COMMAND_CODE.READ_MONITOR}, 6)
        If comErr = 0 Then
            Rpm = Answer(0) * 256 + Answer(1)
            TpsReading = Answer(2) * 256 + Answer(3)
            PvPosition = Answer(4) * 256 + Answer(5)
        End If
    End Sub

    ''' <summary>rpm, TPS reading and PV position as the windows show them: "---" while the link fails.</summary>
    Public Function ReadMonitorText() As String()
        Dim Rpm, TpsReading, PvPosition As Integer
        AVR_ReadMonitor(Rpm, TpsReading, PvPosition)
        If comErr = 1 Then Return {"---", "---", "---"}
        Return {Rpm.ToString(), TpsReading.ToString(), PvPosition.ToString()}
    End Function

    Private Function ReadEepByte(ByVal Address As Integer) As Byte
        Return Transfer({INTERNAL_COMMAND_CODE.READ_EEP, CByte(Address >> 8), CByte(Address And &HFF)}, 1)(0)
    End Function

    Private Sub WriteEepByte(ByVal Address As Integer, ByVal Value As Byte)
        TransferEcho({INTERNAL_COMMAND_CODE.WRITE_EEP, CByte(Address >> 8), CByte(Address And &HFF), Value})
    End Sub

    ''' <summary>
    ''' The EEPROM from StartAddress up to EndAddress - 1 as two upper-case hex digits a byte. A
    ''' transfer error stops the reading; the rest of the text is then "00".
    ''' </summary>
    Public Function ReadEep(ByVal StartAddress As Integer, ByVal EndAddress As Integer, ByVal Bar As ProgressBar) As String
        Dim Text As New System.Text.StringBuilder
        Bar.Maximum = EndAddress - StartAddress
        For Address As Integer = StartAddress To EndAddress - 1
            Dim Value As Byte = ReadEepByte(Address)
            If comErr = 1 Then Exit For
            Text.Append(Value.ToString("X2"))
            ShowProgress(Bar, Address - StartAddress + 1)
        Next
        Return Text.ToString().PadRight((EndAddress - StartAddress) * 2, "0"c)
    End Function

    ''' <summary>Writes Data(0) to StartAddress, Data(1) to the next, up to EndAddress - 1.</summary>
    Public Sub WriteEep(ByVal Data() As Byte, ByVal StartAddress As Integer, ByVal EndAddress As Integer, ByVal Bar As ProgressBar)
        Bar.Maximum = EndAddress - StartAddress
        For Address As Integer = StartAddress To EndAddress - 1
            WriteEepByte(Address, Data(Address - StartAddress))
            If comErr = 1 Then Exit For
            ShowProgress(Bar, Address - StartAddress + 1)
        Next
    End Sub

    Private Sub ShowProgress(ByVal Bar As ProgressBar, ByVal Count As Integer)
        Bar.Value = Count
        If Count Mod 16 = 0 Then Bar.Refresh()
    End Sub

    ''' <summary>Pads the box's text with spaces to 16 characters, then writes it from Address on.</summary>
    Public Sub WriteDescriptionToAvr(ByVal Box As TextBox, ByVal Address As Integer)
        Box.Text = Box.Text.PadRight(16)
        For Ix As Integer = 0 To 15
            WriteEepByte(Address + Ix, CByte(AscW(Box.Text(Ix)) And &HFF))
            If comErr = 1 Then Exit Sub
        Next
    End Sub

    ''' <summary>The 16 characters from Address on; fewer after a transfer error.</summary>
    Public Function ReadDescriptionFromAvr(ByVal Address As Integer) As String
        Dim Data(15) As Byte
        For Ix As Integer = 0 To 15
            Data(Ix) = ReadEepByte(Address + Ix)
            If comErr = 1 Then Return BytesToText(Data).Substring(0, Ix)
        Next
        Return BytesToText(Data)
    End Function

    Private Function BytesToText(ByVal Data() As Byte) As String
        Dim Text As String = ""
        For Each Value As Byte In Data
            Text &= ChrW(Value)
        Next
        Return Text
    End Function

End Module
