''' <summary>Test Open: moves the PV to Form1's open position and shows where the product reports it.</summary>
Public Class FormPvOpen

    ''' <summary>The position that the window moves the PV to.</summary>
    Protected Overridable Function TestPosition() As Integer
        Return Form1.PvOpenPosition.Value
    End Function

    Private Sub FormPvOpen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AVR_SetPvPosition(TestPosition())
        TimerPv.Enabled = True
    End Sub

    Private Sub TimerPv_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPv.Tick
        LabelPvPosition.Text = ReadMonitorText()(2)
    End Sub

    Private Sub FormPvOpen_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        TimerPv.Enabled = False
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

End Class
