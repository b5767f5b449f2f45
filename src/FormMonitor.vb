''' <summary>Live rpm, TPS reading and PV position of the product, polled while the window is open.</summary>
Public Class FormMonitor

    Private Sub FormMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TimerMonitor.Enabled = True
    End Sub

    Private Sub TimerMonitor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMonitor.Tick
        Dim Values() As String = ReadMonitorText()
        LabelRpm.Text = Values(0)
        LabelTps.Text = Values(1)
        LabelPvPosition.Text = Values(2)
    End Sub

    Private Sub FormMonitor_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        TimerMonitor.Enabled = False
    End Sub

End Class
