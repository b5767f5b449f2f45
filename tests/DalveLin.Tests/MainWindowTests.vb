Imports System.Drawing
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Exercises the map editors and charts once StartForm1 has linked to the product. Rows of
''' ClassDrawMap cells are enabled column by column by the point-count boxes, and the same counts
''' trim the chart series. Plus and minus buttons shift a whole ignition map, check boxes show or
''' hide series, and some outputs exclude each other. The ControlRpmPoints checks return 1 when a
''' map's rpm points in use do not rise. Each test sets controls directly and asserts at once, so
''' the handlers take effect without waiting on a timer.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Sub StartMakesEveryMapRowAndTheThreeCharts()
        Dim Main As Form1 = StartForm1()
        For Each Row As ClassDrawMap In {Main.Ign1Tps3Rpm, Main.Ign1Tps2Rpm, Main.Ign1Tps1Rpm, Main.Ign2Tps3Rpm, Main.Ign2Tps2Rpm, Main.Ign2Tps1Rpm}
            ' Cells are indexed from 1 to NrOfIgnControls, so each array holds one more slot than
            ' the count.
            Assert.Equal(Form1.NrOfIgnControls + 1, Row.Rpm.Length)
            Assert.Equal(20000D, Row.Rpm(1).Maximum)
        Next
        For Each Row As ClassDrawMap In {Main.Ign1Tps3Angle, Main.Ign1Tps2Angle, Main.Ign1Tps1Angle, Main.Ign2Tps3Angle, Main.Ign2Tps2Angle, Main.Ign2Tps1Angle}
            Assert.Equal(Form1.NrOfIgnControls + 1, Row.Angle.Length)
            Assert.Equal(85D, Row.Angle(1).Maximum)
            ' Angles keep one decimal place, which lets plus and minus step them by 0.1.
            Assert.Equal(1, Row.Angle(1).DecimalPlaces)
        Next
        For Each Row As ClassDrawMap In {Main.Pv1Angle, Main.Pv5Angle, Main.SolTps3Pw, Main.SolTps1Pw}
            ' PV and solenoid rows hold 8 usable cells, indexes 1 to 8, each up to 100.
            Assert.Equal(9, Row.Pv.Length)
            Assert.Equal(100D, Row.Pv(8).Maximum)
        Next
        Assert.Equal(8, Main.GroupBoxPvMap1.Controls.OfType(Of Label)().Count())
        ' Names are compared in order, so the chart must add map 1 before map 2, and TPS 100%
        ' before 66% before 0-33%.
        Assert.Equal({"Map #1 / TPS 100%", "Map #1 / TPS 66%", "Map #1 / TPS 0-33%", "Map #2 / TPS 100%", "Map #2 / TPS 66%", "Map #2 / TPS 0-33%"},
                     Main.ChartIgnMap.Series.Select(Function(S) S.Name))
        Assert.Equal(5, Main.ChartPvMap.Series.Count)
        Assert.Equal(3, Main.ChartSolMap.Series.Count)
        Assert.Equal(Form1.NrOfIgnControls, Main.ChartIgnMap.Series("Map #2 / TPS 0-33%").Points.Items.Count)
        ' Indexing by an unknown name throws, confirming that no series named Series1 is left on
        ' the chart.
        Assert.Throws(Of ArgumentException)(Function() Main.ChartIgnMap.Series("Series1"))
    End Sub

    <Fact>
    Sub PointCountsEnableTheirColumnsAndRedrawTheChart()
        Dim Main As Form1 = StartForm1()
        ' With 8 points, columns 1 to 8 of every map-1 row are enabled and 9 upward disabled, map
        ' 2 is untouched, and map-1 series shrink to 8 points.
        Main.NrIgnPointsMap1.Value = 8
        Assert.True(Main.Ign1Tps1Rpm.Rpm(8).Enabled)
        Assert.False(Main.Ign1Tps1Rpm.Rpm(9).Enabled)
        Assert.False(Main.Ign1Tps3Angle.Angle(12).Enabled)
        Assert.True(Main.Ign2Tps3Angle.Angle(12).Enabled)
        Assert.Equal(8, Main.ChartIgnMap.Series("Map #1 / TPS 100%").Points.Items.Count)
        ' Raising the count back to 12 re-enables the columns.
        Main.NrIgnPointsMap1.Value = 12
        Assert.True(Main.Ign1Tps2Angle.Angle(9).Enabled)
        ' The PV point count works the same way on its rpm row, angle row and series: 5 enables
        ' cells 1 to 5 and disables 6 to 8.
        Main.PvMap3Points.Value = 5
        Assert.False(Main.Pv3Rpm.Rpm(6).Enabled)
        Assert.False(Main.Pv3Angle.Pv(8).Enabled)
        Assert.True(Main.Pv3Angle.Pv(5).Enabled)
        Assert.Equal(5, Main.ChartPvMap.Series("PV Map #3").Points.Items.Count)
    End Sub

    <Fact>
    Sub PlusAndMinusStepEveryAngleOfTheirMapWithinRange()
        Dim Main As Form1 = StartForm1()
        ' A cell already at the 85 maximum shows that plus stops there while its neighbours still
        ' rise.
        Main.Ign1Tps2Angle.Angle(4).Value = 85
        ' One plus adds 0.1 to every angle of the three map-1 rows and none of map 2; after two
        ' minus clicks, 0.1 goes to 0 and stays there, while 85 goes through 84.9 to 84.8.
        Main.ButtonPlusIgn1.PerformClick()
        Assert.Equal(0.1D, Main.Ign1Tps1Angle.Angle(12).Value)
        Assert.Equal(0.1D, Main.Ign1Tps3Angle.Angle(1).Value)
        Assert.Equal(85D, Main.Ign1Tps2Angle.Angle(4).Value)
        Assert.Equal(0D, Main.Ign2Tps1Angle.Angle(1).Value)
        Main.ButtonMinusIgn1.PerformClick()
        Main.ButtonMinusIgn1.PerformClick()
        Assert.Equal(0D, Main.Ign1Tps1Angle.Angle(12).Value)
        Assert.Equal(84.8D, Main.Ign1Tps2Angle.Angle(4).Value)
        Main.ButtonPlusIgn2.PerformClick()
        Assert.Equal(0.1D, Main.Ign2Tps3Angle.Angle(7).Value)
        Main.ButtonMinusIgn2.PerformClick()
        Assert.Equal(0D, Main.Ign2Tps3Angle.Angle(7).Value)
    End Sub

    <Fact>
    Sub ChartsFollowTheValuesAndTheirCheckBoxes()
        Dim Main As Form1 = StartForm1()
        Main.Ign2Tps1Angle.Angle(3).Value = 12.5D
        ' Points are (rpm, angle) pairs; cell 3 is point index 2 because cells start at 1 and
        ' points at 0, and 3000 is that column's default rpm.
        Dim Point As PointF = Main.ChartIgnMap.Series("Map #2 / TPS 0-33%").Points.Items(2)
        Assert.Equal(New PointF(3000, 12.5), Point)
        Main.Pv4Angle.Pv(2).Value = 40
        Assert.Equal(40.0F, Main.ChartPvMap.Series("PV Map #4").Points.Items(1).Y)
        Main.SolTps2Rpm.Rpm(8).Value = 9500
        Assert.Equal(9500.0F, Main.ChartSolMap.Series("TPS 34-66%").Points.Items(7).X)
        ' This series starts hidden and appears when its check box is set; the other boxes hide
        ' their series when cleared.
        Assert.False(Main.ChartIgnMap.Series("Map #2 / TPS 100%").Enabled)
        Main.CheckBoxMap2Tps3.Checked = True
        Assert.True(Main.ChartIgnMap.Series("Map #2 / TPS 100%").Enabled)
        Main.CheckBoxPvMap2.Checked = False
        Assert.False(Main.ChartPvMap.Series("PV Map #2").Enabled)
        Main.CheckBoxSol3.Checked = False
        Assert.False(Main.ChartSolMap.Series("TPS 67-100%").Enabled)
        Main.CheckBox3DChart.Checked = True
        Assert.True(Main.ChartIgnMap.ChartAreas(0).Area3DStyle.Enable3D)
    End Sub

    <Fact>
    Sub SwitchesAndExclusiveOutputsKeepOneChoice()
        Dim Main As Form1 = StartForm1()
        ' PowerJet2 and the duty solenoid exclude each other: checking one clears the other and
        ' swaps which group box is enabled, and unchecking PowerJet2 checks the solenoid again.
        Main.PowerJet2Enable.Checked = True
        Assert.False(Main.DutySolenoidEnable.Checked)
        Assert.True(Main.GroupBoxPowerJet2.Enabled)
        Assert.False(Main.GroupBoxSolenoid.Enabled)
        Main.PowerJet2Enable.Checked = False
        Assert.True(Main.DutySolenoidEnable.Checked)
        Assert.True(Main.GroupBoxSolenoid.Enabled)
        ' Each map switch box disables the matching IgnMap or PvMap control.
        Main.IgnMapSw.Checked = True
        Assert.False(Main.IgnMap.Enabled)
        Main.PvMapSw.Checked = True
        Assert.False(Main.PvMap.Enabled)
        Main.HighLevelStop.Checked = True
        Assert.False(Main.LowLevelStop.Checked)
    End Sub

    <Fact>
    Sub RpmChecksRefuseMapsWhosePointsInUseDoNotRise()
        Dim Main As Form1 = StartForm1()
        ' The default rpm points rise, so the check gives 0; setting the last point to 1000 breaks
        ' the rise and it gives 1.
        Assert.Equal(0, Main.ControlRpmPointsMap1())
        Main.Ign1Tps1Rpm.Rpm(12).Value = 1000
        Assert.Equal(1, Main.ControlRpmPointsMap1())
        ' Dropping the count to 11 takes point 12 out of use, so only points in use are compared.
        Main.NrIgnPointsMap1.Value = 11
        Assert.Equal(0, Main.ControlRpmPointsMap1())
        Main.Ign2Tps2Rpm.Rpm(2).Value = 1000
        Assert.Equal(1, Main.ControlRpmPointsMap2())
        ' PV map checks are separate: 7000 at point 8 fails map 5 but not map 4, until map 5's
        ' count drops to 7.
        Main.Pv5Rpm.Rpm(8).Value = 7000
        Assert.Equal(1, Main.ControlRpmPointsPv5())
        Assert.Equal(0, Main.ControlRpmPointsPv4())
        Main.PvMap5Points.Value = 7
        Assert.Equal(0, Main.ControlRpmPointsPv5())
        ' An rpm of 0 at the last solenoid point fails the duty-solenoid check.
        Main.SolTps1Rpm.Rpm(8).Value = 0
        Assert.Equal(1, Main.ControlRpmPointsDutySol())
    End Sub

End Class
