Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintIgnitionMapsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPVMapsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSolenoidOutoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMiscToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ChartIgnMap As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CheckBoxPvMap5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPvMap4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPvMap3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPvMap2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPvMap1 As System.Windows.Forms.CheckBox
    Friend WithEvents ChartPvMap As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CheckBoxSol1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSol2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSol3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChartSolMap As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents GroupBoxStopSwitchMode As System.Windows.Forms.GroupBox
    Friend WithEvents LowLevelStop As System.Windows.Forms.CheckBox
    Friend WithEvents HighLevelStop As System.Windows.Forms.CheckBox
    Friend WithEvents IgnitionTest As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonIgnitionTest As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Advance4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Advance3 As System.Windows.Forms.NumericUpDown
End Class
