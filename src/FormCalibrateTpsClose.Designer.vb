<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCalibrateTpsClose
    Inherits FormCalibrateTpsOpen

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FormCalibrateTpsClose
        '
        Me.Name = "FormCalibrateTpsClose"
        Me.Text = "TPS closed (0%)"
        Me.ResumeLayout(False)

    End Sub

End Class
