''' <summary>
''' Covers the link that Timer1 sets up with the programmer and the product, shown through the
''' connection labels and the controls it enables. It then checks that Program and Read move the
''' calibration to the device and back. A broken handle must make both fail without touching the
''' form. The ignition test must send its single command. Tests set the shared ftHandle or
''' AvrSoftwareVer and read comErr or the command log written to standard error.
''' </summary>
Public Class ProgrammerLinkTests

    <Fact>
    Sub Timer1FindsTheProgrammerAndTheProduct()
        Dim Main As Form1 = StartForm1()
        Assert.Equal("connected", Main.LabelFTconnect.Text)
        Assert.Equal("PDCI-44V", Main.LabelAVRconnect.Text)
        Assert.Equal("1.0.32", Main.LabelSoftwareVer.Text.Trim())
        Assert.True(Main.ButtonProgram.Enabled)
        Assert.True(Main.MonitorToolStripMenuItem.Enabled)
        Assert.True(Main.TabControl1.Enabled)
        Assert.True(Main.IgnitionTest.Visible)
        ' A product version of 1.0.30 makes a later Timer1 tick hide the ignition test and the
        ' stop-switch mode group.
        AvrSoftwareVer = "1.0.30  "
        WaitFor(Function() Not Main.IgnitionTest.Visible)
        Assert.False(Main.GroupBoxStopSwitchMode.Visible)
    End Sub

    <Fact>
    Sub WithoutAProgrammerNothingConnects()
        Dim Main As Form1 = StartForm1(False)
        ' With the programmer reported absent, Timer1 marks both links not connected and disables
        ' the tabs, the File menu and Read; Pump gives it time to update the product label too.
        Environment.SetEnvironmentVariable("FTD2XX_STUB_ABSENT", "1")
        WaitFor(Function() Main.LabelFTconnect.Text = "not connected")
        Pump(300)
        Assert.Equal("not connected", Main.LabelAVRconnect.Text)
        Assert.False(Main.TabControl1.Enabled)
        Assert.False(Main.FileToolStripMenuItem.Enabled)
        Assert.False(Main.ButtonRead.Enabled)
    End Sub

    <Fact>
    Sub ProgramWritesTheCalibrationAndReadBringsItBack()
        Dim Main As Form1 = StartForm1()
        Main.TextBoxDescription.Text = "Race"
        Main.Advance1.Value = 2.5D
        Main.Pv1Angle.Pv(3).Value = 64
        ' Program must end with the apply command; Read must then restore the 16-character padded
        ' description and every value changed after programming.
        Dim Log As String = StandardErrorOf(AddressOf Main.ButtonProgram.PerformClick)
        Assert.Equal("ok", Main.LabelProgram.Text)
        Assert.Contains("FTD2XX stand-in: APPLY_NEW_SETTINGS", Log)
        Dim Programmed As String = Main.CollectCalibration()
        Main.TextBoxDescription.Text = "Street"
        Main.Advance1.Value = -1
        Main.Pv1Angle.Pv(3).Value = 0
        Main.ButtonRead.PerformClick()
        Assert.Equal("ok", Main.LabelRead.Text)
        Assert.Equal("Race            ", Main.TextBoxDescription.Text)
        Assert.Equal(2.5D, Main.Advance1.Value)
        Assert.Equal(Programmed, Main.CollectCalibration())
        ' Reading the device directly gives the collected text minus its first 18 characters, and
        ' comErr stays 0 after a full program and read.
        Assert.Equal(Programmed.Substring(18), ReadEep(9, 525, Main.ProgressBar))
        Assert.Equal(0, comErr)
    End Sub

    <Fact>
    Sub ATransferErrorShowsErrorAndChangesNothing()
        Dim Main As Form1 = StartForm1()
        Dim Before As String = Main.CollectCalibration()
        Dim Handle As IntPtr = ftHandle
        ' A handle of 1 makes every transfer fail: both buttons show error, comErr becomes 1, the
        ' form keeps its values, ReadEep returns 1050 zeros, and Timer1 drops the link before the
        ' real handle is put back.
        ftHandle = New IntPtr(1)
        Main.ButtonProgram.PerformClick()
        Assert.Equal("error", Main.LabelProgram.Text)
        Main.ButtonRead.PerformClick()
        Assert.Equal("error", Main.LabelRead.Text)
        Assert.Equal(1, comErr)
        Assert.Equal(Before, Main.CollectCalibration())
        Assert.Equal(New String("0"c, 1050), ReadEep(0, 525, Main.ProgressBar))
        WaitFor(Function() Main.LabelFTconnect.Text = "not connected")
        ftHandle = Handle
    End Sub

    <Fact>
    Sub IgnitionTestSendsPulseWidthTest()
        Dim Main As Form1 = StartForm1()
        ' Only the pulse width test command reaches the log, with no other traffic.
        Dim Log As String = StandardErrorOf(AddressOf Main.ButtonIgnitionTest.PerformClick)
        Assert.Equal("FTD2XX stand-in: PULSE_WIDTH_TEST", Log.Trim())
        Assert.Equal(0, comErr)
    End Sub

End Class
