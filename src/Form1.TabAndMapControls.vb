' Declares part of the Form1 window's control fields: numeric inputs, labels, buttons, group
' boxes, panels, tab pages and the tab control holding them, menu items, a timer, a progress bar
' and two charts. It holds no logic, and each field stays Nothing until some code assigns it.
' Every field is Friend WithEvents, so other code in the same assembly can reach it, and any
' method in the class with a Handles clause on it is hooked to whatever instance the field
' currently holds. Because other partial parts of Form1 share these fields, renaming one means
' renaming every Handles clause and reference to it.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A NumericUpDown's Value is a Decimal clamped between its Minimum and Maximum, so code
    ''' reading these fields must convert it before doing integer or byte arithmetic.
    ''' </summary>
    Friend WithEvents NumericUpDown575 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown576 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown577 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelProgramProgress As System.Windows.Forms.Label
    Friend WithEvents LabelReadProgress As System.Windows.Forms.Label
    ''' <summary>
    ''' This field has the same name as the ProgressBar type, so inside Form1 an unqualified
    ''' ProgressBar means this field and not the type.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFileName As System.Windows.Forms.Label
    ''' <summary>
    ''' Because the field is WithEvents, any Handles Timer2.Tick method runs on the UI thread at
    ''' each interval once the timer is enabled, so such a handler can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DescriptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelDescription As System.Windows.Forms.Label
    Friend WithEvents Misc As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents MapSwitch As System.Windows.Forms.CheckBox
    Friend WithEvents StaticAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents RevLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents IgnitionMap As System.Windows.Forms.NumericUpDown
    Friend WithEvents DelayComp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TabIgnMap1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxIgnMap1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonIgn1Minus As System.Windows.Forms.Button
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents ButtonIgn1Plus As System.Windows.Forms.Button
    Friend WithEvents CopyUpMap1_3to2 As System.Windows.Forms.Button
    Friend WithEvents CopyMap1ToMap2 As System.Windows.Forms.Button
    Friend WithEvents CopyUpMap1_2to1 As System.Windows.Forms.Button
    Friend WithEvents CopyDownMap1_2to3 As System.Windows.Forms.Button
    Friend WithEvents CopyDownMap1_1to2 As System.Windows.Forms.Button
    ''' <summary>
    ''' This field has the same name as the TabControl type, so inside Form1 an unqualified
    ''' TabControl means this field. Any declaration that needs the type must spell out
    ''' System.Windows.Forms.TabControl, as done here.
    ''' </summary>
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IgnitionTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Chart type lives in the System.Windows.Forms.DataVisualization assembly, which the
    ''' project must reference for this declaration to compile.
    ''' </summary>
    Friend WithEvents ChartMap1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabIgnMap2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxIgnMap2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonIgn2Minus As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ButtonIgn2Plus As System.Windows.Forms.Button
    Friend WithEvents CopyMap2ToMap1 As System.Windows.Forms.Button
    Friend WithEvents CopyUpMap2_3to2 As System.Windows.Forms.Button
    Friend WithEvents CopyUpMap2_2to1 As System.Windows.Forms.Button
    Friend WithEvents CopyDownMap2_2to3 As System.Windows.Forms.Button
    Friend WithEvents CopyDownMap2_1to2 As System.Windows.Forms.Button
    Friend WithEvents ChartMap2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelPJ2 As System.Windows.Forms.Panel
    Friend WithEvents GpoRpm2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PanelGpoLeft As System.Windows.Forms.Panel

End Class
