''' <summary>Calibrate TPS opened: shows the live TPS reading; OK stores it into Form1's TpsOpen.</summary>
Public Class FormCalibrateTpsOpen

    ''' <summary>The control that OK stores the reading into.</summary>
    Protected Overridable Function CalibratedControl() As NumericUpDown
        Return Form1.TpsOpen
    End Function

    Private Sub FormCalibrateTpsOpen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TimerTps.Enabled = True
    End Sub

    Private Sub TimerTps_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTps.Tick
        LabelTps.Text = ReadMonitorText()(1)
    End Sub

    Private Sub FormCalibrateTpsOpen_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        TimerTps.Enabled = False
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim Rpm, TpsReading, PvPosition As Integer
        AVR_ReadMonitor(Rpm, TpsReading, PvPosition)
        If comErr = 0 Then
            ' The reading goes up to 1023; the control takes up to its Maximum.
            CalibratedControl().Value = Math.Min(TpsReading, CalibratedControl().Maximum)
        End If
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

End Class
