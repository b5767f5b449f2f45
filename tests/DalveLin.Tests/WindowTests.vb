''' <summary>
''' Opens the secondary windows from the main window and checks how they use live readings: the
''' monitor, the PV open and close tests, the TPS calibration dialogs and About. SetSensors sets the
''' rpm and TPS values the device reports, and WaitFor lets each window's timer pick them up before
''' the asserts.
''' </summary>
Public Class WindowTests

    <Fact>
    Sub MonitorShowsTheLiveValuesWhileOpen()
        Dim Main As Form1 = StartForm1()
        SetSensors(4200, 300)
        Main.MonitorToolStripMenuItem.PerformClick()
        Dim Monitor As FormMonitor = Global.DalveLin.My.MyProject.Forms.FormMonitor
        ' The monitor's timer fills its labels from the sensor readings.
        WaitFor(Function() Monitor.LabelRpm.Text = "4200")
        Assert.Equal("300", Monitor.LabelTps.Text)
        ' With the programmer gone and the handle broken, the monitor shows --- instead of a
        ' value, and closing it must stop TimerMonitor.
        Environment.SetEnvironmentVariable("FTD2XX_STUB_ABSENT", "1")
        ftHandle = New IntPtr(1)
        WaitFor(Function() Monitor.LabelRpm.Text = "---")
        Monitor.Close()
        Assert.False(Monitor.TimerMonitor.Enabled)
    End Sub

    <Fact>
    Sub TestOpenAndTestCloseMoveThePv()
        Dim Main As Form1 = StartForm1()
        Main.TabControl1.SelectedTab = Main.TabPVMaps
        Main.PvOpenPosition.Value = 720
        Main.ButtonTestPvOpen.PerformClick()
        Dim PvOpen As FormPvOpen = Global.DalveLin.My.MyProject.Forms.FormPvOpen
        ' The open window reports the PvOpenPosition just set, 720; the close window reports 390
        ' with no setting changed by the test.
        WaitFor(Function() PvOpen.LabelPvPosition.Text = "720")
        PvOpen.ButtonClose.PerformClick()
        Assert.False(PvOpen.Visible)
        Main.ButtonTestPvClose.PerformClick()
        Dim PvClose As FormPvClose = Global.DalveLin.My.MyProject.Forms.FormPvClose
        WaitFor(Function() PvClose.LabelPvPosition.Text = "390")
        PvClose.ButtonClose.PerformClick()
    End Sub

    <Fact>
    Sub TpsCalibrationStoresTheReadingOnOkOnly()
        Dim Main As Form1 = StartForm1()
        SetSensors(0, 1023)
        Main.TabControl1.SelectedTab = Main.TabMisc
        Main.ButtonCalibrateTpsOpen.PerformClick()
        Dim TpsOpen As FormCalibrateTpsOpen = Global.DalveLin.My.MyProject.Forms.FormCalibrateTpsOpen
        WaitFor(Function() TpsOpen.LabelTps.Text = "1023")
        TpsOpen.ButtonOK.PerformClick()
        ' OK stores the reading, but a reading of 1023 is stored as 1000.
        Assert.Equal(1000D, Main.TpsOpen.Value)
        SetSensors(0, 300)
        Main.ButtonCalibrateTpsClose.PerformClick()
        Dim TpsClose As FormCalibrateTpsClose = Global.DalveLin.My.MyProject.Forms.FormCalibrateTpsClose
        WaitFor(Function() TpsClose.LabelTps.Text = "300")
        ' Cancel leaves TpsClose at 219; OK in a reopened dialog stores 300 and leaves TpsOpen at
        ' 1000.
        TpsClose.ButtonCancel.PerformClick()
        Assert.Equal(219D, Main.TpsClose.Value)
        Main.ButtonCalibrateTpsClose.PerformClick()
        TpsClose = Global.DalveLin.My.MyProject.Forms.FormCalibrateTpsClose
        TpsClose.ButtonOK.PerformClick()
        Assert.Equal(300D, Main.TpsClose.Value)
        Assert.Equal(1000D, Main.TpsOpen.Value)
    End Sub

    <Fact>
    Sub AboutShowsTheProgramAndCloses()
        Dim Main As Form1 = StartForm1(False)
        Main.AboutToolStripMenuItem.PerformClick()
        Dim About As FormAbout = Global.DalveLin.My.MyProject.Forms.FormAbout
        Assert.Equal("PDCI-44V", About.LabelProduct.Text)
        Assert.StartsWith("Version 1.0", About.LabelVersion.Text)
        ' OK hides the About window.
        About.ButtonOK.PerformClick()
        Assert.False(About.Visible)
    End Sub

End Class
