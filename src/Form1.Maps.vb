Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes a row of Count controls in Box, from (X, Y) on: "rpm" 0-20000 in steps of 100, "angle"
    ''' 0-85.0 in steps of 0.1, "pv" 0-100 (% of PV travel or duty). Each change redraws the chart
    ''' that shows the row.
    ''' </summary>
    Public Function CreateMapLine(ByVal Kind As String, ByVal Box As GroupBox, ByVal X As Integer, ByVal Y As Integer, ByVal Count As Integer) As ClassDrawMap
        ' The returned map fills only the row property matching Kind, so one call gives either the
        ' RPM row or the value row. Form1_Load therefore makes two maps per chart line, and the
        ' drawing code reads .Rpm from one and .Angle or .Pv from the other. A Kind outside the
        ' three cases returns a map with no row set.
        Dim Map As New ClassDrawMap
        ' Row has Count + 1 entries and index 0 stays empty, so rows are 1-based: Count 3 fills
        ' Row(1) to Row(3).
        Dim Row(Count) As NumericUpDown
        For I As Integer = 1 To Count
            Dim Cell As New NumericUpDown
            Cell.Font = New Font(Box.Font, FontStyle.Regular)
            Cell.Location = New Point(X + (I - 1) * ClassDrawMap.ColumnWidth, Y)
            Cell.Size = New Size(55, 20)
            Cell.TextAlign = HorizontalAlignment.Center
            Select Case Kind
                Case "rpm"
                    Cell.Maximum = 20000
                    Cell.Increment = 100
                    ' Rising points, so that a new map passes the RPM checks.
                    Cell.Value = I * 1000
                Case "angle"
                    Cell.Maximum = 85
                    Cell.DecimalPlaces = 1
                    Cell.Increment = 0.1D
                Case "pv"
                    Cell.Maximum = 100
            End Select
            ' The handler is attached after Value is set, so building a row fires no redraws.
            AddHandler Cell.ValueChanged, AddressOf MapLine_ValueChanged
            Box.Controls.Add(Cell)
            Row(I) = Cell
        Next
        Select Case Kind
            Case "rpm" : Map.Rpm = Row
            Case "angle" : Map.Angle = Row
            Case "pv" : Map.Pv = Row
        End Select
        Return Map
    End Function

    Private Sub MapLine_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Routing goes by the name of the group box that holds the cell. Any box not starting with
        ' GroupBoxIgn or GroupBoxPv redraws the solenoid chart.
        Dim BoxName As String = CType(sender, Control).Parent.Name
        If BoxName.StartsWith("GroupBoxIgn") Then
            DrawIgnChart1()
        ElseIf BoxName.StartsWith("GroupBoxPv") Then
            DrawPvChart()
        Else
            DrawSolChart()
        End If
    End Sub

    ''' <summary>Replaces the designer's placeholder series by a line series named Name.</summary>
    Private Sub AddChartSeries(ByVal MapChart As Chart, ByVal Name As String, ByVal Enabled As Boolean)
        Dim Line As New Series
        Line.Name = Name
        ' The series is bound to its chart area and legend by name, so these strings must match
        ' the ones defined on every chart passed in.
        Line.ChartArea = "ChartArea1"
        Line.Legend = "Legend1"
        Line.ChartType = SeriesChartType.Line
        ' An unchecked map's series is hidden but still receives points when redrawn.
        Line.Enabled = Enabled
        MapChart.Series.Add(Line)
    End Sub

    Private Sub ChartInit()
        ' Clearing first removes the existing series before the new ones are added. The series
        ' names are the keys DrawIgnChart1 looks up, so they must stay identical in both places.
        ChartIgnMap.Series.Clear()
        AddChartSeries(ChartIgnMap, "Map #1 / TPS 100%", CheckBoxMap1Tps3.Checked)
        AddChartSeries(ChartIgnMap, "Map #1 / TPS 66%", CheckBoxMap1Tps2.Checked)
        AddChartSeries(ChartIgnMap, "Map #1 / TPS 0-33%", CheckBoxMap1Tps1.Checked)
        AddChartSeries(ChartIgnMap, "Map #2 / TPS 100%", CheckBoxMap2Tps3.Checked)
        AddChartSeries(ChartIgnMap, "Map #2 / TPS 66%", CheckBoxMap2Tps2.Checked)
        AddChartSeries(ChartIgnMap, "Map #2 / TPS 0-33%", CheckBoxMap2Tps1.Checked)
    End Sub

    Private Sub ChartPvInit()
        ChartPvMap.Series.Clear()
        AddChartSeries(ChartPvMap, "PV Map #1", CheckBoxPvMap1.Checked)
        AddChartSeries(ChartPvMap, "PV Map #2", CheckBoxPvMap2.Checked)
        AddChartSeries(ChartPvMap, "PV Map #3", CheckBoxPvMap3.Checked)
        AddChartSeries(ChartPvMap, "PV Map #4", CheckBoxPvMap4.Checked)
        AddChartSeries(ChartPvMap, "PV Map #5", CheckBoxPvMap5.Checked)
    End Sub

    Private Sub ChartSolInit()
        ChartSolMap.Series.Clear()
        AddChartSeries(ChartSolMap, "TPS 67-100%", CheckBoxSol3.Checked)
        AddChartSeries(ChartSolMap, "TPS 34-66%", CheckBoxSol2.Checked)
        AddChartSeries(ChartSolMap, "TPS 0-33%", CheckBoxSol1.Checked)
    End Sub

    ''' <summary>Points (rpm, value) of the first Count columns of a map.</summary>
    Private Sub DrawSeries(ByVal Line As Series, ByVal RpmRow() As NumericUpDown, ByVal ValueRow() As NumericUpDown, ByVal Count As Integer)
        Line.Points.Clear()
        ' Count must not exceed the length the row was created with, or the index runs past the
        ' row.
        For I As Integer = 1 To Count
            ' Points are added in column order with RPM as X, so the line follows the columns. It
            ' rises left to right only when the RPM checks pass.
            Line.Points.AddXY(RpmRow(I).Value, ValueRow(I).Value)
        Next
    End Sub

    Private Sub DrawIgnChart1()
        ' All three TPS rows of a map share one point count, so changing NrIgnPointsMap1 shortens
        ' or lengthens three series at once.
        DrawSeries(ChartIgnMap.Series("Map #1 / TPS 100%"), Ign1Tps3Rpm.Rpm, Ign1Tps3Angle.Angle, NrIgnPointsMap1.Value)
        DrawSeries(ChartIgnMap.Series("Map #1 / TPS 66%"), Ign1Tps2Rpm.Rpm, Ign1Tps2Angle.Angle, NrIgnPointsMap1.Value)
        DrawSeries(ChartIgnMap.Series("Map #1 / TPS 0-33%"), Ign1Tps1Rpm.Rpm, Ign1Tps1Angle.Angle, NrIgnPointsMap1.Value)
        DrawSeries(ChartIgnMap.Series("Map #2 / TPS 100%"), Ign2Tps3Rpm.Rpm, Ign2Tps3Angle.Angle, NrIgnPointsMap2.Value)
        DrawSeries(ChartIgnMap.Series("Map #2 / TPS 66%"), Ign2Tps2Rpm.Rpm, Ign2Tps2Angle.Angle, NrIgnPointsMap2.Value)
        DrawSeries(ChartIgnMap.Series("Map #2 / TPS 0-33%"), Ign2Tps1Rpm.Rpm, Ign2Tps1Angle.Angle, NrIgnPointsMap2.Value)
    End Sub

    ''' <summary>Called from the designer's Value settings too: until the rows exist it does nothing.</summary>
    Private Sub DrawPvChart()
        ' Pv5Angle is the last PV row Form1_Load builds, so once it exists every PV row used below
        ' exists.
        If Pv5Angle Is Nothing Then Exit Sub
        DrawSeries(ChartPvMap.Series("PV Map #1"), Pv1Rpm.Rpm, Pv1Angle.Pv, PvMap1Points.Value)
        DrawSeries(ChartPvMap.Series("PV Map #2"), Pv2Rpm.Rpm, Pv2Angle.Pv, PvMap2Points.Value)
        DrawSeries(ChartPvMap.Series("PV Map #3"), Pv3Rpm.Rpm, Pv3Angle.Pv, PvMap3Points.Value)
        DrawSeries(ChartPvMap.Series("PV Map #4"), Pv4Rpm.Rpm, Pv4Angle.Pv, PvMap4Points.Value)
        DrawSeries(ChartPvMap.Series("PV Map #5"), Pv5Rpm.Rpm, Pv5Angle.Pv, PvMap5Points.Value)
    End Sub

    Private Sub DrawSolChart()
        ' Solenoid series always draw every column, since there is no point-count control for
        ' them.
        DrawSeries(ChartSolMap.Series("TPS 67-100%"), SolTps3Rpm.Rpm, SolTps3Pw.Pv, NrOfSolControls)
        DrawSeries(ChartSolMap.Series("TPS 34-66%"), SolTps2Rpm.Rpm, SolTps2Pw.Pv, NrOfSolControls)
        DrawSeries(ChartSolMap.Series("TPS 0-33%"), SolTps1Rpm.Rpm, SolTps1Pw.Pv, NrOfSolControls)
    End Sub

    ''' <summary>1 when the first Count RPM points of any of the rows do not rise strictly, else 0.</summary>
    Private Function ControlRpmPoints(ByVal Count As Integer, ByVal ParamArray Rows() As ClassDrawMap) As Integer
        For Each Row As ClassDrawMap In Rows
            ' Starting at 2 compares each point with the one before; a Count of 0 or 1 runs no
            ' comparison and returns 0. For 1000, 2000, 2000 the check at I = 3 finds 2000 <= 2000
            ' and returns 1, because equal points fail too.
            For I As Integer = 2 To Count
                ' The first failing pair in any row ends the whole check, so the caller cannot
                ' tell which row failed.
                If Row.Rpm(I).Value <= Row.Rpm(I - 1).Value Then Return 1
            Next
        Next
        Return 0
    End Function

    Public Function ControlRpmPointsMap1() As Integer
        ' One result covers all three TPS rows of ignition map 1, using that map's shared point
        ' count.
        Return ControlRpmPoints(NrIgnPointsMap1.Value, Ign1Tps3Rpm, Ign1Tps2Rpm, Ign1Tps1Rpm)
    End Function

    Public Function ControlRpmPointsMap2() As Integer
        Return ControlRpmPoints(NrIgnPointsMap2.Value, Ign2Tps3Rpm, Ign2Tps2Rpm, Ign2Tps1Rpm)
    End Function

    Public Function ControlRpmPointsPv1() As Integer
        Return ControlRpmPoints(PvMap1Points.Value, Pv1Rpm)
    End Function

    Public Function ControlRpmPointsPv2() As Integer
        Return ControlRpmPoints(PvMap2Points.Value, Pv2Rpm)
    End Function

    Public Function ControlRpmPointsPv3() As Integer
        Return ControlRpmPoints(PvMap3Points.Value, Pv3Rpm)
    End Function

    Public Function ControlRpmPointsPv4() As Integer
        Return ControlRpmPoints(PvMap4Points.Value, Pv4Rpm)
    End Function

    Public Function ControlRpmPointsPv5() As Integer
        Return ControlRpmPoints(PvMap5Points.Value, Pv5Rpm)
    End Function

    Public Function ControlRpmPointsDutySol() As Integer
        ' The solenoid rows are checked over all NrOfSolControls columns, matching what
        ' DrawSolChart draws.
        Return ControlRpmPoints(NrOfSolControls, SolTps3Rpm, SolTps2Rpm, SolTps1Rpm)
    End Function

End Class
