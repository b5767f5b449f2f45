' Builds the editing screen for ignition, PV and solenoid maps, saves and opens that calibration
' as a tagged text file, and writes it to or reads it from a device over an FTDI USB link. The
' load handler creates a row of RPM controls and a row of value controls for every map, then sets
' up and draws the charts. Saving and programming run the same RPM point checks and both take
' their data from CollectCalibration; opening and reading both end in ShowCalibration. Timer1
' polls the link on each tick, connects, detects unplugging, reads the device identity and enables
' the controls to match. The read and program handlers stop the timer and disable all functions
' while they talk to the device, and judge success by the shared comErr flag.
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim WithEvents printDocument1 As New PrintDocument
    Dim pageSetupDialog1 As New PageSetupDialog
    ''' <summary>
    ''' Holds the path last chosen in the Save As or Open dialog; it changes only when a dialog
    ''' returns OK.
    ''' </summary>
    Dim strFilename As String = ""

    ''' <summary>
    ''' False until Form1_Load has built every map control, drawn the charts and prepared page
    ''' setup; the load handler sets it True as its last step.
    ''' </summary>
    Dim LoadInit As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim XpStart As Integer = 7  'X start position in the groupboxes
        Dim YpStart As Integer = 15 'Y start position in the groupboxes

        ' Used here only to draw the point label rows above the PV and solenoid maps; the ignition
        ' maps get no label row.
        Dim ClassDrawMap As New ClassDrawMap
        ' Each map is a row of RPM controls with its value row 20 pixels below. Ignition maps use
        ' NrOfIgnControls points, PV maps NrOfPvControls and solenoid maps NrOfSolControls.
        Ign1Tps3Rpm = CreateMapLine("rpm", GroupBoxIgnMap1Tps3, XpStart, YpStart, NrOfIgnControls)
        Ign1Tps3Angle = CreateMapLine("angle", GroupBoxIgnMap1Tps3, XpStart, YpStart + 20, NrOfIgnControls)
        Ign1Tps2Rpm = CreateMapLine("rpm", GroupBoxIgnMap1Tps2, XpStart, YpStart, NrOfIgnControls)
        Ign1Tps2Angle = CreateMapLine("angle", GroupBoxIgnMap1Tps2, XpStart, YpStart + 20, NrOfIgnControls)
        Ign1Tps1Rpm = CreateMapLine("rpm", GroupBoxIgnMap1Tps1, XpStart, YpStart, NrOfIgnControls)
        Ign1Tps1Angle = CreateMapLine("angle", GroupBoxIgnMap1Tps1, XpStart, YpStart + 20, NrOfIgnControls)
        Ign2Tps3Rpm = CreateMapLine("rpm", GroupBoxIgnMap2Tps3, XpStart, YpStart, NrOfIgnControls)
        Ign2Tps3Angle = CreateMapLine("angle", GroupBoxIgnMap2Tps3, XpStart, YpStart + 20, NrOfIgnControls)
        Ign2Tps2Rpm = CreateMapLine("rpm", GroupBoxIgnMap2Tps2, XpStart, YpStart, NrOfIgnControls)
        Ign2Tps2Angle = CreateMapLine("angle", GroupBoxIgnMap2Tps2, XpStart, YpStart + 20, NrOfIgnControls)
        Ign2Tps1Rpm = CreateMapLine("rpm", GroupBoxIgnMap2Tps1, XpStart, YpStart, NrOfIgnControls)
        Ign2Tps1Angle = CreateMapLine("angle", GroupBoxIgnMap2Tps1, XpStart, YpStart + 20, NrOfIgnControls)

        ' PV maps use a fixed Y of 20 instead of YpStart. The label row goes at X 4 (7 - 3) and Y
        ' 3 (20 - 18 + 1), which is 17 pixels above the RPM row.
        ClassDrawMap.DrawPointLabel(GroupBoxPvMap1, XpStart - 3, 20 - 18 + 1, NrOfPvControls)
        Pv1Rpm = CreateMapLine("rpm", GroupBoxPvMap1, XpStart, 20, NrOfPvControls)
        ' The value row of a PV map is created as kind "pv", and the solenoid maps below reuse
        ' that same kind for their pulse rows.
        Pv1Angle = CreateMapLine("pv", GroupBoxPvMap1, XpStart, 20 + 20, NrOfPvControls)
        ClassDrawMap.DrawPointLabel(GroupBoxPvMap2, XpStart - 3, 20 - 18 + 1, NrOfPvControls)
        Pv2Rpm = CreateMapLine("rpm", GroupBoxPvMap2, XpStart, 20, NrOfPvControls)
        Pv2Angle = CreateMapLine("pv", GroupBoxPvMap2, XpStart, 20 + 20, NrOfPvControls)
        ClassDrawMap.DrawPointLabel(GroupBoxPvMap3, XpStart - 3, 20 - 18 + 1, NrOfPvControls)
        Pv3Rpm = CreateMapLine("rpm", GroupBoxPvMap3, XpStart, 20, NrOfPvControls)
        Pv3Angle = CreateMapLine("pv", GroupBoxPvMap3, XpStart, 20 + 20, NrOfPvControls)
        ClassDrawMap.DrawPointLabel(GroupBoxPvMap4, XpStart - 3, 20 - 18 + 1, NrOfPvControls)
        Pv4Rpm = CreateMapLine("rpm", GroupBoxPvMap4, XpStart, 20, NrOfPvControls)
        Pv4Angle = CreateMapLine("pv", GroupBoxPvMap4, XpStart, 20 + 20, NrOfPvControls)
        ClassDrawMap.DrawPointLabel(GroupBoxPvMap5, XpStart - 3, 20 - 18 + 1, NrOfPvControls)
        Pv5Rpm = CreateMapLine("rpm", GroupBoxPvMap5, XpStart, 20, NrOfPvControls)
        Pv5Angle = CreateMapLine("pv", GroupBoxPvMap5, XpStart, 20 + 20, NrOfPvControls)

        ' Solenoid maps sit lower in their groupboxes: labels at Y 14 (31 - 18 + 1), RPM row at 31
        ' and pulse row at 51.
        ClassDrawMap.DrawPointLabel(GroupBoxSolenoidTps3, XpStart - 3, 31 - 18 + 1, NrOfSolControls)
        SolTps3Rpm = CreateMapLine("rpm", GroupBoxSolenoidTps3, XpStart, 31, NrOfSolControls)
        SolTps3Pw = CreateMapLine("pv", GroupBoxSolenoidTps3, XpStart, 31 + 20, NrOfSolControls)
        ClassDrawMap.DrawPointLabel(GroupBoxSolenoidTps2, XpStart - 3, 31 - 18 + 1, NrOfSolControls)
        SolTps2Rpm = CreateMapLine("rpm", GroupBoxSolenoidTps2, XpStart, 31, NrOfSolControls)
        SolTps2Pw = CreateMapLine("pv", GroupBoxSolenoidTps2, XpStart, 31 + 20, NrOfSolControls)
        ClassDrawMap.DrawPointLabel(GroupBoxSolenoidTps1, XpStart - 3, 31 - 18 + 1, NrOfSolControls)
        SolTps1Rpm = CreateMapLine("rpm", GroupBoxSolenoidTps1, XpStart, 31, NrOfSolControls)
        SolTps1Pw = CreateMapLine("pv", GroupBoxSolenoidTps1, XpStart, 31 + 20, NrOfSolControls)

        ' Runs only after every map row exists, so that it can reach all of the created controls.
        ManageControls()
        '--- Draw ignition charts ---
        ChartInit()
        ChartPvInit()
        ChartSolInit()
        ' The three Init calls all come before any chart is drawn, so each Draw call finds its
        ' chart already prepared.
        DrawIgnChart1()
        DrawPvChart()
        DrawSolChart()

        initPageSetupDialog()
        LoadInit = True
    End Sub

    ''' <summary>
    ''' Every map is checked before any data is built, and the first map that fails is named and
    ''' stops the save, so a file is never written with bad RPM points.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim CalibData, DeviceIdent As String
        Dim Ix As UInt32
        ' Written into the DC: field; Open accepts a new-format file only when this field reads
        ' exactly "405".
        DeviceIdent = "405"
        If ControlRpmPointsMap1() = 1 Then
            MsgBox("Check RPM points in ignition map #1!", , "Error!")
            Exit Sub
        End If
        If ControlRpmPointsMap2() = 1 Then
            MsgBox("Check RPM points in ignition map #2!", , "Error!")
            Exit Sub
        End If
        If ControlRpmPointsPv1() = 1 Then
            MsgBox("Check RPM points in PV map #1!", , "Error!")
            Exit Sub
        End If
        If ControlRpmPointsPv2() = 1 Then
            MsgBox("Check RPM points in PV map #2!", , "Error!")
            Exit Sub
        End If
        If ControlRpmPointsPv3() = 1 Then
            MsgBox("Check RPM points in PV map #3!", , "Error!")
            Exit Sub
        End If
        If ControlRpmPointsPv4() = 1 Then
            MsgBox("Check RPM points in PV map #4!", , "Error!")
            Exit Sub
        End If
        If ControlRpmPointsPv5() = 1 Then
            MsgBox("Check RPM points in PV map #5!", , "Error!")
            Exit Sub
        End If
        If ControlRpmPointsDutySol() = 1 Then
            MsgBox("Check RPM points in Duty Solenoid Map!", , "Error!")
            Exit Sub
        End If
        Try
            ' Each header value ends with a space before CRLF. Open finds the end of the DC: value
            ' by scanning for that space, so removing it would break reading.
            CalibData = "DN:PDCI-44V " + vbCrLf
            CalibData = CalibData + "DC:" + DeviceIdent + " " + vbCrLf
            ' Pads the description in the textbox itself to 16 characters, because Open takes
            ' exactly 16 characters after D1:. For example "ABC" gains 13 spaces. A longer text is
            ' saved whole, but only its first 16 characters come back on Open.
            If TextBoxDescription.Text.Length < 16 Then
                For Ix = TextBoxDescription.Text.Length + 1 To 16
                    TextBoxDescription.Text += " "
                Next
            End If
            CalibData = CalibData + "D1:" + TextBoxDescription.Text + vbCrLf
            TextBoxDescription.Select(0, 0)
            IgnMapSw.Focus()
            ' The ED: field comes last, and Open passes everything after it to ShowCalibration.
            CalibData = CalibData + "ED:" + CollectCalibration()
            If CalibData = Nothing Then
                MsgBox("Nothing to save!", , "Error!")
                Exit Sub
            End If
            'SAVE
            With SaveFileDialog1
                .DefaultExt = "zee"
                .FileName = "*.zee"
                .Filter = "*.zee|*.zee"
                .FilterIndex = 1
                .InitialDirectory = ""
                .OverwritePrompt = True
                .Title = "Save zee File"
                .RestoreDirectory = True
            End With
            ' If the dialog is cancelled, nothing is written and strFilename keeps its old value.
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                strFilename = SaveFileDialog1.FileName
                ' The False argument overwrites an existing file rather than appending to it,
                ' which matches the overwrite prompt set above.
                Dim SW As New StreamWriter(strFilename, False)
                SW.Write(CalibData)
                SW.Close()
            End If
        Catch
            ' Any exception from collecting the data or writing the file ends here with the same
            ' generic message.
            MsgBox("Error!", , "Error!")
        End Try
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim CalibMemTxt As String = ""
        Dim DataPosition, DataLength, Ix As UInt32
        OpenFileDialog1.FileName = "*.zee"
        With OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open .zee File"
            .RestoreDirectory = True
        End With
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            strFilename = OpenFileDialog1.FileName
            ' A file that cannot be read (locked, no rights) is reported, and the text stays empty.
            Try
                Using SR As New StreamReader(strFilename)
                    CalibMemTxt = SR.ReadToEnd()
                End Using
            Catch
                MsgBox("Error!", , "Error!")
            End Try
        End If
        ' Cancelling the dialog, a file that cannot be read or an empty file leaves the text
        ' empty, and nothing changes.
        If CalibMemTxt.Length = 0 Then
            Exit Sub
        End If
        Try
            ' Two formats are accepted. A file starting with "00:" is the older layout, whose
            ' "01:" field must hold PDCI-44V; ConvertOldZee then does all of the loading, and the
            ' method returns.
            If CalibMemTxt.Substring(0, 3) = "00:" Then
                DataPosition = GetDataPosition(CalibMemTxt, "01:", 0)
                DataLength = GetDataLength(CalibMemTxt, DataPosition)
                If CalibMemTxt.Substring(DataPosition, DataLength) <> "PDCI-44V" Then
                    MsgBox("Incompatible data!", , "Error!")
                    Exit Sub
                End If
                ConvertOldZee(CalibMemTxt)
                Exit Sub
            Else
                Ix = 0
                ' Scans character by character for the tag. If the tag is missing, Substring runs
                ' past the end of the text and throws, which the Catch reports as incompatible
                ' data.
                Do While CalibMemTxt.Substring(Ix, 3) <> "DC:"
                    Ix += 1
                Loop
                Ix += 3
                DataLength = 0
                ' Counts characters up to the first space. For a file saved above, "DN:PDCI-44V "
                ' plus CRLF is 14 characters, so DC: starts at 14, Ix becomes 17 and DataLength
                ' becomes 3.
                Do While CalibMemTxt.Substring(Ix + DataLength, 1) <> " "
                    DataLength += 1
                Loop
            End If
        Catch
            MsgBox("Incompatible data!", , "Error!")
            Exit Sub
        End Try
        ' Sits outside the Try and depends on Ix and DataLength from the new-format branch; the
        ' old-format branch has already returned before this point.
        If CalibMemTxt.Substring(Ix, DataLength) <> "405" Then
            MsgBox("Incompatible data!", , "Error!")
        Else
            Try
                Ix = 0
                Do While CalibMemTxt.Substring(Ix, 3) <> "D1:"
                    Ix += 1
                Loop
                Ix += 3
                ' Takes exactly 16 characters, so a file with fewer characters after D1: throws
                ' and is reported as incompatible.
                TextBoxDescription.Text = CalibMemTxt.Substring(Ix, 16)

                IgnMapSw.Focus()

                ' The description is already replaced at this point, so if the ED: search fails,
                ' the screen shows the new description with the old maps.
                Ix = 0
                Do While CalibMemTxt.Substring(Ix, 3) <> "ED:"
                    Ix += 1
                Loop
                Ix += 3
                ' Everything from just after ED: to the end of the file, including any trailing
                ' text, is handed to ShowCalibration.
                ShowCalibration(CalibMemTxt.Substring(Ix, CalibMemTxt.Length - Ix))
            Catch
                MsgBox("Incompatible data!", , "Error!")
            End Try
        End If
    End Sub

    Private Sub ButtonProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProgram.Click
        Dim TextDevice As String = ""
        Dim IxWr As UInt32
        Dim Temp(2048) As Byte

        ' Acts only while the USB link is up; otherwise control falls through to hiding the
        ' progress bar and restarting the timer.
        If ftConnectStatus <> 0 Then

            If ControlRpmPointsMap1() = 1 Then
                MsgBox("Check RPM points in ignition map #1!", , "Error!")
                ' A failed check jumps straight to refocusing, before the timer or any labels have
                ' been touched.
                GoTo SelectDescription
            End If
            If ControlRpmPointsMap2() = 1 Then
                MsgBox("Check RPM points in ignition map #2!", , "Error!")
                GoTo SelectDescription
            End If
            If ControlRpmPointsPv1() = 1 Then
                MsgBox("Check RPM points in PV map #1!", , "Error!")
                GoTo SelectDescription
            End If
            If ControlRpmPointsPv2() = 1 Then
                MsgBox("Check RPM points in PV map #2!", , "Error!")
                GoTo SelectDescription
            End If
            If ControlRpmPointsPv3() = 1 Then
                MsgBox("Check RPM points in PV map #3!", , "Error!")
                GoTo SelectDescription
            End If
            If ControlRpmPointsPv4() = 1 Then
                MsgBox("Check RPM points in PV map #4!", , "Error!")
                GoTo SelectDescription
            End If
            If ControlRpmPointsPv5() = 1 Then
                MsgBox("Check RPM points in PV map #5!", , "Error!")
                GoTo SelectDescription
            End If
            If ControlRpmPointsDutySol() = 1 Then
                MsgBox("Check RPM points in Duty Solenoid Map!", , "Error!")
                GoTo SelectDescription
            End If
            LabelRead.Text = "---"
            LabelRead.BackColor = Color.Gainsboro
            Timer1.Enabled = False
            EnableAllFunctions(False)
            ProgressBar.Value = 0
            ProgressBar.Visible = True

            ' write description
            Dim StrCalibrationRd As String
            ' The description is written at 1008 and read back at once; a mismatch sets comErr and
            ' skips the calibration write entirely.
            WriteDescriptionToAvr(TextBoxDescription, 1008)
            If TextBoxDescription.Text <> ReadDescriptionFromAvr(1008) Then
                comErr = 1
            Else
                TextDevice = CollectCalibration()
                IxWr = 0
                Do
                    ' Each byte comes from two characters of the calibration text, offset by
                    ' CalibrationStart. Byte 0 comes from characters 18 and 19, and byte 515 from
                    ' characters 1048 and 1049, so the text must be at least 1050 characters long.
                    Temp(IxWr) = ConvertStrToDec(TextDevice.Substring((IxWr + CalibrationStart) * 2, 2))
                    IxWr += 1
                Loop While IxWr <= 515
                LabelProgram.BackColor = Color.Khaki
                LabelProgram.Text = "programming"
                ' CalibrationStart (9) and CalibrationEnd (525) bracket the 516 bytes taken above
                ' (9 + 516 = 525). Temp has 2049 entries, but only 0 to 515 are filled.
                WriteEep(Temp, CalibrationStart, CalibrationEnd, ProgressBar)

                If comErr <> 1 Then
                    LabelProgram.BackColor = Color.Gold
                    LabelProgram.Text = "verifying"
                    Application.DoEvents()
                    ' Reads from address 0, so positions in the read text line up with positions
                    ' in the CollectCalibration text.
                    StrCalibrationRd = ReadEep(0, CalibrationEnd, ProgressBar)

                    ' Compares characters 18 to 1049, which is 1032 characters or 516 bytes:
                    ' exactly the bytes written. The first 18 characters, before CalibrationStart,
                    ' are not verified.
                    If (TextDevice.Substring(18, 1032) = StrCalibrationRd.Substring(18, 1032)) Then
                        'Reading done correctly, calibration is stored in device (EEP)
                        AVR_ApplyNewSettings()
                    Else
                        'Some error in encountered during read or write operation of the calibration - Stop here!
                        comErr = 1
                    End If
                End If
            End If
            ' comErr 0 shows "ok" and 1 shows "error"; any other value leaves the label at
            ' "verifying" or "programming".
            If comErr = 0 Then
                LabelProgram.BackColor = Color.LightGreen
                LabelProgram.Text = "ok"
            End If

            If comErr = 1 Then
                LabelProgram.BackColor = Color.Salmon
                LabelProgram.Text = "error"
            End If
            EnableAllFunctions(True)
        End If
        ProgressBar.Visible = False
        Timer1.Enabled = True
' Reached at the end of every path, including the early jumps from failed RPM checks.
SelectDescription:
        TextBoxDescription.Select(0, 0)
        IgnMapSw.Focus()
    End Sub

    Private Sub ButtonRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRead.Click
        Dim SecondDescription As String
        Dim Description As String
        Dim Text As String = ""
        If ftConnectStatus <> 0 Then
            LabelProgram.Text = "---"
            LabelProgram.BackColor = Color.Gainsboro
            Timer1.Enabled = False
            EnableAllFunctions(False)
            ' The description is read twice. Two different results are taken as an unstable link,
            ' and no calibration is read.
            Description = ReadDescriptionFromAvr(1008)
            SecondDescription = ReadDescriptionFromAvr(1008)
            If Description <> SecondDescription Then
                comErr = 1
            Else
                ProgressBar.Value = 0
                ProgressBar.Visible = True
                LabelRead.BackColor = Color.Khaki
                LabelRead.Text = "reading"
                Application.DoEvents()
                ' Reads the whole memory from 0 to CalibrationEnd, in the same layout that
                ' ShowCalibration receives from a saved file's ED: field.
                Text = ReadEep(0, CalibrationEnd, ProgressBar)
                If comErr = 1 Then
                    GoTo ReadDone
                End If
                LabelRead.BackColor = Color.Gold
                LabelRead.Text = "verifying"
                Application.DoEvents()

                ' A second full read must match the first exactly. Any difference marks the data
                ' as unstable and sets comErr.
                If (Text <> ReadEep(0, CalibrationEnd, ProgressBar)) Then
                    'Data not stable
                    comErr = 1
                End If
                If comErr = 1 Then
                    GoTo ReadDone
                End If
                LabelRead.BackColor = Color.LightGreen
                LabelRead.Text = "ok"
            End If
' On error the screen keeps its previous description and maps. Only when both reads match are the
' description and calibration replaced.
ReadDone:
            If comErr = 1 Then
                LabelRead.BackColor = Color.Salmon
                LabelRead.Text = "error"
                EnableAllFunctions(True)
            Else
                TextBoxDescription.Text = Description
                TextBoxDescription.Select(0, 0)
                IgnMapSw.Focus()
                ShowCalibration(Text)
                EnableAllFunctions(True)
            End If
        End If
        ProgressBar.Visible = False
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            'Is FT232R connected to USB port?
            If ftConnectStatus = 0 Then
                AVR_FT_Connect()
                If comErr = 1 Then
                    GoTo AVRmon
                End If
                'Finally connected => Set RTS to 0 for better regulator noise rejection
                AVR_SetRTS(0)
            Else
                'Still connected?
                If FT_GetStatus(ftHandle, rxSize, txSize, bW) <> FT_STATUS.FT_OK Then
                    ftConnectStatus = 0
                    avrConnectStatus = 0
                    GoTo AVRmon
                End If
            End If
            'Always read stat DTR. If ERASE has been pulled low (DTR ->0 => CTS -> 1
            If AVR_GetCTS() = 0 Then
                ' While CTS reads 0 the device counts as not connected, and a single null byte is
                ' written on each tick.
                avrConnectStatus = 0
                'Pulse STR free running
                FT_Write(ftHandle, vbNullChar, 1, bW)
            ElseIf avrConnectStatus = 1 Then
                ' A device that is already identified needs nothing more; the tick only refreshes
                ' the display.
                GoTo AVRmon
            Else
                'Newly connected
                'First clear existing data in receive buffer
                If FT_Purge(ftHandle, 3) <> FT_STATUS.FT_OK Then
                    comErr = 1
                    GoTo AVRmonErr
                End If
                ' Controls are disabled only while the identity is read. comErr then decides
                ' whether the device counts as connected.
                EnableAllFunctions(False)
                AVR_ReadDeviceIdent()
                EnableAllFunctions(True)
                If comErr = 1 Then
                    avrConnectStatus = 0
                Else
                    avrConnectStatus = 1
                End If
            End If
' Reached on every path except a purge failure, so the labels and the enabled state follow the two
' status flags on each tick.
AVRmon:
            If (ftConnectStatus = 0) Then
                TabControl1.Enabled = False
                FileToolStripMenuItem.Enabled = False
                LabelFTconnect.BackColor = Color.Salmon
                LabelFTconnect.Text = "not connected"
            End If
            If (ftConnectStatus = 1) Then
                TabControl1.Enabled = True
                FileToolStripMenuItem.Enabled = True
                LabelFTconnect.BackColor = Color.LightGreen
                LabelFTconnect.Text = "connected"
            End If

            If (avrConnectStatus = 0) Then
                LabelAVRconnect.BackColor = Color.Salmon
                LabelAVRconnect.Text = "not connected"
                LabelSoftwareVer.BackColor = Color.Gainsboro
                LabelSoftwareVer.Text = ""
                ButtonRead.Enabled = False
                ButtonProgram.Enabled = False
                MonitorToolStripMenuItem.Enabled = False
                AvrDeviceVerTxt = ""
                AvrSoftwareVer = ""
                LabelProgram.Text = "---"
                LabelProgram.BackColor = Color.Gainsboro

                LabelRead.Text = "---"
                LabelRead.BackColor = Color.Gainsboro
            End If
            If (avrConnectStatus = 1) Then
                LabelAVRconnect.BackColor = Color.SkyBlue
                ' Only a device reporting PDCI-44V enables Read, Program and Monitor; any other
                ' identity shows "not supported".
                If AvrDeviceVerTxt = "PDCI-44V" Then
                    LabelAVRconnect.Text = AvrDeviceVerTxt
                    ButtonRead.Enabled = True
                    ButtonProgram.Enabled = True
                    MonitorToolStripMenuItem.Enabled = True
                End If
                If AvrDeviceVerTxt <> "PDCI-44V" Then
                    LabelAVRconnect.Text = "not supported"
                    ButtonRead.Enabled = False
                    ButtonProgram.Enabled = False
                    MonitorToolStripMenuItem.Enabled = False
                End If
                LabelSoftwareVer.BackColor = Color.SkyBlue
                LabelSoftwareVer.Text = AvrSoftwareVer
                'Old software version
                If AvrSoftwareVer.Substring(4, 2) < "31" Then
                    IgnitionTest.Visible = False
                    GroupBoxStopSwitchMode.Visible = False
                Else
                    IgnitionTest.Visible = True
                    GroupBoxStopSwitchMode.Visible = True
                End If
            End If
' The empty Catch drops every exception, so a tick never shows an error and simply tries again on
' the next tick.
AVRmonErr:
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the same seven controls both ways. Timer ticks may later disable Read, Program and
    ''' Monitor again if no device is connected.
    ''' </summary>
    Private Sub EnableAllFunctions(ByVal _Enable As Boolean)
        If _Enable = False Then
            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            MonitorToolStripMenuItem.Enabled = False
            AboutToolStripMenuItem.Enabled = False
            TextBoxDescription.Enabled = False
        End If
        If _Enable = True Then
            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            MonitorToolStripMenuItem.Enabled = True
            AboutToolStripMenuItem.Enabled = True
            TextBoxDescription.Enabled = True
        End If

    End Sub

    Private Sub MonitorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorToolStripMenuItem.Click
        ' Like the three handlers below, this opens a form modelessly through its Visual Basic
        ' default instance, so this form stays usable alongside it.
        FormMonitor.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub

    Private Sub ButtonTestPvClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestPvClose.Click
        FormPvClose.Show()
    End Sub

    Private Sub ButtonTestPvOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestPvOpen.Click
        FormPvOpen.Show()
    End Sub
End Class
