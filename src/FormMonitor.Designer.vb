<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMonitor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TimerMonitor = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelRpm = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelTps = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelPvPosition = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TimerMonitor
        '
        Me.TimerMonitor.Interval = 200
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "rpm"
        '
        'LabelRpm
        '
        Me.LabelRpm.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelRpm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRpm.Location = New System.Drawing.Point(110, 15)
        Me.LabelRpm.Name = "LabelRpm"
        Me.LabelRpm.Size = New System.Drawing.Size(80, 20)
        Me.LabelRpm.Text = "---"
        Me.LabelRpm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "TPS reading"
        '
        'LabelTps
        '
        Me.LabelTps.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelTps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTps.Location = New System.Drawing.Point(110, 45)
        Me.LabelTps.Name = "LabelTps"
        Me.LabelTps.Size = New System.Drawing.Size(80, 20)
        Me.LabelTps.Text = "---"
        Me.LabelTps.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "PV position"
        '
        'LabelPvPosition
        '
        Me.LabelPvPosition.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelPvPosition.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPvPosition.Location = New System.Drawing.Point(110, 75)
        Me.LabelPvPosition.Name = "LabelPvPosition"
        Me.LabelPvPosition.Size = New System.Drawing.Size(80, 20)
        Me.LabelPvPosition.Text = "---"
        Me.LabelPvPosition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMonitor
        '
        Me.ClientSize = New System.Drawing.Size(210, 110)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelRpm)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelTps)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelPvPosition)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "FormMonitor"
        Me.Text = "Monitor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TimerMonitor As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelRpm As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelTps As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelPvPosition As System.Windows.Forms.Label
End Class
