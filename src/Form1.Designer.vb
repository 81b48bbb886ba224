Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.5R, 0R)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintIgnitionMap1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintIgnitionMap2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintMiscToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IgnitionTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LabelFTconnect = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelAVRconnect = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelSoftwareVer = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonProgram = New System.Windows.Forms.Button()
        Me.LabelProgram = New System.Windows.Forms.Label()
        Me.LabelRead = New System.Windows.Forms.Label()
        Me.ButtonRead = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.NumericUpDown481 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown482 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown483 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown484 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown485 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown486 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown487 = New System.Windows.Forms.NumericUpDown()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.NumericUpDown488 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown489 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown490 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown491 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown492 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown493 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown494 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown495 = New System.Windows.Forms.NumericUpDown()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.NumericUpDown496 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown497 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown498 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown499 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown500 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown501 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown502 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown503 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown504 = New System.Windows.Forms.NumericUpDown()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.NumericUpDown505 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown506 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown507 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown508 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown509 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown510 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown511 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown512 = New System.Windows.Forms.NumericUpDown()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.NumericUpDown513 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown514 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown515 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown516 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown517 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown518 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown519 = New System.Windows.Forms.NumericUpDown()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.NumericUpDown520 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown521 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown522 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown523 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown524 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown525 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown526 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown527 = New System.Windows.Forms.NumericUpDown()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.NumericUpDown528 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown529 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown530 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown531 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown532 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown533 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown534 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown535 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown536 = New System.Windows.Forms.NumericUpDown()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Label296 = New System.Windows.Forms.Label()
        Me.NumericUpDown537 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown538 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown539 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown540 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown541 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown542 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown543 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown544 = New System.Windows.Forms.NumericUpDown()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label300 = New System.Windows.Forms.Label()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.NumericUpDown545 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown546 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown547 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown548 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown549 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown550 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown551 = New System.Windows.Forms.NumericUpDown()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.NumericUpDown552 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown553 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown554 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown555 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown556 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown557 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown558 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown559 = New System.Windows.Forms.NumericUpDown()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.NumericUpDown560 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown561 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown562 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown563 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown564 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown565 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown566 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown567 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown568 = New System.Windows.Forms.NumericUpDown()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.NumericUpDown569 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown570 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown571 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown572 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown573 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown574 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown575 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown576 = New System.Windows.Forms.NumericUpDown()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.Label319 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.NumericUpDown577 = New System.Windows.Forms.NumericUpDown()
        Me.LabelProgramProgress = New System.Windows.Forms.Label()
        Me.LabelReadProgress = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelFileName = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LabelDescription = New System.Windows.Forms.Label()
        Me.Misc = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PanelPJ2 = New System.Windows.Forms.Panel()
        Me.GpoRpm2 = New System.Windows.Forms.NumericUpDown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelGpoLeft = New System.Windows.Forms.Panel()
        Me.LabelGpoLeft = New System.Windows.Forms.Label()
        Me.PanelGpoRight = New System.Windows.Forms.Panel()
        Me.LabelGpoRight = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PanelGpoCenter = New System.Windows.Forms.Panel()
        Me.LabelGpoCenter = New System.Windows.Forms.Label()
        Me.GpoInvert = New System.Windows.Forms.CheckBox()
        Me.GpoRpm1 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GpoType = New System.Windows.Forms.ComboBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.MapSwitch = New System.Windows.Forms.CheckBox()
        Me.StaticAngle = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.RevLimit = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.IgnitionMap = New System.Windows.Forms.NumericUpDown()
        Me.DelayComp = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TabIgnMap1 = New System.Windows.Forms.TabPage()
        Me.GroupBoxIgnMap1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ChartMap1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonIgn1Minus = New System.Windows.Forms.Button()
        Me.Label384 = New System.Windows.Forms.Label()
        Me.ButtonIgn1Plus = New System.Windows.Forms.Button()
        Me.CopyUpMap1_3to2 = New System.Windows.Forms.Button()
        Me.CopyMap1ToMap2 = New System.Windows.Forms.Button()
        Me.CopyUpMap1_2to1 = New System.Windows.Forms.Button()
        Me.CopyDownMap1_2to3 = New System.Windows.Forms.Button()
        Me.CopyDownMap1_1to2 = New System.Windows.Forms.Button()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabIgnMap2 = New System.Windows.Forms.TabPage()
        Me.GroupBoxIgnMap2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.ChartMap2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ButtonIgn2Minus = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ButtonIgn2Plus = New System.Windows.Forms.Button()
        Me.CopyMap2ToMap1 = New System.Windows.Forms.Button()
        Me.CopyUpMap2_3to2 = New System.Windows.Forms.Button()
        Me.CopyUpMap2_2to1 = New System.Windows.Forms.Button()
        Me.CopyDownMap2_2to3 = New System.Windows.Forms.Button()
        Me.CopyDownMap2_1to2 = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown544, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown552, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown559, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown561, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown564, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown568, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown572, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown576, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown577, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Misc.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.PanelPJ2.SuspendLayout()
        CType(Me.GpoRpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelGpoLeft.SuspendLayout()
        Me.PanelGpoRight.SuspendLayout()
        Me.PanelGpoCenter.SuspendLayout()
        CType(Me.GpoRpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabIgnMap1.SuspendLayout()
        Me.GroupBoxIgnMap1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ChartMap1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.TabIgnMap2.SuspendLayout()
        Me.GroupBoxIgnMap2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.ChartMap2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DescriptionToolStripMenuItem, Me.MonitorToolStripMenuItem, Me.TestToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1158, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1, Me.ToolStripSeparator1, Me.PageSetupToolStripMenuItem, Me.PrintToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, NrOfControls)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(133, 22)
        Me.SaveToolStripMenuItem1.Text = "Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(130, 6)
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintIgnitionMap1ToolStripMenuItem, Me.PrintIgnitionMap2ToolStripMenuItem, Me.PrintMiscToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintIgnitionMap1ToolStripMenuItem
        '
        Me.PrintIgnitionMap1ToolStripMenuItem.Name = "PrintIgnitionMap1ToolStripMenuItem"
        Me.PrintIgnitionMap1ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintIgnitionMap1ToolStripMenuItem.Text = "Print Ignition Map #1"
        '
        'PrintIgnitionMap2ToolStripMenuItem
        '
        Me.PrintIgnitionMap2ToolStripMenuItem.Name = "PrintIgnitionMap2ToolStripMenuItem"
        Me.PrintIgnitionMap2ToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintIgnitionMap2ToolStripMenuItem.Text = "Print Ignition Map #2"
        '
        'PrintMiscToolStripMenuItem
        '
        Me.PrintMiscToolStripMenuItem.Name = "PrintMiscToolStripMenuItem"
        Me.PrintMiscToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintMiscToolStripMenuItem.Text = "Print Misc"
        '
        'DescriptionToolStripMenuItem
        '
        Me.DescriptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem})
        Me.DescriptionToolStripMenuItem.Name = "DescriptionToolStripMenuItem"
        Me.DescriptionToolStripMenuItem.Size = New System.Drawing.Size(79, NrOfControls)
        Me.DescriptionToolStripMenuItem.Text = "Description"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'MonitorToolStripMenuItem
        '
        Me.MonitorToolStripMenuItem.Name = "MonitorToolStripMenuItem"
        Me.MonitorToolStripMenuItem.Size = New System.Drawing.Size(62, NrOfControls)
        Me.MonitorToolStripMenuItem.Text = "Monitor"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IgnitionTestToolStripMenuItem})
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(41, NrOfControls)
        Me.TestToolStripMenuItem.Text = "Test"
        '
        'IgnitionTestToolStripMenuItem
        '
        Me.IgnitionTestToolStripMenuItem.Name = "IgnitionTestToolStripMenuItem"
        Me.IgnitionTestToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.IgnitionTestToolStripMenuItem.Text = "Ignition Test"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, NrOfControls)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LabelFTconnect
        '
        Me.LabelFTconnect.BackColor = System.Drawing.Color.Salmon
        Me.LabelFTconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFTconnect.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelFTconnect.Name = "LabelFTconnect"
        Me.LabelFTconnect.Size = New System.Drawing.Size(100, NrOfControls)
        Me.LabelFTconnect.TabIndex = 21
        Me.LabelFTconnect.Text = "not connected"
        Me.LabelFTconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelFTconnect)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(412, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programmer"
        '
        'LabelAVRconnect
        '
        Me.LabelAVRconnect.BackColor = System.Drawing.Color.Salmon
        Me.LabelAVRconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelAVRconnect.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelAVRconnect.Name = "LabelAVRconnect"
        Me.LabelAVRconnect.Size = New System.Drawing.Size(100, NrOfControls)
        Me.LabelAVRconnect.TabIndex = 21
        Me.LabelAVRconnect.Text = "not connected"
        Me.LabelAVRconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelAVRconnect)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(546, 29)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product"
        '
        'LabelSoftwareVer
        '
        Me.LabelSoftwareVer.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelSoftwareVer.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelSoftwareVer.Name = "LabelSoftwareVer"
        Me.LabelSoftwareVer.Size = New System.Drawing.Size(100, NrOfControls)
        Me.LabelSoftwareVer.TabIndex = 21
        Me.LabelSoftwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelSoftwareVer)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(680, 29)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Firmware"
        '
        'ButtonProgram
        '
        Me.ButtonProgram.Location = New System.Drawing.Point(827, 28)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New System.Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        '
        'LabelProgram
        '
        Me.LabelProgram.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New System.Drawing.Point(908, 29)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(80, NrOfControls)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRead
        '
        Me.LabelRead.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New System.Drawing.Point(908, 58)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New System.Drawing.Size(80, NrOfControls)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRead
        '
        Me.ButtonRead.Location = New System.Drawing.Point(827, 57)
        Me.ButtonRead.Name = "ButtonRead"
        Me.ButtonRead.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRead.TabIndex = 54
        Me.ButtonRead.Text = "Read"
        Me.ButtonRead.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox22.Controls.Add(Me.Label275)
        Me.GroupBox22.Controls.Add(Me.Label276)
        Me.GroupBox22.Controls.Add(Me.Label277)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown481)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown482)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown483)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown484)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown485)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown486)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown487)
        Me.GroupBox22.Controls.Add(Me.Label278)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown488)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown489)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown490)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown491)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown492)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown493)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown494)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown495)
        Me.GroupBox22.Controls.Add(Me.Label279)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown496)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown497)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown498)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown499)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown500)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown501)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown502)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown503)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown504)
        Me.GroupBox22.Controls.Add(Me.Label280)
        Me.GroupBox22.Controls.Add(Me.Label281)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown505)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown506)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown507)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown508)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown509)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown510)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown511)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown512)
        Me.GroupBox22.Controls.Add(Me.Label282)
        Me.GroupBox22.Controls.Add(Me.Label283)
        Me.GroupBox22.Controls.Add(Me.Label284)
        Me.GroupBox22.Controls.Add(Me.Label285)
        Me.GroupBox22.Controls.Add(Me.Label286)
        Me.GroupBox22.Controls.Add(Me.Label287)
        Me.GroupBox22.Controls.Add(Me.Label288)
        Me.GroupBox22.Controls.Add(Me.Label289)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 225)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox22.TabIndex = 156
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Gear Group 2"
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label275.Location = New System.Drawing.Point(6, 119)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(72, 13)
        Me.Label275.TabIndex = 154
        Me.Label275.Text = "TPS 67-100%"
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label276.Location = New System.Drawing.Point(6, 93)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(66, 13)
        Me.Label276.TabIndex = 153
        Me.Label276.Text = "TPS 34-66%"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label277.Location = New System.Drawing.Point(6, 67)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(60, 13)
        Me.Label277.TabIndex = 152
        Me.Label277.Text = "TPS 0-33%"
        '
        'NumericUpDown481
        '
        Me.NumericUpDown481.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown481.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown481.Name = "NumericUpDown481"
        Me.NumericUpDown481.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown481.TabIndex = 151
        Me.NumericUpDown481.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown481.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown482
        '
        Me.NumericUpDown482.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown482.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown482.Name = "NumericUpDown482"
        Me.NumericUpDown482.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown482.TabIndex = 150
        Me.NumericUpDown482.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown482.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown483
        '
        Me.NumericUpDown483.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown483.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown483.Name = "NumericUpDown483"
        Me.NumericUpDown483.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown483.TabIndex = 149
        Me.NumericUpDown483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown483.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown484
        '
        Me.NumericUpDown484.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown484.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown484.Name = "NumericUpDown484"
        Me.NumericUpDown484.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown484.TabIndex = 148
        Me.NumericUpDown484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown485
        '
        Me.NumericUpDown485.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown485.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown485.Name = "NumericUpDown485"
        Me.NumericUpDown485.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown485.TabIndex = 147
        Me.NumericUpDown485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown486
        '
        Me.NumericUpDown486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown486.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown486.Name = "NumericUpDown486"
        Me.NumericUpDown486.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown486.TabIndex = 146
        Me.NumericUpDown486.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown487
        '
        Me.NumericUpDown487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown487.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown487.Name = "NumericUpDown487"
        Me.NumericUpDown487.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown487.TabIndex = 145
        Me.NumericUpDown487.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label278.Location = New System.Drawing.Point(544, 119)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(16, 13)
        Me.Label278.TabIndex = 143
        Me.Label278.Text = "%"
        '
        'NumericUpDown488
        '
        Me.NumericUpDown488.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown488.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown488.Name = "NumericUpDown488"
        Me.NumericUpDown488.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown488.TabIndex = 144
        Me.NumericUpDown488.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown489
        '
        Me.NumericUpDown489.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown489.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown489.Name = "NumericUpDown489"
        Me.NumericUpDown489.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown489.TabIndex = 142
        Me.NumericUpDown489.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown489.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown490
        '
        Me.NumericUpDown490.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown490.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown490.Name = "NumericUpDown490"
        Me.NumericUpDown490.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown490.TabIndex = 141
        Me.NumericUpDown490.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown490.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown491
        '
        Me.NumericUpDown491.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown491.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown491.Name = "NumericUpDown491"
        Me.NumericUpDown491.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown491.TabIndex = 140
        Me.NumericUpDown491.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown491.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown492
        '
        Me.NumericUpDown492.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown492.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown492.Name = "NumericUpDown492"
        Me.NumericUpDown492.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown492.TabIndex = 139
        Me.NumericUpDown492.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown493
        '
        Me.NumericUpDown493.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown493.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown493.Name = "NumericUpDown493"
        Me.NumericUpDown493.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown493.TabIndex = 138
        Me.NumericUpDown493.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown494
        '
        Me.NumericUpDown494.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown494.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown494.Name = "NumericUpDown494"
        Me.NumericUpDown494.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown494.TabIndex = 137
        Me.NumericUpDown494.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown495
        '
        Me.NumericUpDown495.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown495.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown495.Name = "NumericUpDown495"
        Me.NumericUpDown495.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown495.TabIndex = 136
        Me.NumericUpDown495.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label279.Location = New System.Drawing.Point(544, 93)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(16, 13)
        Me.Label279.TabIndex = 134
        Me.Label279.Text = "%"
        '
        'NumericUpDown496
        '
        Me.NumericUpDown496.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown496.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown496.Name = "NumericUpDown496"
        Me.NumericUpDown496.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown496.TabIndex = 135
        Me.NumericUpDown496.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown497
        '
        Me.NumericUpDown497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown497.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown497.Name = "NumericUpDown497"
        Me.NumericUpDown497.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown497.TabIndex = 133
        Me.NumericUpDown497.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown497.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown498
        '
        Me.NumericUpDown498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown498.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown498.Name = "NumericUpDown498"
        Me.NumericUpDown498.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown498.TabIndex = 132
        Me.NumericUpDown498.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown498.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown499
        '
        Me.NumericUpDown499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown499.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown499.Name = "NumericUpDown499"
        Me.NumericUpDown499.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown499.TabIndex = 131
        Me.NumericUpDown499.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown499.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown500
        '
        Me.NumericUpDown500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown500.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown500.Name = "NumericUpDown500"
        Me.NumericUpDown500.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown500.TabIndex = 130
        Me.NumericUpDown500.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown501
        '
        Me.NumericUpDown501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown501.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown501.Name = "NumericUpDown501"
        Me.NumericUpDown501.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown501.TabIndex = 129
        Me.NumericUpDown501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown502
        '
        Me.NumericUpDown502.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown502.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown502.Name = "NumericUpDown502"
        Me.NumericUpDown502.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown502.TabIndex = 128
        Me.NumericUpDown502.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown503
        '
        Me.NumericUpDown503.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown503.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown503.Name = "NumericUpDown503"
        Me.NumericUpDown503.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown503.TabIndex = 127
        Me.NumericUpDown503.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown504
        '
        Me.NumericUpDown504.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown504.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown504.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown504.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown504.Name = "NumericUpDown504"
        Me.NumericUpDown504.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown504.TabIndex = 111
        Me.NumericUpDown504.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown504.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label280.Location = New System.Drawing.Point(544, 41)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(34, 13)
        Me.Label280.TabIndex = 104
        Me.Label280.Text = "RPM"
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label281.Location = New System.Drawing.Point(544, 67)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(16, 13)
        Me.Label281.TabIndex = 105
        Me.Label281.Text = "%"
        '
        'NumericUpDown505
        '
        Me.NumericUpDown505.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown505.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown505.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown505.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown505.Name = "NumericUpDown505"
        Me.NumericUpDown505.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown505.TabIndex = 106
        Me.NumericUpDown505.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown505.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown506
        '
        Me.NumericUpDown506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown506.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown506.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown506.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown506.Name = "NumericUpDown506"
        Me.NumericUpDown506.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown506.TabIndex = 107
        Me.NumericUpDown506.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown506.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown507
        '
        Me.NumericUpDown507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown507.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown507.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown507.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown507.Name = "NumericUpDown507"
        Me.NumericUpDown507.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown507.TabIndex = 108
        Me.NumericUpDown507.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown507.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown508
        '
        Me.NumericUpDown508.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown508.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown508.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown508.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown508.Name = "NumericUpDown508"
        Me.NumericUpDown508.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown508.TabIndex = 109
        Me.NumericUpDown508.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown508.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown509
        '
        Me.NumericUpDown509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown509.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown509.Name = "NumericUpDown509"
        Me.NumericUpDown509.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown509.TabIndex = 126
        Me.NumericUpDown509.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown510
        '
        Me.NumericUpDown510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown510.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown510.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown510.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown510.Name = "NumericUpDown510"
        Me.NumericUpDown510.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown510.TabIndex = 110
        Me.NumericUpDown510.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown510.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown511
        '
        Me.NumericUpDown511.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown511.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown511.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown511.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown511.Name = "NumericUpDown511"
        Me.NumericUpDown511.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown511.TabIndex = 112
        Me.NumericUpDown511.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown511.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown512
        '
        Me.NumericUpDown512.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown512.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown512.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown512.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown512.Name = "NumericUpDown512"
        Me.NumericUpDown512.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown512.TabIndex = 113
        Me.NumericUpDown512.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown512.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label282.Location = New System.Drawing.Point(508, 23)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(40, 13)
        Me.Label282.TabIndex = 123
        Me.Label282.Text = "Point 8"
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label283.Location = New System.Drawing.Point(447, 23)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(40, 13)
        Me.Label283.TabIndex = 122
        Me.Label283.Text = "Point 7"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label284.Location = New System.Drawing.Point(386, 23)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(40, 13)
        Me.Label284.TabIndex = 121
        Me.Label284.Text = "Point 6"
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label285.Location = New System.Drawing.Point(81, 23)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(40, 13)
        Me.Label285.TabIndex = 116
        Me.Label285.Text = "Point 1"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label286.Location = New System.Drawing.Point(325, 23)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(40, 13)
        Me.Label286.TabIndex = 120
        Me.Label286.Text = "Point 5"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label287.Location = New System.Drawing.Point(142, 23)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(40, 13)
        Me.Label287.TabIndex = 117
        Me.Label287.Text = "Point 2"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label288.Location = New System.Drawing.Point(264, 23)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(40, 13)
        Me.Label288.TabIndex = 119
        Me.Label288.Text = "Point 4"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label289.Location = New System.Drawing.Point(203, 23)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(40, 13)
        Me.Label289.TabIndex = 118
        Me.Label289.Text = "Point 3"
        '
        'GroupBox23
        '
        Me.GroupBox23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox23.Controls.Add(Me.Label290)
        Me.GroupBox23.Controls.Add(Me.Label291)
        Me.GroupBox23.Controls.Add(Me.Label292)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown513)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown514)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown515)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown516)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown517)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown518)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown519)
        Me.GroupBox23.Controls.Add(Me.Label293)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown520)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown521)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown522)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown523)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown524)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown525)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown526)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown527)
        Me.GroupBox23.Controls.Add(Me.Label294)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown528)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown529)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown530)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown531)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown532)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown533)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown534)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown535)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown536)
        Me.GroupBox23.Controls.Add(Me.Label295)
        Me.GroupBox23.Controls.Add(Me.Label296)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown537)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown538)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown539)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown540)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown541)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown542)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown543)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown544)
        Me.GroupBox23.Controls.Add(Me.Label297)
        Me.GroupBox23.Controls.Add(Me.Label298)
        Me.GroupBox23.Controls.Add(Me.Label299)
        Me.GroupBox23.Controls.Add(Me.Label300)
        Me.GroupBox23.Controls.Add(Me.Label301)
        Me.GroupBox23.Controls.Add(Me.Label302)
        Me.GroupBox23.Controls.Add(Me.Label303)
        Me.GroupBox23.Controls.Add(Me.Label304)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 387)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox23.TabIndex = 155
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Gear Group 3"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label290.Location = New System.Drawing.Point(6, 119)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(72, 13)
        Me.Label290.TabIndex = 154
        Me.Label290.Text = "TPS 67-100%"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label291.Location = New System.Drawing.Point(6, 93)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(66, 13)
        Me.Label291.TabIndex = 153
        Me.Label291.Text = "TPS 34-66%"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label292.Location = New System.Drawing.Point(6, 67)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(60, 13)
        Me.Label292.TabIndex = 152
        Me.Label292.Text = "TPS 0-33%"
        '
        'NumericUpDown513
        '
        Me.NumericUpDown513.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown513.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown513.Name = "NumericUpDown513"
        Me.NumericUpDown513.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown513.TabIndex = 151
        Me.NumericUpDown513.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown513.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown514
        '
        Me.NumericUpDown514.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown514.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown514.Name = "NumericUpDown514"
        Me.NumericUpDown514.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown514.TabIndex = 150
        Me.NumericUpDown514.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown514.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown515
        '
        Me.NumericUpDown515.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown515.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown515.Name = "NumericUpDown515"
        Me.NumericUpDown515.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown515.TabIndex = 149
        Me.NumericUpDown515.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown515.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown516
        '
        Me.NumericUpDown516.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown516.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown516.Name = "NumericUpDown516"
        Me.NumericUpDown516.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown516.TabIndex = 148
        Me.NumericUpDown516.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown517
        '
        Me.NumericUpDown517.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown517.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown517.Name = "NumericUpDown517"
        Me.NumericUpDown517.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown517.TabIndex = 147
        Me.NumericUpDown517.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown518
        '
        Me.NumericUpDown518.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown518.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown518.Name = "NumericUpDown518"
        Me.NumericUpDown518.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown518.TabIndex = 146
        Me.NumericUpDown518.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown519
        '
        Me.NumericUpDown519.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown519.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown519.Name = "NumericUpDown519"
        Me.NumericUpDown519.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown519.TabIndex = 145
        Me.NumericUpDown519.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label293.Location = New System.Drawing.Point(544, 119)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(16, 13)
        Me.Label293.TabIndex = 143
        Me.Label293.Text = "%"
        '
        'NumericUpDown520
        '
        Me.NumericUpDown520.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown520.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown520.Name = "NumericUpDown520"
        Me.NumericUpDown520.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown520.TabIndex = 144
        Me.NumericUpDown520.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown521
        '
        Me.NumericUpDown521.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown521.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown521.Name = "NumericUpDown521"
        Me.NumericUpDown521.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown521.TabIndex = 142
        Me.NumericUpDown521.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown521.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown522
        '
        Me.NumericUpDown522.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown522.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown522.Name = "NumericUpDown522"
        Me.NumericUpDown522.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown522.TabIndex = 141
        Me.NumericUpDown522.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown522.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown523
        '
        Me.NumericUpDown523.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown523.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown523.Name = "NumericUpDown523"
        Me.NumericUpDown523.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown523.TabIndex = 140
        Me.NumericUpDown523.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown523.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown524
        '
        Me.NumericUpDown524.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown524.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown524.Name = "NumericUpDown524"
        Me.NumericUpDown524.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown524.TabIndex = 139
        Me.NumericUpDown524.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown525
        '
        Me.NumericUpDown525.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown525.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown525.Name = "NumericUpDown525"
        Me.NumericUpDown525.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown525.TabIndex = 138
        Me.NumericUpDown525.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown526
        '
        Me.NumericUpDown526.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown526.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown526.Name = "NumericUpDown526"
        Me.NumericUpDown526.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown526.TabIndex = 137
        Me.NumericUpDown526.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown527
        '
        Me.NumericUpDown527.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown527.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown527.Name = "NumericUpDown527"
        Me.NumericUpDown527.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown527.TabIndex = 136
        Me.NumericUpDown527.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label294.Location = New System.Drawing.Point(544, 93)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(16, 13)
        Me.Label294.TabIndex = 134
        Me.Label294.Text = "%"
        '
        'NumericUpDown528
        '
        Me.NumericUpDown528.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown528.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown528.Name = "NumericUpDown528"
        Me.NumericUpDown528.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown528.TabIndex = 135
        Me.NumericUpDown528.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown529
        '
        Me.NumericUpDown529.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown529.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown529.Name = "NumericUpDown529"
        Me.NumericUpDown529.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown529.TabIndex = 133
        Me.NumericUpDown529.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown529.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown530
        '
        Me.NumericUpDown530.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown530.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown530.Name = "NumericUpDown530"
        Me.NumericUpDown530.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown530.TabIndex = 132
        Me.NumericUpDown530.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown530.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown531
        '
        Me.NumericUpDown531.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown531.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown531.Name = "NumericUpDown531"
        Me.NumericUpDown531.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown531.TabIndex = 131
        Me.NumericUpDown531.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown531.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown532
        '
        Me.NumericUpDown532.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown532.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown532.Name = "NumericUpDown532"
        Me.NumericUpDown532.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown532.TabIndex = 130
        Me.NumericUpDown532.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown533
        '
        Me.NumericUpDown533.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown533.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown533.Name = "NumericUpDown533"
        Me.NumericUpDown533.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown533.TabIndex = 129
        Me.NumericUpDown533.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown534
        '
        Me.NumericUpDown534.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown534.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown534.Name = "NumericUpDown534"
        Me.NumericUpDown534.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown534.TabIndex = 128
        Me.NumericUpDown534.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown535
        '
        Me.NumericUpDown535.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown535.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown535.Name = "NumericUpDown535"
        Me.NumericUpDown535.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown535.TabIndex = 127
        Me.NumericUpDown535.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown536
        '
        Me.NumericUpDown536.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown536.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown536.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown536.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown536.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown536.Name = "NumericUpDown536"
        Me.NumericUpDown536.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown536.TabIndex = 111
        Me.NumericUpDown536.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown536.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label295.Location = New System.Drawing.Point(544, 41)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(34, 13)
        Me.Label295.TabIndex = 104
        Me.Label295.Text = "RPM"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label296.Location = New System.Drawing.Point(544, 67)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(16, 13)
        Me.Label296.TabIndex = 105
        Me.Label296.Text = "%"
        '
        'NumericUpDown537
        '
        Me.NumericUpDown537.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown537.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown537.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown537.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown537.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown537.Name = "NumericUpDown537"
        Me.NumericUpDown537.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown537.TabIndex = 106
        Me.NumericUpDown537.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown537.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown538
        '
        Me.NumericUpDown538.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown538.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown538.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown538.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown538.Name = "NumericUpDown538"
        Me.NumericUpDown538.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown538.TabIndex = 107
        Me.NumericUpDown538.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown538.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown539
        '
        Me.NumericUpDown539.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown539.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown539.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown539.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown539.Name = "NumericUpDown539"
        Me.NumericUpDown539.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown539.TabIndex = 108
        Me.NumericUpDown539.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown539.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown540
        '
        Me.NumericUpDown540.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown540.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown540.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown540.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown540.Name = "NumericUpDown540"
        Me.NumericUpDown540.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown540.TabIndex = 109
        Me.NumericUpDown540.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown540.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown541
        '
        Me.NumericUpDown541.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown541.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown541.Name = "NumericUpDown541"
        Me.NumericUpDown541.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown541.TabIndex = 126
        Me.NumericUpDown541.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown542
        '
        Me.NumericUpDown542.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown542.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown542.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown542.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown542.Name = "NumericUpDown542"
        Me.NumericUpDown542.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown542.TabIndex = 110
        Me.NumericUpDown542.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown542.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown543
        '
        Me.NumericUpDown543.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown543.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown543.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown543.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown543.Name = "NumericUpDown543"
        Me.NumericUpDown543.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown543.TabIndex = 112
        Me.NumericUpDown543.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown543.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown544
        '
        Me.NumericUpDown544.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown544.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown544.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown544.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown544.Name = "NumericUpDown544"
        Me.NumericUpDown544.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown544.TabIndex = 113
        Me.NumericUpDown544.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown544.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label297.Location = New System.Drawing.Point(508, 23)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(40, 13)
        Me.Label297.TabIndex = 123
        Me.Label297.Text = "Point 8"
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label298.Location = New System.Drawing.Point(447, 23)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(40, 13)
        Me.Label298.TabIndex = 122
        Me.Label298.Text = "Point 7"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label299.Location = New System.Drawing.Point(386, 23)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(40, 13)
        Me.Label299.TabIndex = 121
        Me.Label299.Text = "Point 6"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label300.Location = New System.Drawing.Point(81, 23)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(40, 13)
        Me.Label300.TabIndex = 116
        Me.Label300.Text = "Point 1"
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label301.Location = New System.Drawing.Point(325, 23)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(40, 13)
        Me.Label301.TabIndex = 120
        Me.Label301.Text = "Point 5"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label302.Location = New System.Drawing.Point(142, 23)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(40, 13)
        Me.Label302.TabIndex = 117
        Me.Label302.Text = "Point 2"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label303.Location = New System.Drawing.Point(264, 23)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(40, 13)
        Me.Label303.TabIndex = 119
        Me.Label303.Text = "Point 4"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label304.Location = New System.Drawing.Point(203, 23)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(40, 13)
        Me.Label304.TabIndex = 118
        Me.Label304.Text = "Point 3"
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox24.Controls.Add(Me.Label305)
        Me.GroupBox24.Controls.Add(Me.Label306)
        Me.GroupBox24.Controls.Add(Me.Label307)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown545)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown546)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown547)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown548)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown549)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown550)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown551)
        Me.GroupBox24.Controls.Add(Me.Label308)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown552)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown553)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown554)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown555)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown556)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown557)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown558)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown559)
        Me.GroupBox24.Controls.Add(Me.Label309)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown560)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown561)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown562)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown563)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown564)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown565)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown566)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown567)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown568)
        Me.GroupBox24.Controls.Add(Me.Label310)
        Me.GroupBox24.Controls.Add(Me.Label311)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown569)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown570)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown571)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown572)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown573)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown574)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown575)
        Me.GroupBox24.Controls.Add(Me.NumericUpDown576)
        Me.GroupBox24.Controls.Add(Me.Label312)
        Me.GroupBox24.Controls.Add(Me.Label313)
        Me.GroupBox24.Controls.Add(Me.Label314)
        Me.GroupBox24.Controls.Add(Me.Label315)
        Me.GroupBox24.Controls.Add(Me.Label316)
        Me.GroupBox24.Controls.Add(Me.Label317)
        Me.GroupBox24.Controls.Add(Me.Label318)
        Me.GroupBox24.Controls.Add(Me.Label319)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 63)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(584, 156)
        Me.GroupBox24.TabIndex = 50
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Gear Group 1"
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label305.Location = New System.Drawing.Point(6, 119)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(72, 13)
        Me.Label305.TabIndex = 154
        Me.Label305.Text = "TPS 67-100%"
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label306.Location = New System.Drawing.Point(6, 93)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(66, 13)
        Me.Label306.TabIndex = 153
        Me.Label306.Text = "TPS 34-66%"
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label307.Location = New System.Drawing.Point(6, 67)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(60, 13)
        Me.Label307.TabIndex = 152
        Me.Label307.Text = "TPS 0-33%"
        '
        'NumericUpDown545
        '
        Me.NumericUpDown545.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown545.Location = New System.Drawing.Point(483, 117)
        Me.NumericUpDown545.Name = "NumericUpDown545"
        Me.NumericUpDown545.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown545.TabIndex = 151
        Me.NumericUpDown545.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown545.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown546
        '
        Me.NumericUpDown546.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown546.Location = New System.Drawing.Point(426, 117)
        Me.NumericUpDown546.Name = "NumericUpDown546"
        Me.NumericUpDown546.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown546.TabIndex = 150
        Me.NumericUpDown546.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown546.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown547
        '
        Me.NumericUpDown547.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown547.Location = New System.Drawing.Point(369, 117)
        Me.NumericUpDown547.Name = "NumericUpDown547"
        Me.NumericUpDown547.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown547.TabIndex = 149
        Me.NumericUpDown547.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown547.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown548
        '
        Me.NumericUpDown548.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown548.Location = New System.Drawing.Point(312, 117)
        Me.NumericUpDown548.Name = "NumericUpDown548"
        Me.NumericUpDown548.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown548.TabIndex = 148
        Me.NumericUpDown548.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown549
        '
        Me.NumericUpDown549.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown549.Location = New System.Drawing.Point(255, 117)
        Me.NumericUpDown549.Name = "NumericUpDown549"
        Me.NumericUpDown549.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown549.TabIndex = 147
        Me.NumericUpDown549.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown550
        '
        Me.NumericUpDown550.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown550.Location = New System.Drawing.Point(198, 117)
        Me.NumericUpDown550.Name = "NumericUpDown550"
        Me.NumericUpDown550.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown550.TabIndex = 146
        Me.NumericUpDown550.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown551
        '
        Me.NumericUpDown551.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown551.Location = New System.Drawing.Point(141, 117)
        Me.NumericUpDown551.Name = "NumericUpDown551"
        Me.NumericUpDown551.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown551.TabIndex = 145
        Me.NumericUpDown551.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label308.Location = New System.Drawing.Point(544, 119)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(16, 13)
        Me.Label308.TabIndex = 143
        Me.Label308.Text = "%"
        '
        'NumericUpDown552
        '
        Me.NumericUpDown552.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown552.Location = New System.Drawing.Point(84, 117)
        Me.NumericUpDown552.Name = "NumericUpDown552"
        Me.NumericUpDown552.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown552.TabIndex = 144
        Me.NumericUpDown552.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown553
        '
        Me.NumericUpDown553.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown553.Location = New System.Drawing.Point(483, 91)
        Me.NumericUpDown553.Name = "NumericUpDown553"
        Me.NumericUpDown553.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown553.TabIndex = 142
        Me.NumericUpDown553.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown553.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown554
        '
        Me.NumericUpDown554.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown554.Location = New System.Drawing.Point(426, 91)
        Me.NumericUpDown554.Name = "NumericUpDown554"
        Me.NumericUpDown554.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown554.TabIndex = 141
        Me.NumericUpDown554.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown554.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown555
        '
        Me.NumericUpDown555.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown555.Location = New System.Drawing.Point(369, 91)
        Me.NumericUpDown555.Name = "NumericUpDown555"
        Me.NumericUpDown555.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown555.TabIndex = 140
        Me.NumericUpDown555.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown555.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown556
        '
        Me.NumericUpDown556.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown556.Location = New System.Drawing.Point(312, 91)
        Me.NumericUpDown556.Name = "NumericUpDown556"
        Me.NumericUpDown556.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown556.TabIndex = 139
        Me.NumericUpDown556.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown557
        '
        Me.NumericUpDown557.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown557.Location = New System.Drawing.Point(255, 91)
        Me.NumericUpDown557.Name = "NumericUpDown557"
        Me.NumericUpDown557.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown557.TabIndex = 138
        Me.NumericUpDown557.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown558
        '
        Me.NumericUpDown558.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown558.Location = New System.Drawing.Point(198, 91)
        Me.NumericUpDown558.Name = "NumericUpDown558"
        Me.NumericUpDown558.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown558.TabIndex = 137
        Me.NumericUpDown558.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown559
        '
        Me.NumericUpDown559.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown559.Location = New System.Drawing.Point(141, 91)
        Me.NumericUpDown559.Name = "NumericUpDown559"
        Me.NumericUpDown559.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown559.TabIndex = 136
        Me.NumericUpDown559.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label309.Location = New System.Drawing.Point(544, 93)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(16, 13)
        Me.Label309.TabIndex = 134
        Me.Label309.Text = "%"
        '
        'NumericUpDown560
        '
        Me.NumericUpDown560.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown560.Location = New System.Drawing.Point(84, 91)
        Me.NumericUpDown560.Name = "NumericUpDown560"
        Me.NumericUpDown560.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown560.TabIndex = 135
        Me.NumericUpDown560.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown561
        '
        Me.NumericUpDown561.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown561.Location = New System.Drawing.Point(483, 65)
        Me.NumericUpDown561.Name = "NumericUpDown561"
        Me.NumericUpDown561.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown561.TabIndex = 133
        Me.NumericUpDown561.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown561.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown562
        '
        Me.NumericUpDown562.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown562.Location = New System.Drawing.Point(426, 65)
        Me.NumericUpDown562.Name = "NumericUpDown562"
        Me.NumericUpDown562.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown562.TabIndex = 132
        Me.NumericUpDown562.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown562.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown563
        '
        Me.NumericUpDown563.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown563.Location = New System.Drawing.Point(369, 65)
        Me.NumericUpDown563.Name = "NumericUpDown563"
        Me.NumericUpDown563.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown563.TabIndex = 131
        Me.NumericUpDown563.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown563.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NumericUpDown564
        '
        Me.NumericUpDown564.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown564.Location = New System.Drawing.Point(312, 65)
        Me.NumericUpDown564.Name = "NumericUpDown564"
        Me.NumericUpDown564.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown564.TabIndex = 130
        Me.NumericUpDown564.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown565
        '
        Me.NumericUpDown565.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown565.Location = New System.Drawing.Point(255, 65)
        Me.NumericUpDown565.Name = "NumericUpDown565"
        Me.NumericUpDown565.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown565.TabIndex = 129
        Me.NumericUpDown565.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown566
        '
        Me.NumericUpDown566.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown566.Location = New System.Drawing.Point(198, 65)
        Me.NumericUpDown566.Name = "NumericUpDown566"
        Me.NumericUpDown566.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown566.TabIndex = 128
        Me.NumericUpDown566.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown567
        '
        Me.NumericUpDown567.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown567.Location = New System.Drawing.Point(141, 65)
        Me.NumericUpDown567.Name = "NumericUpDown567"
        Me.NumericUpDown567.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown567.TabIndex = 127
        Me.NumericUpDown567.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown568
        '
        Me.NumericUpDown568.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown568.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Location = New System.Drawing.Point(369, 39)
        Me.NumericUpDown568.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown568.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown568.Name = "NumericUpDown568"
        Me.NumericUpDown568.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown568.TabIndex = 111
        Me.NumericUpDown568.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown568.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label310.Location = New System.Drawing.Point(544, 41)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(34, 13)
        Me.Label310.TabIndex = 104
        Me.Label310.Text = "RPM"
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label311.Location = New System.Drawing.Point(544, 67)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(16, 13)
        Me.Label311.TabIndex = 105
        Me.Label311.Text = "%"
        '
        'NumericUpDown569
        '
        Me.NumericUpDown569.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown569.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Location = New System.Drawing.Point(84, 39)
        Me.NumericUpDown569.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown569.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown569.Name = "NumericUpDown569"
        Me.NumericUpDown569.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown569.TabIndex = 106
        Me.NumericUpDown569.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown569.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumericUpDown570
        '
        Me.NumericUpDown570.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown570.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Location = New System.Drawing.Point(141, 39)
        Me.NumericUpDown570.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown570.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown570.Name = "NumericUpDown570"
        Me.NumericUpDown570.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown570.TabIndex = 107
        Me.NumericUpDown570.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown570.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'NumericUpDown571
        '
        Me.NumericUpDown571.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown571.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Location = New System.Drawing.Point(198, 39)
        Me.NumericUpDown571.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown571.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown571.Name = "NumericUpDown571"
        Me.NumericUpDown571.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown571.TabIndex = 108
        Me.NumericUpDown571.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown571.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'NumericUpDown572
        '
        Me.NumericUpDown572.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown572.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Location = New System.Drawing.Point(255, 39)
        Me.NumericUpDown572.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown572.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown572.Name = "NumericUpDown572"
        Me.NumericUpDown572.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown572.TabIndex = 109
        Me.NumericUpDown572.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown572.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'NumericUpDown573
        '
        Me.NumericUpDown573.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown573.Location = New System.Drawing.Point(84, 65)
        Me.NumericUpDown573.Name = "NumericUpDown573"
        Me.NumericUpDown573.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown573.TabIndex = 126
        Me.NumericUpDown573.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown574
        '
        Me.NumericUpDown574.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown574.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Location = New System.Drawing.Point(312, 39)
        Me.NumericUpDown574.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown574.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown574.Name = "NumericUpDown574"
        Me.NumericUpDown574.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown574.TabIndex = 110
        Me.NumericUpDown574.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown574.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'NumericUpDown575
        '
        Me.NumericUpDown575.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown575.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Location = New System.Drawing.Point(426, 39)
        Me.NumericUpDown575.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown575.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown575.Name = "NumericUpDown575"
        Me.NumericUpDown575.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown575.TabIndex = 112
        Me.NumericUpDown575.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown575.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'NumericUpDown576
        '
        Me.NumericUpDown576.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown576.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Location = New System.Drawing.Point(483, 39)
        Me.NumericUpDown576.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown576.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown576.Name = "NumericUpDown576"
        Me.NumericUpDown576.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown576.TabIndex = 113
        Me.NumericUpDown576.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown576.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label312.Location = New System.Drawing.Point(508, 23)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(40, 13)
        Me.Label312.TabIndex = 123
        Me.Label312.Text = "Point 8"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label313.Location = New System.Drawing.Point(447, 23)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(40, 13)
        Me.Label313.TabIndex = 122
        Me.Label313.Text = "Point 7"
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label314.Location = New System.Drawing.Point(386, 23)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(40, 13)
        Me.Label314.TabIndex = 121
        Me.Label314.Text = "Point 6"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label315.Location = New System.Drawing.Point(81, 23)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(40, 13)
        Me.Label315.TabIndex = 116
        Me.Label315.Text = "Point 1"
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label316.Location = New System.Drawing.Point(325, 23)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(40, 13)
        Me.Label316.TabIndex = 120
        Me.Label316.Text = "Point 5"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label317.Location = New System.Drawing.Point(142, 23)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(40, 13)
        Me.Label317.TabIndex = 117
        Me.Label317.Text = "Point 2"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label318.Location = New System.Drawing.Point(264, 23)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(40, 13)
        Me.Label318.TabIndex = 119
        Me.Label318.Text = "Point 4"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label319.Location = New System.Drawing.Point(203, 23)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(40, 13)
        Me.Label319.TabIndex = 118
        Me.Label319.Text = "Point 3"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label320.Location = New System.Drawing.Point(76, 30)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(78, 13)
        Me.Label320.TabIndex = 73
        Me.Label320.Text = "Nr. of Points"
        '
        'NumericUpDown577
        '
        Me.NumericUpDown577.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown577.Location = New System.Drawing.Point(15, 28)
        Me.NumericUpDown577.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDown577.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDown577.Name = "NumericUpDown577"
        Me.NumericUpDown577.Size = New System.Drawing.Size(55, NrOfControls)
        Me.NumericUpDown577.TabIndex = 72
        Me.NumericUpDown577.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown577.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'LabelProgramProgress
        '
        Me.LabelProgramProgress.AutoSize = True
        Me.LabelProgramProgress.Location = New System.Drawing.Point(950, 31)
        Me.LabelProgramProgress.Name = "LabelProgramProgress"
        Me.LabelProgramProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelProgramProgress.TabIndex = 55
        '
        'LabelReadProgress
        '
        Me.LabelReadProgress.AutoSize = True
        Me.LabelReadProgress.Location = New System.Drawing.Point(950, 61)
        Me.LabelReadProgress.Name = "LabelReadProgress"
        Me.LabelReadProgress.Size = New System.Drawing.Size(0, 13)
        Me.LabelReadProgress.TabIndex = 56
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(994, 46)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(100, 15)
        Me.ProgressBar.TabIndex = 57
        Me.ProgressBar.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelFileName)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox1.Location = New System.Drawing.Point(18, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 50)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Name"
        '
        'LabelFileName
        '
        Me.LabelFileName.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelFileName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelFileName.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelFileName.Name = "LabelFileName"
        Me.LabelFileName.Size = New System.Drawing.Size(191, NrOfControls)
        Me.LabelFileName.TabIndex = 21
        Me.LabelFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LabelDescription)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox7.Location = New System.Drawing.Point(243, 27)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(163, 50)
        Me.GroupBox7.TabIndex = 59
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Description"
        '
        'LabelDescription
        '
        Me.LabelDescription.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelDescription.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelDescription.Location = New System.Drawing.Point(14, NrOfControls)
        Me.LabelDescription.Name = "LabelDescription"
        Me.LabelDescription.Size = New System.Drawing.Size(135, NrOfControls)
        Me.LabelDescription.TabIndex = 21
        Me.LabelDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Misc
        '
        Me.Misc.Controls.Add(Me.GroupBox8)
        Me.Misc.Controls.Add(Me.GroupBox9)
        Me.Misc.Location = New System.Drawing.Point(4, 22)
        Me.Misc.Name = "Misc"
        Me.Misc.Padding = New System.Windows.Forms.Padding(3)
        Me.Misc.Size = New System.Drawing.Size(1145, 539)
        Me.Misc.TabIndex = 3
        Me.Misc.Text = "Misc"
        Me.Misc.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Silver
        Me.GroupBox8.Controls.Add(Me.PanelPJ2)
        Me.GroupBox8.Controls.Add(Me.GpoType)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(6, 149)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(522, 189)
        Me.GroupBox8.TabIndex = 243
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "GPO (General Purpose Output)"
        '
        'PanelPJ2
        '
        Me.PanelPJ2.Controls.Add(Me.GpoRpm2)
        Me.PanelPJ2.Controls.Add(Me.Panel1)
        Me.PanelPJ2.Controls.Add(Me.Label8)
        Me.PanelPJ2.Controls.Add(Me.PanelGpoLeft)
        Me.PanelPJ2.Controls.Add(Me.PanelGpoRight)
        Me.PanelPJ2.Controls.Add(Me.Panel6)
        Me.PanelPJ2.Controls.Add(Me.PanelGpoCenter)
        Me.PanelPJ2.Controls.Add(Me.GpoInvert)
        Me.PanelPJ2.Controls.Add(Me.GpoRpm1)
        Me.PanelPJ2.Controls.Add(Me.Label10)
        Me.PanelPJ2.Location = New System.Drawing.Point(24, 57)
        Me.PanelPJ2.Name = "PanelPJ2"
        Me.PanelPJ2.Size = New System.Drawing.Size(462, 117)
        Me.PanelPJ2.TabIndex = 349
        '
        'GpoRpm2
        '
        Me.GpoRpm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GpoRpm2.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.GpoRpm2.Location = New System.Drawing.Point(101, 9)
        Me.GpoRpm2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.GpoRpm2.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.GpoRpm2.Name = "GpoRpm2"
        Me.GpoRpm2.Size = New System.Drawing.Size(55, NrOfControls)
        Me.GpoRpm2.TabIndex = 348
        Me.GpoRpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GpoRpm2.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(120, 32)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(2, 32)
        Me.Panel1.TabIndex = 347
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(165, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(280, 13)
        Me.Label8.TabIndex = 286
        Me.Label8.Text = "Power Jet is de-energized (OFF) when engine not running!"
        '
        'PanelGpoLeft
        '
        Me.PanelGpoLeft.BackColor = System.Drawing.Color.SkyBlue
        Me.PanelGpoLeft.Controls.Add(Me.LabelGpoLeft)
        Me.PanelGpoLeft.Location = New System.Drawing.Point(19, 35)
        Me.PanelGpoLeft.Margin = New System.Windows.Forms.Padding(1)
        Me.PanelGpoLeft.Name = "PanelGpoLeft"
        Me.PanelGpoLeft.Size = New System.Drawing.Size(50, 29)
        Me.PanelGpoLeft.TabIndex = 280
        '
        'LabelGpoLeft
        '
        Me.LabelGpoLeft.AutoSize = True
        Me.LabelGpoLeft.Location = New System.Drawing.Point(13, 9)
        Me.LabelGpoLeft.Name = "LabelGpoLeft"
        Me.LabelGpoLeft.Size = New System.Drawing.Size(30, 13)
        Me.LabelGpoLeft.TabIndex = 0
        Me.LabelGpoLeft.Text = "OFF"
        '
        'PanelGpoRight
        '
        Me.PanelGpoRight.BackColor = System.Drawing.Color.SkyBlue
        Me.PanelGpoRight.Controls.Add(Me.LabelGpoRight)
        Me.PanelGpoRight.Location = New System.Drawing.Point(121, 35)
        Me.PanelGpoRight.Margin = New System.Windows.Forms.Padding(1)
        Me.PanelGpoRight.Name = "PanelGpoRight"
        Me.PanelGpoRight.Size = New System.Drawing.Size(50, 29)
        Me.PanelGpoRight.TabIndex = 346
        '
        'LabelGpoRight
        '
        Me.LabelGpoRight.AutoSize = True
        Me.LabelGpoRight.Location = New System.Drawing.Point(13, 9)
        Me.LabelGpoRight.Name = "LabelGpoRight"
        Me.LabelGpoRight.Size = New System.Drawing.Size(30, 13)
        Me.LabelGpoRight.TabIndex = 0
        Me.LabelGpoRight.Text = "OFF"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(69, 32)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(2, 32)
        Me.Panel6.TabIndex = 338
        '
        'PanelGpoCenter
        '
        Me.PanelGpoCenter.BackColor = System.Drawing.Color.Salmon
        Me.PanelGpoCenter.Controls.Add(Me.LabelGpoCenter)
        Me.PanelGpoCenter.Location = New System.Drawing.Point(71, 35)
        Me.PanelGpoCenter.Margin = New System.Windows.Forms.Padding(1)
        Me.PanelGpoCenter.Name = "PanelGpoCenter"
        Me.PanelGpoCenter.Size = New System.Drawing.Size(50, 29)
        Me.PanelGpoCenter.TabIndex = 281
        '
        'LabelGpoCenter
        '
        Me.LabelGpoCenter.AutoSize = True
        Me.LabelGpoCenter.Location = New System.Drawing.Point(13, 9)
        Me.LabelGpoCenter.Name = "LabelGpoCenter"
        Me.LabelGpoCenter.Size = New System.Drawing.Size(25, 13)
        Me.LabelGpoCenter.TabIndex = 3
        Me.LabelGpoCenter.Text = "ON"
        '
        'GpoInvert
        '
        Me.GpoInvert.AutoSize = True
        Me.GpoInvert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GpoInvert.Location = New System.Drawing.Point(277, 11)
        Me.GpoInvert.Name = "GpoInvert"
        Me.GpoInvert.Size = New System.Drawing.Size(110, 17)
        Me.GpoInvert.TabIndex = 339
        Me.GpoInvert.Text = "Invert ON/OFF"
        Me.GpoInvert.UseVisualStyleBackColor = True
        '
        'GpoRpm1
        '
        Me.GpoRpm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GpoRpm1.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.GpoRpm1.Location = New System.Drawing.Point(40, 9)
        Me.GpoRpm1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.GpoRpm1.Minimum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.GpoRpm1.Name = "GpoRpm1"
        Me.GpoRpm1.Size = New System.Drawing.Size(55, NrOfControls)
        Me.GpoRpm1.TabIndex = 231
        Me.GpoRpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GpoRpm1.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(165, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 342
        Me.Label10.Text = "RPM"
        '
        'GpoType
        '
        Me.GpoType.DisplayMember = "0"
        Me.GpoType.FormattingEnabled = True
        Me.GpoType.Items.AddRange(New Object() {"Tach Out", "Power Jet"})
        Me.GpoType.Location = New System.Drawing.Point(24, 29)
        Me.GpoType.Name = "GpoType"
        Me.GpoType.Size = New System.Drawing.Size(121, 21)
        Me.GpoType.TabIndex = 348
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Silver
        Me.GroupBox9.Controls.Add(Me.MapSwitch)
        Me.GroupBox9.Controls.Add(Me.StaticAngle)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.RevLimit)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.IgnitionMap)
        Me.GroupBox9.Controls.Add(Me.DelayComp)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(522, 135)
        Me.GroupBox9.TabIndex = 238
        Me.GroupBox9.TabStop = False
        '
        'MapSwitch
        '
        Me.MapSwitch.AutoSize = True
        Me.MapSwitch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MapSwitch.Location = New System.Drawing.Point(315, 26)
        Me.MapSwitch.Name = "MapSwitch"
        Me.MapSwitch.Size = New System.Drawing.Size(138, 17)
        Me.MapSwitch.TabIndex = 225
        Me.MapSwitch.Text = "Ignition Map Switch"
        Me.MapSwitch.UseVisualStyleBackColor = True
        '
        'StaticAngle
        '
        Me.StaticAngle.DecimalPlaces = 1
        Me.StaticAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.StaticAngle.Location = New System.Drawing.Point(15, 25)
        Me.StaticAngle.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.StaticAngle.Name = "StaticAngle"
        Me.StaticAngle.Size = New System.Drawing.Size(55, NrOfControls)
        Me.StaticAngle.TabIndex = 228
        Me.StaticAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StaticAngle.Value = New Decimal(New Integer() {34, 0, 0, 0})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(76, 27)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(97, 13)
        Me.Label82.TabIndex = 227
        Me.Label82.Text = "[°] Static Angle "
        '
        'RevLimit
        '
        Me.RevLimit.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.RevLimit.Location = New System.Drawing.Point(15, 77)
        Me.RevLimit.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.RevLimit.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Name = "RevLimit"
        Me.RevLimit.Size = New System.Drawing.Size(55, NrOfControls)
        Me.RevLimit.TabIndex = 226
        Me.RevLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RevLimit.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(376, 53)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(117, 13)
        Me.Label86.TabIndex = 233
        Me.Label86.Text = "Select Ignition Map"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(76, 79)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(96, 13)
        Me.Label83.TabIndex = 229
        Me.Label83.Text = "[rpm] Rev Limit "
        '
        'IgnitionMap
        '
        Me.IgnitionMap.Location = New System.Drawing.Point(315, 51)
        Me.IgnitionMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.IgnitionMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IgnitionMap.Name = "IgnitionMap"
        Me.IgnitionMap.Size = New System.Drawing.Size(55, NrOfControls)
        Me.IgnitionMap.TabIndex = 232
        Me.IgnitionMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnitionMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DelayComp
        '
        Me.DelayComp.Location = New System.Drawing.Point(15, 51)
        Me.DelayComp.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.DelayComp.Name = "DelayComp"
        Me.DelayComp.Size = New System.Drawing.Size(55, NrOfControls)
        Me.DelayComp.TabIndex = 230
        Me.DelayComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DelayComp.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(76, 53)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(151, 13)
        Me.Label84.TabIndex = 231
        Me.Label84.Text = "[us] Delay Compensation "
        '
        'TabIgnMap1
        '
        Me.TabIgnMap1.Controls.Add(Me.GroupBoxIgnMap1)
        Me.TabIgnMap1.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnMap1.Name = "TabIgnMap1"
        Me.TabIgnMap1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnMap1.Size = New System.Drawing.Size(1145, 539)
        Me.TabIgnMap1.TabIndex = 0
        Me.TabIgnMap1.Text = "Ignition Map #1"
        Me.TabIgnMap1.UseVisualStyleBackColor = True
        '
        'GroupBoxIgnMap1
        '
        Me.GroupBoxIgnMap1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.GroupBoxIgnMap1.Controls.Add(Me.GroupBox10)
        Me.GroupBoxIgnMap1.Controls.Add(Me.GroupBox6)
        Me.GroupBoxIgnMap1.Controls.Add(Me.GroupBox5)
        Me.GroupBoxIgnMap1.Controls.Add(Me.ChartMap1)
        Me.GroupBoxIgnMap1.Controls.Add(Me.Label3)
        Me.GroupBoxIgnMap1.Controls.Add(Me.Label2)
        Me.GroupBoxIgnMap1.Controls.Add(Me.Label1)
        Me.GroupBoxIgnMap1.Controls.Add(Me.ButtonIgn1Minus)
        Me.GroupBoxIgnMap1.Controls.Add(Me.Label384)
        Me.GroupBoxIgnMap1.Controls.Add(Me.ButtonIgn1Plus)
        Me.GroupBoxIgnMap1.Controls.Add(Me.CopyUpMap1_3to2)
        Me.GroupBoxIgnMap1.Controls.Add(Me.CopyMap1ToMap2)
        Me.GroupBoxIgnMap1.Controls.Add(Me.CopyUpMap1_2to1)
        Me.GroupBoxIgnMap1.Controls.Add(Me.CopyDownMap1_2to3)
        Me.GroupBoxIgnMap1.Controls.Add(Me.CopyDownMap1_1to2)
        Me.GroupBoxIgnMap1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIgnMap1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBoxIgnMap1.Name = "GroupBoxIgnMap1"
        Me.GroupBoxIgnMap1.Size = New System.Drawing.Size(1136, 527)
        Me.GroupBoxIgnMap1.TabIndex = 183
        Me.GroupBoxIgnMap1.TabStop = False
        Me.GroupBoxIgnMap1.Text = "Ignition Map #1"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button5)
        Me.GroupBox10.Controls.Add(Me.Button6)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(1028, 142)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(50, 39)
        Me.GroupBox10.TabIndex = 623
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Ch 3"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button5.Image = My.Resources.Resources.minus
        Me.Button5.Location = New System.Drawing.Point(24, 17)
        Me.Button5.Margin = New System.Windows.Forms.Padding(1)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(18, 18)
        Me.Button5.TabIndex = 622
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button6.Image = My.Resources.Resources.plus
        Me.Button6.Location = New System.Drawing.Point(8, 17)
        Me.Button6.Margin = New System.Windows.Forms.Padding(1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(18, 18)
        Me.Button6.TabIndex = 621
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.Button4)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(972, 142)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(50, 39)
        Me.GroupBox6.TabIndex = 623
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Ch 2"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button3.Image = My.Resources.Resources.minus
        Me.Button3.Location = New System.Drawing.Point(24, 17)
        Me.Button3.Margin = New System.Windows.Forms.Padding(1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(18, 18)
        Me.Button3.TabIndex = 622
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button4.Image = My.Resources.Resources.plus
        Me.Button4.Location = New System.Drawing.Point(8, 17)
        Me.Button4.Margin = New System.Windows.Forms.Padding(1)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(18, 18)
        Me.Button4.TabIndex = 621
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(916, 142)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(50, 39)
        Me.GroupBox5.TabIndex = 622
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ch 1"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Image = My.Resources.Resources.minus
        Me.Button1.Location = New System.Drawing.Point(24, 17)
        Me.Button1.Margin = New System.Windows.Forms.Padding(1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(18, 18)
        Me.Button1.TabIndex = 622
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button2.Image = My.Resources.Resources.plus
        Me.Button2.Location = New System.Drawing.Point(8, 17)
        Me.Button2.Margin = New System.Windows.Forms.Padding(1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(18, 18)
        Me.Button2.TabIndex = 621
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ChartMap1
        '
        ChartArea4.AxisX.Interval = 1000.0R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.Name = "ChartArea1"
        Me.ChartMap1.ChartAreas.Add(ChartArea4)
        Legend4.Name = "Legend1"
        Me.ChartMap1.Legends.Add(Legend4)
        Me.ChartMap1.Location = New System.Drawing.Point(22, 189)
        Me.ChartMap1.Name = "ChartMap1"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.Blue
        Series4.Legend = "Legend1"
        Series4.Name = "Map #1"
        Series4.Points.Add(DataPoint1)
        Me.ChartMap1.Series.Add(Series4)
        Me.ChartMap1.Size = New System.Drawing.Size(1095, 319)
        Me.ChartMap1.TabIndex = 0
        Me.ChartMap1.Text = "Chart1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 15)
        Me.Label3.TabIndex = 611
        Me.Label3.Text = "Ch 3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 15)
        Me.Label2.TabIndex = 610
        Me.Label2.Text = "Ch 2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 15)
        Me.Label1.TabIndex = 609
        Me.Label1.Text = "Ch 1"
        '
        'ButtonIgn1Minus
        '
        Me.ButtonIgn1Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonIgn1Minus.Image = My.Resources.Resources.minus
        Me.ButtonIgn1Minus.Location = New System.Drawing.Point(1115, 140)
        Me.ButtonIgn1Minus.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonIgn1Minus.Name = "ButtonIgn1Minus"
        Me.ButtonIgn1Minus.Size = New System.Drawing.Size(18, 18)
        Me.ButtonIgn1Minus.TabIndex = 607
        Me.ButtonIgn1Minus.UseVisualStyleBackColor = True
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label384.Location = New System.Drawing.Point(179, NrOfControls)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(120, 13)
        Me.Label384.TabIndex = 188
        Me.Label384.Text = "Copy to Ignition Map #2"
        '
        'ButtonIgn1Plus
        '
        Me.ButtonIgn1Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonIgn1Plus.Image = My.Resources.Resources.plus
        Me.ButtonIgn1Plus.Location = New System.Drawing.Point(1099, 140)
        Me.ButtonIgn1Plus.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonIgn1Plus.Name = "ButtonIgn1Plus"
        Me.ButtonIgn1Plus.Size = New System.Drawing.Size(18, 18)
        Me.ButtonIgn1Plus.TabIndex = 606
        Me.ButtonIgn1Plus.UseVisualStyleBackColor = True
        '
        'CopyUpMap1_3to2
        '
        Me.CopyUpMap1_3to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap1_3to2.Image = CType(resources.GetObject("CopyUpMap1_3to2.Image"), System.Drawing.Image)
        Me.CopyUpMap1_3to2.Location = New System.Drawing.Point(1115, 114)
        Me.CopyUpMap1_3to2.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap1_3to2.Name = "CopyUpMap1_3to2"
        Me.CopyUpMap1_3to2.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap1_3to2.TabIndex = 605
        Me.CopyUpMap1_3to2.UseVisualStyleBackColor = True
        '
        'CopyMap1ToMap2
        '
        Me.CopyMap1ToMap2.Location = New System.Drawing.Point(154, 16)
        Me.CopyMap1ToMap2.Name = "CopyMap1ToMap2"
        Me.CopyMap1ToMap2.Size = New System.Drawing.Size(NrOfControls, NrOfControls)
        Me.CopyMap1ToMap2.TabIndex = 187
        Me.CopyMap1ToMap2.UseVisualStyleBackColor = True
        '
        'CopyUpMap1_2to1
        '
        Me.CopyUpMap1_2to1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap1_2to1.Image = CType(resources.GetObject("CopyUpMap1_2to1.Image"), System.Drawing.Image)
        Me.CopyUpMap1_2to1.Location = New System.Drawing.Point(1115, 97)
        Me.CopyUpMap1_2to1.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap1_2to1.Name = "CopyUpMap1_2to1"
        Me.CopyUpMap1_2to1.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap1_2to1.TabIndex = 602
        Me.CopyUpMap1_2to1.UseVisualStyleBackColor = True
        '
        'CopyDownMap1_2to3
        '
        Me.CopyDownMap1_2to3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap1_2to3.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap1_2to3.Location = New System.Drawing.Point(1099, 97)
        Me.CopyDownMap1_2to3.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap1_2to3.Name = "CopyDownMap1_2to3"
        Me.CopyDownMap1_2to3.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap1_2to3.TabIndex = 596
        Me.CopyDownMap1_2to3.UseVisualStyleBackColor = True
        '
        'CopyDownMap1_1to2
        '
        Me.CopyDownMap1_1to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap1_1to2.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap1_1to2.Location = New System.Drawing.Point(1099, 79)
        Me.CopyDownMap1_1to2.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap1_1to2.Name = "CopyDownMap1_1to2"
        Me.CopyDownMap1_1to2.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap1_1to2.TabIndex = 595
        Me.CopyDownMap1_1to2.UseVisualStyleBackColor = True
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabIgnMap1)
        Me.TabControl.Controls.Add(Me.TabIgnMap2)
        Me.TabControl.Controls.Add(Me.Misc)
        Me.TabControl.Location = New System.Drawing.Point(3, 90)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(1153, 565)
        Me.TabControl.TabIndex = 45
        '
        'TabIgnMap2
        '
        Me.TabIgnMap2.Controls.Add(Me.GroupBoxIgnMap2)
        Me.TabIgnMap2.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnMap2.Name = "TabIgnMap2"
        Me.TabIgnMap2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnMap2.Size = New System.Drawing.Size(1145, 539)
        Me.TabIgnMap2.TabIndex = 4
        Me.TabIgnMap2.Text = "Ignition Map #2"
        Me.TabIgnMap2.UseVisualStyleBackColor = True
        '
        'GroupBoxIgnMap2
        '
        Me.GroupBoxIgnMap2.BackColor = System.Drawing.Color.SandyBrown
        Me.GroupBoxIgnMap2.Controls.Add(Me.Label4)
        Me.GroupBoxIgnMap2.Controls.Add(Me.Label5)
        Me.GroupBoxIgnMap2.Controls.Add(Me.Label6)
        Me.GroupBoxIgnMap2.Controls.Add(Me.GroupBox11)
        Me.GroupBoxIgnMap2.Controls.Add(Me.GroupBox12)
        Me.GroupBoxIgnMap2.Controls.Add(Me.GroupBox13)
        Me.GroupBoxIgnMap2.Controls.Add(Me.ChartMap2)
        Me.GroupBoxIgnMap2.Controls.Add(Me.ButtonIgn2Minus)
        Me.GroupBoxIgnMap2.Controls.Add(Me.Label35)
        Me.GroupBoxIgnMap2.Controls.Add(Me.ButtonIgn2Plus)
        Me.GroupBoxIgnMap2.Controls.Add(Me.CopyMap2ToMap1)
        Me.GroupBoxIgnMap2.Controls.Add(Me.CopyUpMap2_3to2)
        Me.GroupBoxIgnMap2.Controls.Add(Me.CopyUpMap2_2to1)
        Me.GroupBoxIgnMap2.Controls.Add(Me.CopyDownMap2_2to3)
        Me.GroupBoxIgnMap2.Controls.Add(Me.CopyDownMap2_1to2)
        Me.GroupBoxIgnMap2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBoxIgnMap2.Location = New System.Drawing.Point(3, 6)
        Me.GroupBoxIgnMap2.Name = "GroupBoxIgnMap2"
        Me.GroupBoxIgnMap2.Size = New System.Drawing.Size(1136, 527)
        Me.GroupBoxIgnMap2.TabIndex = 195
        Me.GroupBoxIgnMap2.TabStop = False
        Me.GroupBoxIgnMap2.Text = "Ignition Map #2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 15)
        Me.Label4.TabIndex = 629
        Me.Label4.Text = "Ch 3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 15)
        Me.Label5.TabIndex = 628
        Me.Label5.Text = "Ch 2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 15)
        Me.Label6.TabIndex = 627
        Me.Label6.Text = "Ch 1"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Button7)
        Me.GroupBox11.Controls.Add(Me.Button8)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(1028, 142)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(50, 39)
        Me.GroupBox11.TabIndex = 626
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Ch 3"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button7.Image = My.Resources.Resources.minus
        Me.Button7.Location = New System.Drawing.Point(24, 17)
        Me.Button7.Margin = New System.Windows.Forms.Padding(1)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(18, 18)
        Me.Button7.TabIndex = 622
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button8.Image = My.Resources.Resources.plus
        Me.Button8.Location = New System.Drawing.Point(8, 17)
        Me.Button8.Margin = New System.Windows.Forms.Padding(1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(18, 18)
        Me.Button8.TabIndex = 621
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button9)
        Me.GroupBox12.Controls.Add(Me.Button10)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(972, 142)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(50, 39)
        Me.GroupBox12.TabIndex = 625
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Ch 2"
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button9.Image = My.Resources.Resources.minus
        Me.Button9.Location = New System.Drawing.Point(24, 17)
        Me.Button9.Margin = New System.Windows.Forms.Padding(1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(18, 18)
        Me.Button9.TabIndex = 622
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button10.Image = My.Resources.Resources.plus
        Me.Button10.Location = New System.Drawing.Point(8, 17)
        Me.Button10.Margin = New System.Windows.Forms.Padding(1)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(18, 18)
        Me.Button10.TabIndex = 621
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button11)
        Me.GroupBox13.Controls.Add(Me.Button12)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(916, 142)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(50, 39)
        Me.GroupBox13.TabIndex = 624
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ch 1"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button11.Image = My.Resources.Resources.minus
        Me.Button11.Location = New System.Drawing.Point(24, 17)
        Me.Button11.Margin = New System.Windows.Forms.Padding(1)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(18, 18)
        Me.Button11.TabIndex = 622
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button12.Image = My.Resources.Resources.plus
        Me.Button12.Location = New System.Drawing.Point(8, 17)
        Me.Button12.Margin = New System.Windows.Forms.Padding(1)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(18, 18)
        Me.Button12.TabIndex = 621
        Me.Button12.UseVisualStyleBackColor = True
        '
        'ChartMap2
        '
        ChartArea5.AxisX.Interval = 1000.0R
        ChartArea5.AxisX.Minimum = 0.0R
        ChartArea5.Name = "ChartArea1"
        Me.ChartMap2.ChartAreas.Add(ChartArea5)
        Legend5.Name = "Legend1"
        Me.ChartMap2.Legends.Add(Legend5)
        Me.ChartMap2.Location = New System.Drawing.Point(22, 189)
        Me.ChartMap2.Name = "ChartMap2"
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.Red
        Series5.Legend = "Legend1"
        Series5.Name = "Map #2"
        Series5.Points.Add(DataPoint2)
        Me.ChartMap2.Series.Add(Series5)
        Me.ChartMap2.Size = New System.Drawing.Size(1095, 319)
        Me.ChartMap2.TabIndex = 1
        Me.ChartMap2.Text = "Chart1"
        '
        'ButtonIgn2Minus
        '
        Me.ButtonIgn2Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonIgn2Minus.Image = My.Resources.Resources.minus
        Me.ButtonIgn2Minus.Location = New System.Drawing.Point(1115, 140)
        Me.ButtonIgn2Minus.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonIgn2Minus.Name = "ButtonIgn2Minus"
        Me.ButtonIgn2Minus.Size = New System.Drawing.Size(18, 18)
        Me.ButtonIgn2Minus.TabIndex = 620
        Me.ButtonIgn2Minus.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(179, NrOfControls)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 13)
        Me.Label35.TabIndex = 188
        Me.Label35.Text = "Copy to Ignition Map #1"
        '
        'ButtonIgn2Plus
        '
        Me.ButtonIgn2Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonIgn2Plus.Image = My.Resources.Resources.plus
        Me.ButtonIgn2Plus.Location = New System.Drawing.Point(1099, 140)
        Me.ButtonIgn2Plus.Margin = New System.Windows.Forms.Padding(1)
        Me.ButtonIgn2Plus.Name = "ButtonIgn2Plus"
        Me.ButtonIgn2Plus.Size = New System.Drawing.Size(18, 18)
        Me.ButtonIgn2Plus.TabIndex = 619
        Me.ButtonIgn2Plus.UseVisualStyleBackColor = True
        '
        'CopyMap2ToMap1
        '
        Me.CopyMap2ToMap1.Location = New System.Drawing.Point(154, 16)
        Me.CopyMap2ToMap1.Name = "CopyMap2ToMap1"
        Me.CopyMap2ToMap1.Size = New System.Drawing.Size(NrOfControls, NrOfControls)
        Me.CopyMap2ToMap1.TabIndex = 187
        Me.CopyMap2ToMap1.UseVisualStyleBackColor = True
        '
        'CopyUpMap2_3to2
        '
        Me.CopyUpMap2_3to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap2_3to2.Image = CType(resources.GetObject("CopyUpMap2_3to2.Image"), System.Drawing.Image)
        Me.CopyUpMap2_3to2.Location = New System.Drawing.Point(1115, 114)
        Me.CopyUpMap2_3to2.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap2_3to2.Name = "CopyUpMap2_3to2"
        Me.CopyUpMap2_3to2.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap2_3to2.TabIndex = 616
        Me.CopyUpMap2_3to2.UseVisualStyleBackColor = True
        '
        'CopyUpMap2_2to1
        '
        Me.CopyUpMap2_2to1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyUpMap2_2to1.Image = CType(resources.GetObject("CopyUpMap2_2to1.Image"), System.Drawing.Image)
        Me.CopyUpMap2_2to1.Location = New System.Drawing.Point(1115, 97)
        Me.CopyUpMap2_2to1.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyUpMap2_2to1.Name = "CopyUpMap2_2to1"
        Me.CopyUpMap2_2to1.Size = New System.Drawing.Size(18, 18)
        Me.CopyUpMap2_2to1.TabIndex = 615
        Me.CopyUpMap2_2to1.UseVisualStyleBackColor = True
        '
        'CopyDownMap2_2to3
        '
        Me.CopyDownMap2_2to3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap2_2to3.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap2_2to3.Location = New System.Drawing.Point(1099, 97)
        Me.CopyDownMap2_2to3.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap2_2to3.Name = "CopyDownMap2_2to3"
        Me.CopyDownMap2_2to3.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap2_2to3.TabIndex = 610
        Me.CopyDownMap2_2to3.UseVisualStyleBackColor = True
        '
        'CopyDownMap2_1to2
        '
        Me.CopyDownMap2_1to2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CopyDownMap2_1to2.Image = My.Resources.Resources.arrowDown1
        Me.CopyDownMap2_1to2.Location = New System.Drawing.Point(1099, 79)
        Me.CopyDownMap2_1to2.Margin = New System.Windows.Forms.Padding(1)
        Me.CopyDownMap2_1to2.Name = "CopyDownMap2_1to2"
        Me.CopyDownMap2_1to2.Size = New System.Drawing.Size(18, 18)
        Me.CopyDownMap2_1to2.TabIndex = 608
        Me.CopyDownMap2_1to2.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1158, 667)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.LabelReadProgress)
        Me.Controls.Add(Me.LabelProgramProgress)
        Me.Controls.Add(Me.LabelRead)
        Me.Controls.Add(Me.ButtonRead)
        Me.Controls.Add(Me.LabelProgram)
        Me.Controls.Add(Me.ButtonProgram)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalveLin PDCIS-32T"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown481, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown482, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown483, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown485, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown487, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown488, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown489, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown490, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown491, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown494, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown495, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown496, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown497, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown498, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown499, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown500, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown504, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown505, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown506, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown507, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown508, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown509, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown514, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown515, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown516, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown519, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown520, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown524, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown525, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown526, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown527, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown528, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown529, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown530, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown531, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown532, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown533, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown534, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown535, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown537, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown538, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown543, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown544, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.NumericUpDown545, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown546, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown547, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown550, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown552, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown553, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown554, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown556, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown557, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown558, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown559, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown560, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown561, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown563, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown564, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown565, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown566, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown567, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown568, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown569, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown570, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown571, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown572, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown576, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown577, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Misc.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.PanelPJ2.ResumeLayout(False)
        Me.PanelPJ2.PerformLayout()
        CType(Me.GpoRpm2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelGpoLeft.ResumeLayout(False)
        Me.PanelGpoLeft.PerformLayout()
        Me.PanelGpoRight.ResumeLayout(False)
        Me.PanelGpoRight.PerformLayout()
        Me.PanelGpoCenter.ResumeLayout(False)
        Me.PanelGpoCenter.PerformLayout()
        CType(Me.GpoRpm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabIgnMap1.ResumeLayout(False)
        Me.GroupBoxIgnMap1.ResumeLayout(False)
        Me.GroupBoxIgnMap1.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.ChartMap1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.TabIgnMap2.ResumeLayout(False)
        Me.GroupBoxIgnMap2.ResumeLayout(False)
        Me.GroupBoxIgnMap2.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.ChartMap2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents GpoInvert As System.Windows.Forms.CheckBox
    Friend WithEvents GpoRpm1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GpoType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents LabelGpoCenter As System.Windows.Forms.Label
    Friend WithEvents LabelGpoLeft As System.Windows.Forms.Label
    Friend WithEvents LabelGpoRight As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown517 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown518 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown519 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown520 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown521 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown522 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown523 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown524 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown525 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown526 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown527 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown528 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown529 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown530 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown531 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown532 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown533 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown534 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown535 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown536 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown537 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown538 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown539 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown540 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown541 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown542 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown543 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown544 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown545 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown546 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown547 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown548 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown549 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown550 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown551 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown552 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown553 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown554 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown555 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown556 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown557 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown558 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown559 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown560 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown561 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown562 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown563 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown564 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown565 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown566 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown567 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown568 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown569 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown570 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown571 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown572 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown573 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown574 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PanelGpoCenter As System.Windows.Forms.Panel
    Friend WithEvents PanelGpoRight As System.Windows.Forms.Panel
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintIgnitionMap1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintIgnitionMap2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMiscToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

End Class
