' Handles user actions on the form: clearing the description after confirmation, sending the
' pulse-width test command, and keeping the low-level and high-level stop checkboxes opposite to
' each other. The two stop handlers trigger each other and rely on the last setter call changing
' nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TextBoxDescription_Click(sender As System.Object, e As System.EventArgs) Handles TextBoxDescription.Click
        Dim result As DialogResult
        ' An empty description is left alone without asking; text is cleared only when the user
        ' answers OK.
        If TextBoxDescription.Text.Length > 0 Then
            result = MsgBox("New Description?", vbOKCancel, " ")
            If result = DialogResult.OK Then
                TextBoxDescription.Text = ""
            End If
        End If
    End Sub

    Private Sub ButtonIgnitionTest_Click(sender As System.Object, e As System.EventArgs) Handles ButtonIgnitionTest.Click
        Call AVR_SendCommand(INTERNAL_COMMAND_CODE.PULSE_WIDTH_TEST)
    End Sub

    Private Sub LowLevelStop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles LowLevelStop.CheckedChanged
        ' Unchecking Low checks High, whose handler sets Low False again; that changes nothing, so
        ' no further event fires.
        If LowLevelStop.Checked Then
            HighLevelStop.Checked = False
        Else
            HighLevelStop.Checked = True
        End If
    End Sub

    Private Sub HighLevelStop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles HighLevelStop.CheckedChanged
        If HighLevelStop.Checked Then
            LowLevelStop.Checked = False
        Else
            LowLevelStop.Checked = True
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block lets the base dispose run even if disposing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
