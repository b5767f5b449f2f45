' Handles the main form's map-editing controls and its printing of a screen capture. The
' point-count spinners call ManageControls, which enables the first N RPM and angle inputs of each
' ignition or PV map and disables the rest, and then a chart redraw follows. Checkbox handlers
' show or hide the TPS-related controls, keep the PowerJet 2 and duty-solenoid options mutually
' exclusive, and switch named chart series on or off. Printing selects a tab, repaints, copies the
' form's screen area into memoryImage, and then printDocument1_PrintPage stretches that bitmap
' into the page margins, so the capture must happen before Print is called.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonCalibrateTpsClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateTpsClose.Click
        ' Show is called on FormCalibrateTpsClose itself, so each click shows that same instance
        ' rather than creating a new window.
        FormCalibrateTpsClose.Show()
    End Sub

    Private Sub ButtonCalibrateTpsOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateTpsOpen.Click
        FormCalibrateTpsOpen.Show()
    End Sub

    Private Sub IgnMapSw_CheckedChanged(sender As System.Object, e As System.EventArgs)
        ' This method has no Handles clause; IgnMapSw_CheckedChanged_1 applies the same rule to
        ' IgnMap through the event: a checked switch locks IgnMap and an unchecked one unlocks it.
        If IgnMapSw.Checked = True Then
            IgnMap.Enabled = False
        Else
            IgnMap.Enabled = True
        End If
    End Sub

    Private Sub PvMapSw_CheckedChanged(sender As System.Object, e As System.EventArgs)
        ' Same inverse rule as the ignition switch: while PvMapSw is checked, PvMap cannot be
        ' edited.
        If PvMapSw.Checked = True Then
            PvMap.Enabled = False
        Else
            PvMap.Enabled = True
        End If
    End Sub


    Private Sub DutySolenoidEnable_CheckedChanged(sender As System.Object, e As System.EventArgs)
        ' Only the opposite checkbox is flipped here; the group-box enabling is done by
        ' DutySolenoidEnable_CheckedChanged_1, which is the method wired to the event.
        If DutySolenoidEnable.Checked = True Then

            PowerJet2Enable.Checked = False

        Else

            PowerJet2Enable.Checked = True

        End If
    End Sub

    Private Sub ManageControls()
        ' enable/disable RPM-controls depending of map points state


        ' map #1
        Dim Mappoint As Integer
        ' The whole pass is skipped until LoadInit is True, so spinner changes made while the form
        ' is still loading leave every input's Enabled state as it is.
        If LoadInit = True Then
            ' Ignition maps are handled as up to 12 points. Counting down from 13 to N+1 disables
            ' every slot past the chosen count; for example N=8 gives Mappoint=9 and disables
            ' slots 12, 11, 10 and 9.
            Mappoint = NrIgnPointsMap1.Value + 1
            For I As Integer = 13 To Mappoint Step -1

                ' The loop starts at 13 so that it still runs once when N=12, where Mappoint is
                ' 13, but this guard keeps index 13 itself from being touched; in that case
                ' nothing is disabled.
                If I < 13 Then
                    Ign1Tps1Rpm.Rpm(I).Enabled = False
                    Ign1Tps2Rpm.Rpm(I).Enabled = False
                    Ign1Tps3Rpm.Rpm(I).Enabled = False

                    Ign1Tps1Angle.Angle(I).Enabled = False
                    Ign1Tps2Angle.Angle(I).Enabled = False
                    Ign1Tps3Angle.Angle(I).Enabled = False
                End If

            Next


            ' After the unused slots are disabled, slots 1..N are enabled. With N=8 that is slots
            ' 1 to 8, so the two loops together cover slots 1 to 12 with no overlap. With N=0 this
            ' loop does not run.
            Mappoint = NrIgnPointsMap1.Value
            For I As Integer = 1 To Mappoint

                Ign1Tps1Rpm.Rpm(I).Enabled = True
                Ign1Tps2Rpm.Rpm(I).Enabled = True
                Ign1Tps3Rpm.Rpm(I).Enabled = True

                Ign1Tps1Angle.Angle(I).Enabled = True
                Ign1Tps2Angle.Angle(I).Enabled = True
                Ign1Tps3Angle.Angle(I).Enabled = True

            Next


            ' map #2
            Mappoint = NrIgnPointsMap2.Value + 1
            ' Map #2 uses the same 12-slot rule, driven by NrIgnPointsMap2, across its three TPS
            ' rows of RPM and angle inputs.
            For I As Integer = 13 To Mappoint Step -1

                If I < 13 Then
                    Ign2Tps1Rpm.Rpm(I).Enabled = False
                    Ign2Tps2Rpm.Rpm(I).Enabled = False
                    Ign2Tps3Rpm.Rpm(I).Enabled = False
                    Ign2Tps1Angle.Angle(I).Enabled = False
                    Ign2Tps2Angle.Angle(I).Enabled = False
                    Ign2Tps3Angle.Angle(I).Enabled = False
                End If

            Next


            Mappoint = NrIgnPointsMap2.Value
            For I As Integer = 1 To Mappoint

                Ign2Tps1Rpm.Rpm(I).Enabled = True
                Ign2Tps2Rpm.Rpm(I).Enabled = True
                Ign2Tps3Rpm.Rpm(I).Enabled = True
                Ign2Tps1Angle.Angle(I).Enabled = True
                Ign2Tps2Angle.Angle(I).Enabled = True
                Ign2Tps3Angle.Angle(I).Enabled = True


            Next

            ' PV maps hold at most 8 points, so the countdown starts at 9 and the I < 9 guard
            ' skips index 9. For example PvMap1Points=5 disables slots 8, 7 and 6 of both the RPM
            ' row and the Pv row.
            Mappoint = PvMap1Points.Value + 1
            For I As Integer = 9 To Mappoint Step -1

                If I < 9 Then
                    Pv1Rpm.Rpm(I).Enabled = False
                    Pv1Angle.Pv(I).Enabled = False
                End If

            Next


            Mappoint = PvMap1Points.Value
            ' Slots 1..N of PV map 1 are enabled; with N=5 that is slots 1 to 5.
            For I As Integer = 1 To Mappoint

                Pv1Rpm.Rpm(I).Enabled = True
                Pv1Angle.Pv(I).Enabled = True

            Next

            ' PV maps 2 to 5 repeat the same 8-slot disable-then-enable pattern, each driven by
            ' its own point-count spinner.
            Mappoint = PvMap2Points.Value + 1
            For I As Integer = 9 To Mappoint Step -1

                If I < 9 Then
                    Pv2Rpm.Rpm(I).Enabled = False
                    Pv2Angle.Pv(I).Enabled = False
                End If

            Next


            Mappoint = PvMap2Points.Value
            For I As Integer = 1 To Mappoint

                Pv2Rpm.Rpm(I).Enabled = True
                Pv2Angle.Pv(I).Enabled = True

            Next

            Mappoint = PvMap3Points.Value + 1
            For I As Integer = 9 To Mappoint Step -1

                If I < 9 Then
                    Pv3Rpm.Rpm(I).Enabled = False
                    Pv3Angle.Pv(I).Enabled = False
                End If

            Next


            Mappoint = PvMap3Points.Value
            For I As Integer = 1 To Mappoint

                Pv3Rpm.Rpm(I).Enabled = True
                Pv3Angle.Pv(I).Enabled = True

            Next


            Mappoint = PvMap4Points.Value + 1
            For I As Integer = 9 To Mappoint Step -1

                If I < 9 Then
                    Pv4Rpm.Rpm(I).Enabled = False
                    Pv4Angle.Pv(I).Enabled = False
                End If

            Next


            Mappoint = PvMap4Points.Value
            For I As Integer = 1 To Mappoint

                Pv4Rpm.Rpm(I).Enabled = True
                Pv4Angle.Pv(I).Enabled = True

            Next

            Mappoint = PvMap5Points.Value + 1
            For I As Integer = 9 To Mappoint Step -1

                If I < 9 Then
                    Pv5Rpm.Rpm(I).Enabled = False
                    Pv5Angle.Pv(I).Enabled = False
                End If

            Next


            Mappoint = PvMap5Points.Value
            For I As Integer = 1 To Mappoint

                Pv5Rpm.Rpm(I).Enabled = True
                Pv5Angle.Pv(I).Enabled = True

            Next

        End If

    End Sub

    Private Sub NrIgnPointsMap1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NrIgnPointsMap1.ValueChanged
        ' Both the control update and the redraw are held back until loading has finished.
        If LoadInit = True Then

            ManageControls()
            DrawIgnChart1()
        End If


    End Sub

    Private Sub NrIgnPointsMap2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NrIgnPointsMap2.ValueChanged
        If LoadInit = True Then

            ManageControls()
            ' The map #2 spinner also redraws through DrawIgnChart1, so the same chart routine is
            ' used for both ignition maps.
            DrawIgnChart1()
        End If


    End Sub

    Private Sub PvMap1Points_ValueChanged(sender As System.Object, e As System.EventArgs) Handles PvMap1Points.ValueChanged
        ' There is no LoadInit check here. ManageControls does nothing during loading because of
        ' its own check, but DrawPvChart still runs.
        ManageControls()
        DrawPvChart()
    End Sub

    Private Sub PvMap2Points_ValueChanged(sender As System.Object, e As System.EventArgs) Handles PvMap2Points.ValueChanged
        ManageControls()
        DrawPvChart()
    End Sub


    Private Sub PvMap3Points_ValueChanged(sender As System.Object, e As System.EventArgs) Handles PvMap3Points.ValueChanged
        ManageControls()
        DrawPvChart()
    End Sub



    Private Sub PvMap4Points_ValueChanged(sender As System.Object, e As System.EventArgs) Handles PvMap4Points.ValueChanged
        ManageControls()
        DrawPvChart()
    End Sub

    Private Sub PvMap5Points_ValueChanged(sender As System.Object, e As System.EventArgs) Handles PvMap5Points.ValueChanged
        ManageControls()
        DrawPvChart()
    End Sub

    Private Sub ButtonPlusIgn1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPlusIgn1.Click

        ' Before loading finishes the click does nothing.
        If LoadInit = False Then Exit Sub

        ' The step covers every slot from 1 to NrOfIgnControls, including slots disabled by
        ' ManageControls, and it shifts all three TPS rows of map #1 together.
        For I As Integer = 1 To NrOfIgnControls

            ' The limit is tested before the 0.1 is added, so a value below 85 always gets the
            ' full step; for example 84.95 becomes 85.05.
            If Ign1Tps1Angle.Angle(I).Value < 85 Then Ign1Tps1Angle.Angle(I).Value += 0.1
            If Ign1Tps2Angle.Angle(I).Value < 85 Then Ign1Tps2Angle.Angle(I).Value += 0.1
            If Ign1Tps3Angle.Angle(I).Value < 85 Then Ign1Tps3Angle.Angle(I).Value += 0.1


        Next


    End Sub

    Private Sub ButtonMinusIgn1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMinusIgn1.Click

        If LoadInit = False Then Exit Sub

        For I As Integer = 1 To NrOfIgnControls

            ' The floor test also comes before the step, so any positive value loses 0.1; for
            ' example 0.05 becomes -0.05.
            If Ign1Tps1Angle.Angle(I).Value > 0 Then Ign1Tps1Angle.Angle(I).Value -= 0.1
            If Ign1Tps2Angle.Angle(I).Value > 0 Then Ign1Tps2Angle.Angle(I).Value -= 0.1
            If Ign1Tps3Angle.Angle(I).Value > 0 Then Ign1Tps3Angle.Angle(I).Value -= 0.1


        Next


    End Sub

    Private Sub ButtonPlusIgn2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPlusIgn2.Click
        If LoadInit = False Then Exit Sub

        ' Same +0.1 step as ButtonPlusIgn1, applied to the three TPS rows of map #2.
        For I As Integer = 1 To NrOfIgnControls

            If Ign2Tps1Angle.Angle(I).Value < 85 Then Ign2Tps1Angle.Angle(I).Value += 0.1
            If Ign2Tps2Angle.Angle(I).Value < 85 Then Ign2Tps2Angle.Angle(I).Value += 0.1
            If Ign2Tps3Angle.Angle(I).Value < 85 Then Ign2Tps3Angle.Angle(I).Value += 0.1


        Next


    End Sub

    Private Sub ButtonMinusIgn2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMinusIgn2.Click
        If LoadInit = False Then Exit Sub

        ' Same -0.1 step as ButtonMinusIgn1, applied to the three TPS rows of map #2.
        For I As Integer = 1 To NrOfIgnControls

            If Ign2Tps1Angle.Angle(I).Value > 0 Then Ign2Tps1Angle.Angle(I).Value -= 0.1
            If Ign2Tps2Angle.Angle(I).Value > 0 Then Ign2Tps2Angle.Angle(I).Value -= 0.1
            If Ign2Tps3Angle.Angle(I).Value > 0 Then Ign2Tps3Angle.Angle(I).Value -= 0.1


        Next


    End Sub

    Private Sub TpsEnable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles TpsEnable.CheckedChanged
        ' Only the TPS 1 and TPS 2 group boxes and series checkboxes are shown or hidden; the TPS
        ' 3 (100%) boxes, CheckBoxMap1Tps3, CheckBoxMap2Tps3 and CheckBoxSol3 stay as they are in
        ' both branches.
        If TpsEnable.Checked = True Then
            GroupBoxIgnMap1Tps1.Visible = True
            GroupBoxIgnMap1Tps2.Visible = True
            GroupBoxIgnMap2Tps1.Visible = True
            GroupBoxIgnMap2Tps2.Visible = True
            ButtonCalibrateTpsClose.Enabled = True
            ButtonCalibrateTpsOpen.Enabled = True
            TpsClose.Enabled = True
            TpsOpen.Enabled = True
            PowerJet1OnTps.Enabled = True
            PowerJet1OffTps.Enabled = True
            GroupBoxSolenoidTps2.Visible = True
            GroupBoxSolenoidTps1.Visible = True
            PowerJet2OnTps.Enabled = True
            PowerJet2OffTps.Enabled = True
            TctMode.Visible = True
            CheckBoxMap1Tps2.Visible = True
            CheckBoxMap1Tps1.Visible = True
            CheckBoxMap2Tps2.Visible = True
            CheckBoxMap2Tps1.Visible = True
            CheckBox3DChart.Visible = True
            CheckBoxSol2.Visible = True
            CheckBoxSol1.Visible = True

        Else
            GroupBoxIgnMap1Tps1.Visible = False
            GroupBoxIgnMap1Tps2.Visible = False
            GroupBoxIgnMap2Tps1.Visible = False
            GroupBoxIgnMap2Tps2.Visible = False
            ButtonCalibrateTpsClose.Enabled = False
            ButtonCalibrateTpsOpen.Enabled = False
            TpsClose.Enabled = False
            TpsOpen.Enabled = False
            PowerJet1OnTps.Enabled = False
            PowerJet1OffTps.Enabled = False
            GroupBoxSolenoidTps2.Visible = False
            GroupBoxSolenoidTps1.Visible = False
            PowerJet2OnTps.Enabled = False
            PowerJet2OffTps.Enabled = False
            TctMode.Visible = False
            CheckBoxMap1Tps2.Visible = False
            ' Unchecking the hidden series boxes raises their CheckedChanged handlers, which
            ' disable the matching ignition chart series and redraw, so no hidden TPS band is left
            ' plotted. CheckBoxSol1 and CheckBoxSol2 are only hidden, so their solenoid series
            ' keep their state.
            CheckBoxMap1Tps2.Checked = False
            CheckBoxMap1Tps1.Visible = False
            CheckBoxMap1Tps1.Checked = False
            CheckBoxMap2Tps2.Visible = False
            CheckBoxMap2Tps2.Checked = False
            CheckBoxMap2Tps1.Visible = False
            CheckBoxMap2Tps1.Checked = False
            CheckBox3DChart.Visible = False
            CheckBoxSol2.Visible = False
            CheckBoxSol1.Visible = False
        End If


    End Sub

    Private Sub IgnMapSw_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles IgnMapSw.CheckedChanged
        ' This is the handler wired to IgnMapSw.CheckedChanged.
        If IgnMapSw.Checked = True Then
            IgnMap.Enabled = False
        Else
            IgnMap.Enabled = True
        End If
    End Sub

    Private Sub PvMapSw_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles PvMapSw.CheckedChanged
        If PvMapSw.Checked = True Then
            PvMap.Enabled = False
        Else
            PvMap.Enabled = True
        End If
    End Sub


    Private Sub PowerJet2Enable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles PowerJet2Enable.CheckedChanged
        ' This handler and DutySolenoidEnable_CheckedChanged_1 set each other's checkbox to the
        ' opposite value. The second handler then writes back the value this checkbox already
        ' holds, so CheckedChanged is not raised again and the exchange stops after one round.
        ' Exactly one of GroupBoxPowerJet2 and GroupBoxSolenoid is left enabled.
        If PowerJet2Enable.Checked = True Then
            DutySolenoidEnable.Checked = False
            GroupBoxPowerJet2.Enabled = True
            GroupBoxSolenoid.Enabled = False
        Else
            DutySolenoidEnable.Checked = True
            GroupBoxPowerJet2.Enabled = False
            GroupBoxSolenoid.Enabled = True
        End If

    End Sub

    Private Sub DutySolenoidEnable_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles DutySolenoidEnable.CheckedChanged
        ' Mirror of PowerJet2Enable_CheckedChanged: the solenoid box is enabled exactly when
        ' PowerJet2 is off.
        If DutySolenoidEnable.Checked = True Then

            PowerJet2Enable.Checked = False
            GroupBoxPowerJet2.Enabled = False
            GroupBoxSolenoid.Enabled = True


        Else

            PowerJet2Enable.Checked = True
            GroupBoxPowerJet2.Enabled = True
            GroupBoxSolenoid.Enabled = False

        End If

    End Sub

    Private Sub CheckBox3DChart_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox3DChart.CheckedChanged
        ' Any exception here is swallowed, for example when ChartIgnMap has no chart area at index
        ' 0, and the 3D setting then stays unchanged.
        Try
            If CheckBox3DChart.Checked = True Then
                ChartIgnMap.ChartAreas(0).Area3DStyle.Enable3D = True

            Else
                ChartIgnMap.ChartAreas(0).Area3DStyle.Enable3D = False
            End If

        Catch

        End Try
    End Sub

    Private Sub CheckBoxMap1Tps3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMap1Tps3.CheckedChanged
        Try
            If CheckBoxMap1Tps3.Checked = True Then
                ' Series are looked up by name, so these strings must match the series names
                ' exactly. If a lookup fails, the empty Catch skips both the toggle and the
                ' DrawIgnChart1 call.
                ChartIgnMap.Series("Map #1 / TPS 100%").Enabled = True

            Else
                ChartIgnMap.Series("Map #1 / TPS 100%").Enabled = False

            End If
            ' The redraw comes after the series flag is set, so DrawIgnChart1 sees the new enabled
            ' state.
            DrawIgnChart1()

        Catch

        End Try
    End Sub

    Private Sub CheckBoxMap1Tps2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMap1Tps2.CheckedChanged
        Try
            If CheckBoxMap1Tps2.Checked = True Then
                ChartIgnMap.Series("Map #1 / TPS 66%").Enabled = True

            Else
                ChartIgnMap.Series("Map #1 / TPS 66%").Enabled = False

            End If
            DrawIgnChart1()

        Catch

        End Try
    End Sub

    Private Sub CheckBoxMap1Tps1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMap1Tps1.CheckedChanged
        Try
            If CheckBoxMap1Tps1.Checked = True Then
                ChartIgnMap.Series("Map #1 / TPS 0-33%").Enabled = True

            Else
                ChartIgnMap.Series("Map #1 / TPS 0-33%").Enabled = False

            End If
            DrawIgnChart1()

        Catch

        End Try
    End Sub

    Private Sub CheckBoxMap2Tps3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMap2Tps3.CheckedChanged
        Try
            If CheckBoxMap2Tps3.Checked = True Then
                ChartIgnMap.Series("Map #2 / TPS 100%").Enabled = True

            Else
                ChartIgnMap.Series("Map #2 / TPS 100%").Enabled = False

            End If
            DrawIgnChart1()

        Catch

        End Try
    End Sub

    Private Sub CheckBoxMap2Tps2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMap2Tps2.CheckedChanged
        Try
            If CheckBoxMap2Tps2.Checked = True Then
                ChartIgnMap.Series("Map #2 / TPS 66%").Enabled = True

            Else
                ChartIgnMap.Series("Map #2 / TPS 66%").Enabled = False

            End If
            DrawIgnChart1()

        Catch

        End Try
    End Sub

    Private Sub CheckBoxMap2Tps1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxMap2Tps1.CheckedChanged
        Try
            If CheckBoxMap2Tps1.Checked = True Then
                ChartIgnMap.Series("Map #2 / TPS 0-33%").Enabled = True

            Else
                ChartIgnMap.Series("Map #2 / TPS 0-33%").Enabled = False

            End If
            DrawIgnChart1()

        Catch

        End Try
    End Sub

    Private Sub CheckBoxPvMap1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPvMap1.CheckedChanged
        Try
            If CheckBoxPvMap1.Checked = True Then
                ' Unlike the ignition checkboxes, the PV series toggles only flip Enabled and call
                ' no redraw routine.
                ChartPvMap.Series("PV Map #1").Enabled = True

            Else
                ChartPvMap.Series("PV Map #1").Enabled = False

            End If


        Catch

        End Try
    End Sub

    Private Sub CheckBoxPvMap2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPvMap2.CheckedChanged
        Try
            If CheckBoxPvMap2.Checked = True Then
                ChartPvMap.Series("PV Map #2").Enabled = True

            Else
                ChartPvMap.Series("PV Map #2").Enabled = False

            End If


        Catch

        End Try
    End Sub

    Private Sub CheckBoxPvMap3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPvMap3.CheckedChanged
        Try
            If CheckBoxPvMap3.Checked = True Then
                ChartPvMap.Series("PV Map #3").Enabled = True

            Else
                ChartPvMap.Series("PV Map #3").Enabled = False

            End If


        Catch

        End Try
    End Sub

    Private Sub CheckBoxPvMap4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPvMap4.CheckedChanged
        Try
            If CheckBoxPvMap4.Checked = True Then
                ChartPvMap.Series("PV Map #4").Enabled = True

            Else
                ChartPvMap.Series("PV Map #4").Enabled = False

            End If


        Catch

        End Try
    End Sub

    Private Sub CheckBoxPvMap5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPvMap5.CheckedChanged
        Try
            If CheckBoxPvMap5.Checked = True Then
                ChartPvMap.Series("PV Map #5").Enabled = True

            Else
                ChartPvMap.Series("PV Map #5").Enabled = False

            End If


        Catch

        End Try
    End Sub

    Private Sub CheckBoxSol3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSol3.CheckedChanged
        Try
            If CheckBoxSol3.Checked = True Then
                ' The solenoid chart series are also matched by their TPS-band names, and a
                ' missing name is swallowed by the Catch.
                ChartSolMap.Series("TPS 67-100%").Enabled = True

            Else
                ChartSolMap.Series("TPS 67-100%").Enabled = False

            End If


        Catch

        End Try
    End Sub


    Private Sub CheckBoxSol2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSol2.CheckedChanged
        Try
            If CheckBoxSol2.Checked = True Then
                ChartSolMap.Series("TPS 34-66%").Enabled = True

            Else
                ChartSolMap.Series("TPS 34-66%").Enabled = False

            End If


        Catch

        End Try
    End Sub


    Private Sub CheckBoxSol1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSol1.CheckedChanged
        Try
            If CheckBoxSol1.Checked = True Then
                ChartSolMap.Series("TPS 0-33%").Enabled = True

            Else
                ChartSolMap.Series("TPS 0-33%").Enabled = False

            End If


        Catch

        End Try
    End Sub


    'DIALOGS...
    Private Sub CaptureScreen()
        ' myGraphics is used only to make the bitmap match the form's display format, and it is
        ' disposed at the end.
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' memoryImage is the field that printDocument1_PrintPage draws. It holds the latest
        ' capture until the next print, which disposes it.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        ' Me.Location and Me.Size are the form's outer bounds, including the border and title bar,
        ' in screen coordinates. The copy takes whatever pixels are on screen there, so any window
        ' lying over the form is captured as well.
        memoryGraphics.CopyFromScreen(Me.Location.X, Me.Location.Y, 0, 0, s)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub

    Private Sub printDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles printDocument1.PrintPage
        ' The capture is stretched to the area inside the margins without keeping its aspect
        ' ratio. For example, a landscape page of 1100 x 850 hundredths of an inch with 100 on
        ' each side gives a 900 x 650 target.
        e.Graphics.DrawImage(memoryImage, e.PageSettings.Margins.Left, e.PageSettings.Margins.Top, e.PageBounds.Width - e.PageSettings.Margins.Left - e.PageSettings.Margins.Right, e.PageBounds.Height - e.PageSettings.Margins.Top - e.PageSettings.Margins.Bottom)
    End Sub

    Private Sub initPageSetupDialog()
        ' A fresh PageSettings replaces any earlier page setup choices; printExecute later reads
        ' its Margins.
        pageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings()
    End Sub

    Private Sub printExecute()

        ' Focus is moved to IgnMapSw and the form is repainted before the copy, so the capture
        ' shows the newly selected tab fully drawn.
        IgnMapSw.Focus()
        Refresh()
        ' The capture is taken before PrintDialog1 opens, so the dialog does not appear in the
        ' image; cancelling the dialog leaves the new capture in memoryImage without printing it.
        CaptureScreen()

        If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            printDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Landscape is forced whatever the printer defaults are. The margins come from
            ' pageSetupDialog1.PageSettings, which must already have been assigned by
            ' initPageSetupDialog or by the Page Setup menu item.
            printDocument1.DefaultPageSettings.Landscape = True
            printDocument1.DefaultPageSettings.Margins = pageSetupDialog1.PageSettings.Margins
            printDocument1.Print()
        End If

    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        ' Each opening starts from new default settings, so the margins chosen last time are not
        ' kept. Orientation is fixed to landscape to match what printExecute forces.
        pageSetupDialog1.PageSettings = New System.Drawing.Printing.PageSettings()
        pageSetupDialog1.PageSettings.Landscape = True
        pageSetupDialog1.AllowOrientation = False

        pageSetupDialog1.ShowDialog()

    End Sub

    Private Sub PrintIgnitionMapsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintIgnitionMapsToolStripMenuItem.Click
        ' The tab is selected before printExecute, because printing works from a capture of what
        ' is currently on screen.
        TabControl1.SelectedTab = TabIgnMap1
        printExecute()
    End Sub


    Private Sub PrintPVMapsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPVMapsToolStripMenuItem.Click
        TabControl1.SelectedTab = TabPVMaps
        printExecute()
    End Sub
    Private Sub PrintSolenoidOutoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSolenoidOutoutToolStripMenuItem.Click
        TabControl1.SelectedTab = TabSolenoidOutput
        printExecute()
    End Sub
    Private Sub PrintMiscToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintMiscToolStripMenuItem.Click
        TabControl1.SelectedTab = TabMisc
        printExecute()
    End Sub

End Class
