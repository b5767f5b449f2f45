Imports System.IO

''' <summary>
''' Checks that the calibration text CollectCalibration builds from the window's controls is read
''' back by ShowCalibration without loss. It also checks that out-of-range text is clamped and
''' malformed text is refused. Finally it checks that .zee files saved and opened through the menus,
''' and older .zee text passed to ConvertOldZee, restore the same calibration. Each test starts a
''' fresh Form1 with StartForm1(False), so nothing waits for the product. ChangeSettings gives a
''' non-default state to compare against. File tests answer the modal dialogs through AnswerDialogs,
''' whose result counts the message boxes shown.
''' </summary>
Public Class CalibrationTests

    ''' <summary>Changes a setting on each tab and a value of each kind of map row.</summary>
    Private Sub ChangeSettings(ByVal Main As Form1)
        ' The values cover rpm, angle, PV and pulse-width cells, a negative advance, point counts
        ' and check boxes, so one round trip exercises several kinds of field; 84.9 and -7.5 check
        ' that tenths and signs survive.
        Main.Ign1Tps3Rpm.Rpm(1).Value = 1500
        Main.Ign2Tps1Angle.Angle(12).Value = 84.9D
        Main.Pv3Angle.Pv(4).Value = 77
        Main.SolTps1Pw.Pv(8).Value = 12
        Main.Advance3.Value = -7.5D
        Main.DelayComp.Value = 190
        Main.NrIgnPointsMap2.Value = 9
        Main.IgnMapSw.Checked = True
        Main.PvOpenPosition.Value = 999
        Main.PvMap2Points.Value = 3
        Main.PowerJet2Enable.Checked = True
        Main.PowerJet2OffRpm.Value = 19900
        Main.RevLimit.Value = 16500
        Main.TpsEnable.Checked = False
        Main.HighLevelStop.Checked = True
    End Sub

    <Fact>
    Sub CollectThenShowRestoresEverySetting()
        Dim Main As Form1 = StartForm1(False)
        ' Defaults is taken before any change so that showing it later proves the form goes fully
        ' back, for example Advance3 returning from -7.5 to 0.
        Dim Defaults As String = Main.CollectCalibration()
        ChangeSettings(Main)
        Dim Changed As String = Main.CollectCalibration()
        ' The text always has 1050 characters whatever the values; for this state its first 18
        ' characters are zeros and the next two read "0F", so a shift in field order or width
        ' fails here first.
        Assert.Equal(1050, Changed.Length)
        Assert.Equal(New String("0"c, 18), Changed.Substring(0, 18))
        Assert.Equal("0F", Changed.Substring(18, 2))
        Main.ShowCalibration(Defaults)
        Assert.Equal(Defaults, Main.CollectCalibration())
        Assert.Equal(0D, Main.Advance3.Value)
        Main.ShowCalibration(Changed)
        Assert.Equal(Changed, Main.CollectCalibration())
        Assert.Equal(-7.5D, Main.Advance3.Value)
        Assert.Equal(84.9D, Main.Ign2Tps1Angle.Angle(12).Value)
        Assert.Equal(19900D, Main.PowerJet2OffRpm.Value)
        Assert.True(Main.PowerJet2Enable.Checked)
        ' These follow from other settings rather than their own field: PowerJet2Enable clears
        ' DutySolenoidEnable, HighLevelStop clears LowLevelStop, and PvMap2Points = 3 leaves
        ' Pv2Rpm column 4 disabled.
        Assert.False(Main.DutySolenoidEnable.Checked)
        Assert.False(Main.TpsEnable.Checked)
        Assert.False(Main.LowLevelStop.Checked)
        Assert.False(Main.Pv2Rpm.Rpm(4).Enabled)
    End Sub

    <Fact>
    Sub ShowTakesValuesBeyondARangeAsItsLimitAndRefusesBrokenText()
        Dim Main As Form1 = StartForm1(False)
        ' All-F text sets every field at or past its top, and ShowCalibration clamps to each
        ' control's limit: rpm reads 20000, angle 85, and the ignition point count
        ' NrOfIgnControls.
        Main.ShowCalibration(New String("F"c, 1050))
        Assert.Equal(20000D, Main.Ign1Tps1Rpm.Rpm(1).Value)
        Assert.Equal(85D, Main.Ign1Tps1Angle.Angle(1).Value)
        Assert.Equal(-0.1D, Main.Advance.Value)
        Assert.Equal(Form1.NrOfIgnControls, CInt(Main.NrIgnPointsMap1.Value))
        ' The clamped state is captured here so the failures below can be shown to change no
        ' control.
        Dim Before As String = Main.CollectCalibration()
        ' Text two characters short, and text whose first two characters are not hexadecimal
        ' digits, must both throw without partly applying.
        Assert.ThrowsAny(Of Exception)(Sub() Main.ShowCalibration(Before.Substring(0, 1048)))
        Assert.ThrowsAny(Of Exception)(Sub() Main.ShowCalibration("ZZ" & Before.Substring(2)))
        Assert.Equal(Before, Main.CollectCalibration())
    End Sub

    <Fact>
    Sub SaveAsWritesAZeeFileThatOpenShowsAndUnreadableOrForeignFilesChangeNothing()
        Dim Main As Form1 = StartForm1(False)
        ChangeSettings(Main)
        Main.TextBoxDescription.Text = "Race tune"
        Dim Calibration As String = Main.CollectCalibration()
        Dim Path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "dalvelin-test.zee")
        ' The file is deleted first so that a file left by an earlier run cannot make Open pass.
        File.Delete(Path)
        ' AnswerDialogs types Path into the save dialog and accepts it; zero message boxes means
        ' the save reported no error.
        Assert.Equal(0, AnswerDialogs(AddressOf Main.SaveAsToolStripMenuItem.PerformClick, Path))
        Dim Saved As String = File.ReadAllText(Path)
        ' The file begins with tagged lines DN:, DC:, D1: and ED:, each ending in CRLF; the
        ' description is padded with spaces to 16 characters.
        Assert.StartsWith("DN:PDCI-44V " & vbCrLf & "DC:405 " & vbCrLf & "D1:Race tune       " & vbCrLf & "ED:", Saved)
        ' Zeroing the calibration and description first proves that Open, not leftover state,
        ' restores them.
        Main.ShowCalibration(New String("0"c, 1050))
        Main.TextBoxDescription.Text = ""
        Assert.Equal(0, AnswerDialogs(AddressOf Main.OpenToolStripMenuItem.PerformClick, Path))
        Assert.Equal("Race tune       ", Main.TextBoxDescription.Text)
        Assert.Equal(Calibration, Main.CollectCalibration())
        Main.TextBoxDescription.Text = ""
        ' While the file is held with FileShare.None, Open cannot read it and must show exactly
        ' one message box.
        Using Locked As New FileStream(Path, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            Assert.Equal(1, AnswerDialogs(AddressOf Main.OpenToolStripMenuItem.PerformClick, Path))
        End Using
        ' A non-numeric DC entry makes Open show one message and leave the empty description
        ' untouched.
        File.WriteAllText(Path, Saved.Replace("DC:405 ", "DC:X05 "))
        Assert.Equal(1, AnswerDialogs(AddressOf Main.OpenToolStripMenuItem.PerformClick, Path))
        Assert.Equal("", Main.TextBoxDescription.Text)
    End Sub

    <Fact>
    Sub OlderZeeFilesOpenAndBrokenOnesAreRefused()
        Dim Main As Form1 = StartForm1(False)
        ChangeSettings(Main)
        Dim Calibration As String = Main.CollectCalibration()
        Main.ShowCalibration(New String("0"c, 1050))
        ' Older files use numbered tags 00: to 03:, with the calibration under 03:; the
        ' description under 02: itself contains "03:", so taking the first "03:" anywhere in the
        ' text would read the wrong data.
        Dim OldZee As String = "00:405 " & vbCrLf & "01:PDCI-44V " & vbCrLf & "02:Old tune 03:x  " & vbCrLf & "03:" & Calibration & vbCrLf
        Dim Position As Integer = Main.GetDataPosition(OldZee, "01:", 0)
        ' GetDataPosition gives the index just past the tag, and GetDataLength counts up to the
        ' value's end, which here stops before the trailing space.
        Assert.Equal("PDCI-44V", OldZee.Substring(Position, Main.GetDataLength(OldZee, Position)))
        Main.ConvertOldZee(OldZee)
        Assert.Equal("Old tune 03:x  ", Main.TextBoxDescription.Text.Substring(0, 15))
        Assert.Equal(Calibration, Main.CollectCalibration())
        Main.TextBoxDescription.Text = ""
        ' A 00: value other than 405, a missing 03: entry, and a value with no terminator after it
        ' each throw, and the description stays empty.
        Assert.ThrowsAny(Of Exception)(Sub() Main.ConvertOldZee(OldZee.Replace("00:405", "00:406")))
        Assert.ThrowsAny(Of Exception)(Sub() Main.ConvertOldZee(OldZee.Replace("03:" & Calibration, "04:")))
        Assert.ThrowsAny(Of Exception)(Sub() Main.GetDataLength("01:PDCI-44V", 3))
        Assert.Equal("", Main.TextBoxDescription.Text)
    End Sub

End Class
