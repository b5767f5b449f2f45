<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPvClose
    Inherits FormPvOpen

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FormPvClose
        '
        Me.Name = "FormPvClose"
        Me.Text = "Test Close PV"
        Me.ResumeLayout(False)

    End Sub

End Class
