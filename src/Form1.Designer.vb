Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabIgnParameters = New System.Windows.Forms.TabPage()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.PowerJetOffRpm = New System.Windows.Forms.NumericUpDown()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.PowerJetOnRpm = New System.Windows.Forms.NumericUpDown()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ShiftKillTime = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ShiftLight = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Advance = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.IgnitionMap = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.PulsesPerRev = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.DelayComp = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.RevLimit = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.StaticAngle = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox_IgnMap2 = New System.Windows.Forms.GroupBox()
        Me.IgnAnglePoint16Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint16Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint15Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint15Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint14Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint14Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint13Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint13Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint12Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint12Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint11Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint11Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ButtonMinusIgn2 = New System.Windows.Forms.Button()
        Me.ButtonPlusIgn2 = New System.Windows.Forms.Button()
        Me.IgnAnglePoint10Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint9Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint8Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint7Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint6Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.IgnAnglePoint5Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint4Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint3Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint2Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint1Map2 = New System.Windows.Forms.NumericUpDown()
        Me.NrIgnPoints2 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint6Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint1Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint2Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint3Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint4Map2 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint5Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint7Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint8Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint9Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint10Map2 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.GroupBox_IgnMap1 = New System.Windows.Forms.GroupBox()
        Me.IgnAnglePoint16Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint16Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint15Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint15Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint14Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint14Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint13Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint13Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint12Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint12Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint11Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint11Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.IgnAnglePoint10Map1 = New System.Windows.Forms.NumericUpDown()
        Me.ButtonMinusIgn1 = New System.Windows.Forms.Button()
        Me.NrIgnPoints1 = New System.Windows.Forms.NumericUpDown()
        Me.ButtonPlusIgn1 = New System.Windows.Forms.Button()
        Me.IgnAnglePoint9Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.IgnAnglePoint8Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint6Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint7Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.IgnAnglePoint6Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.IgnAnglePoint5Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint1Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint4Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint2Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint3Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint3Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint2Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint4Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnAnglePoint1Map1 = New System.Windows.Forms.NumericUpDown()
        Me.IgnRpmPoint5Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint7Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint8Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint9Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.IgnRpmPoint10Map1 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxFTconnect = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxAVRconnect = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxSoftwareVer = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ButtonProgram = New System.Windows.Forms.Button()
        Me.LabelProgram = New System.Windows.Forms.Label()
        Me.LabelRead = New System.Windows.Forms.Label()
        Me.ButtonRead = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.IgnMapSw = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabIgnParameters.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.PowerJetOffRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJetOnRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PulsesPerRev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_IgnMap2.SuspendLayout()
        CType(Me.IgnAnglePoint16Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint16Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint15Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint15Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint14Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint14Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint13Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint13Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint12Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint12Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint11Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint11Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint10Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint9Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrIgnPoints2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint6Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint1Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint2Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint3Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint4Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint5Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint7Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint8Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint9Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint10Map2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_IgnMap1.SuspendLayout()
        CType(Me.IgnAnglePoint16Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint16Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint15Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint15Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint14Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint14Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint13Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint13Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint12Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint12Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint11Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint11Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint10Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NrIgnPoints1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint9Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint6Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint2Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnAnglePoint1Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.SaveToolStripMenuItem1.Text = "Save As"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.AccessibleName = "Monitor"
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ConnectToolStripMenuItem.Text = "Monitor"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabIgnParameters)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(12, 112)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(980, 583)
        Me.TabControl1.TabIndex = 45
        '
        'TabIgnParameters
        '
        Me.TabIgnParameters.Controls.Add(Me.IgnMapSw)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox26)
        Me.TabIgnParameters.Controls.Add(Me.Label40)
        Me.TabIgnParameters.Controls.Add(Me.ShiftKillTime)
        Me.TabIgnParameters.Controls.Add(Me.Label14)
        Me.TabIgnParameters.Controls.Add(Me.ShiftLight)
        Me.TabIgnParameters.Controls.Add(Me.Label89)
        Me.TabIgnParameters.Controls.Add(Me.Advance)
        Me.TabIgnParameters.Controls.Add(Me.Label86)
        Me.TabIgnParameters.Controls.Add(Me.IgnitionMap)
        Me.TabIgnParameters.Controls.Add(Me.Label85)
        Me.TabIgnParameters.Controls.Add(Me.PulsesPerRev)
        Me.TabIgnParameters.Controls.Add(Me.Label84)
        Me.TabIgnParameters.Controls.Add(Me.DelayComp)
        Me.TabIgnParameters.Controls.Add(Me.Label83)
        Me.TabIgnParameters.Controls.Add(Me.RevLimit)
        Me.TabIgnParameters.Controls.Add(Me.Label82)
        Me.TabIgnParameters.Controls.Add(Me.StaticAngle)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox_IgnMap2)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox_IgnMap1)
        Me.TabIgnParameters.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnParameters.Name = "TabIgnParameters"
        Me.TabIgnParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnParameters.Size = New System.Drawing.Size(972, 557)
        Me.TabIgnParameters.TabIndex = 0
        Me.TabIgnParameters.Text = "Ignition Parameters"
        Me.TabIgnParameters.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox26.Controls.Add(Me.PowerJetOffRpm)
        Me.GroupBox26.Controls.Add(Me.Label162)
        Me.GroupBox26.Controls.Add(Me.PowerJetOnRpm)
        Me.GroupBox26.Controls.Add(Me.Label161)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(576, 285)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(166, 74)
        Me.GroupBox26.TabIndex = 240
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Power Jet"
        '
        'PowerJetOffRpm
        '
        Me.PowerJetOffRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOffRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOffRpm.Location = New System.Drawing.Point(6, 45)
        Me.PowerJetOffRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJetOffRpm.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOffRpm.Name = "PowerJetOffRpm"
        Me.PowerJetOffRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOffRpm.TabIndex = 153
        Me.PowerJetOffRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PowerJetOffRpm.Value = New Decimal(New Integer() {1400, 0, 0, 0})
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label162.Location = New System.Drawing.Point(67, 47)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(60, 13)
        Me.Label162.TabIndex = 152
        Me.Label162.Text = "'OFF' rpm"
        '
        'PowerJetOnRpm
        '
        Me.PowerJetOnRpm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PowerJetOnRpm.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.PowerJetOnRpm.Location = New System.Drawing.Point(6, 19)
        Me.PowerJetOnRpm.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.PowerJetOnRpm.Name = "PowerJetOnRpm"
        Me.PowerJetOnRpm.Size = New System.Drawing.Size(55, 20)
        Me.PowerJetOnRpm.TabIndex = 151
        Me.PowerJetOnRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label161.Location = New System.Drawing.Point(67, 21)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(55, 13)
        Me.Label161.TabIndex = 147
        Me.Label161.Text = "'ON' rpm"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(358, 339)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(112, 13)
        Me.Label40.TabIndex = 154
        Me.Label40.Text = "Shift Kill Time [ms]"
        '
        'ShiftKillTime
        '
        Me.ShiftKillTime.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.ShiftKillTime.Location = New System.Drawing.Point(297, 339)
        Me.ShiftKillTime.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.ShiftKillTime.Name = "ShiftKillTime"
        Me.ShiftKillTime.Size = New System.Drawing.Size(55, 20)
        Me.ShiftKillTime.TabIndex = 153
        Me.ShiftKillTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(358, 315)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 13)
        Me.Label14.TabIndex = 152
        Me.Label14.Text = "Shift Light [rpm]"
        '
        'ShiftLight
        '
        Me.ShiftLight.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Location = New System.Drawing.Point(297, 313)
        Me.ShiftLight.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.ShiftLight.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ShiftLight.Name = "ShiftLight"
        Me.ShiftLight.Size = New System.Drawing.Size(55, 20)
        Me.ShiftLight.TabIndex = 151
        Me.ShiftLight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ShiftLight.Value = New Decimal(New Integer() {12500, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(73, 341)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(74, 13)
        Me.Label89.TabIndex = 150
        Me.Label89.Text = "Advance [°]"
        '
        'Advance
        '
        Me.Advance.DecimalPlaces = 1
        Me.Advance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance.Location = New System.Drawing.Point(12, 339)
        Me.Advance.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance.Name = "Advance"
        Me.Advance.Size = New System.Drawing.Size(55, 20)
        Me.Advance.TabIndex = 149
        Me.Advance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(73, 315)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(117, 13)
        Me.Label86.TabIndex = 143
        Me.Label86.Text = "Select Ignition Map"
        '
        'IgnitionMap
        '
        Me.IgnitionMap.Location = New System.Drawing.Point(12, 313)
        Me.IgnitionMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.IgnitionMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IgnitionMap.Name = "IgnitionMap"
        Me.IgnitionMap.Size = New System.Drawing.Size(55, 20)
        Me.IgnitionMap.TabIndex = 142
        Me.IgnitionMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnitionMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(73, 419)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(93, 13)
        Me.Label85.TabIndex = 141
        Me.Label85.Text = "Pulses per Rev"
        '
        'PulsesPerRev
        '
        Me.PulsesPerRev.Location = New System.Drawing.Point(12, 417)
        Me.PulsesPerRev.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.PulsesPerRev.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PulsesPerRev.Name = "PulsesPerRev"
        Me.PulsesPerRev.Size = New System.Drawing.Size(55, 20)
        Me.PulsesPerRev.TabIndex = 140
        Me.PulsesPerRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PulsesPerRev.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(73, 391)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(147, 13)
        Me.Label84.TabIndex = 139
        Me.Label84.Text = "Delay Compensation [us]"
        '
        'DelayComp
        '
        Me.DelayComp.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.DelayComp.Location = New System.Drawing.Point(12, 391)
        Me.DelayComp.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.DelayComp.Name = "DelayComp"
        Me.DelayComp.Size = New System.Drawing.Size(55, 20)
        Me.DelayComp.TabIndex = 138
        Me.DelayComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DelayComp.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label83.Location = New System.Drawing.Point(358, 289)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(92, 13)
        Me.Label83.TabIndex = 137
        Me.Label83.Text = "Rev Limit [rpm]"
        '
        'RevLimit
        '
        Me.RevLimit.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Location = New System.Drawing.Point(297, 287)
        Me.RevLimit.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.RevLimit.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.RevLimit.Name = "RevLimit"
        Me.RevLimit.Size = New System.Drawing.Size(55, 20)
        Me.RevLimit.TabIndex = 136
        Me.RevLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RevLimit.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(73, 367)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(93, 13)
        Me.Label82.TabIndex = 136
        Me.Label82.Text = "Static Angle [°]"
        '
        'StaticAngle
        '
        Me.StaticAngle.DecimalPlaces = 1
        Me.StaticAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.StaticAngle.Location = New System.Drawing.Point(12, 365)
        Me.StaticAngle.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.StaticAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StaticAngle.Name = "StaticAngle"
        Me.StaticAngle.Size = New System.Drawing.Size(55, 20)
        Me.StaticAngle.TabIndex = 136
        Me.StaticAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StaticAngle.Value = New Decimal(New Integer() {34, 0, 0, 0})
        '
        'GroupBox_IgnMap2
        '
        Me.GroupBox_IgnMap2.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint16Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label12)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint16Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint15Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label11)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint15Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint14Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label10)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint14Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint13Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label9)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint13Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint12Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label8)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint12Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint11Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label7)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint11Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label94)
        Me.GroupBox_IgnMap2.Controls.Add(Me.ButtonMinusIgn2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.ButtonPlusIgn2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint10Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint9Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint8Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint7Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint6Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label29)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint5Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint4Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint3Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint2Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnAnglePoint1Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.NrIgnPoints2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label27)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint6Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label28)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint1Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint2Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint3Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint4Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint5Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label30)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint7Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label31)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint8Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label32)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint9Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label33)
        Me.GroupBox_IgnMap2.Controls.Add(Me.IgnRpmPoint10Map2)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label34)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label35)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label36)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label37)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label38)
        Me.GroupBox_IgnMap2.Controls.Add(Me.Label39)
        Me.GroupBox_IgnMap2.Location = New System.Drawing.Point(6, 132)
        Me.GroupBox_IgnMap2.Name = "GroupBox_IgnMap2"
        Me.GroupBox_IgnMap2.Size = New System.Drawing.Size(960, 120)
        Me.GroupBox_IgnMap2.TabIndex = 48
        Me.GroupBox_IgnMap2.TabStop = False
        Me.GroupBox_IgnMap2.Text = "Ignition Map #2"
        '
        'IgnAnglePoint16Map2
        '
        Me.IgnAnglePoint16Map2.DecimalPlaces = 1
        Me.IgnAnglePoint16Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint16Map2.Location = New System.Drawing.Point(861, 87)
        Me.IgnAnglePoint16Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint16Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint16Map2.Name = "IgnAnglePoint16Map2"
        Me.IgnAnglePoint16Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint16Map2.TabIndex = 257
        Me.IgnAnglePoint16Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint16Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(858, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 256
        Me.Label12.Text = "Point 16"
        '
        'IgnRpmPoint16Map2
        '
        Me.IgnRpmPoint16Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map2.Location = New System.Drawing.Point(861, 61)
        Me.IgnRpmPoint16Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint16Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint16Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map2.Name = "IgnRpmPoint16Map2"
        Me.IgnRpmPoint16Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint16Map2.TabIndex = 255
        Me.IgnRpmPoint16Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint16Map2.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'IgnAnglePoint15Map2
        '
        Me.IgnAnglePoint15Map2.DecimalPlaces = 1
        Me.IgnAnglePoint15Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint15Map2.Location = New System.Drawing.Point(804, 87)
        Me.IgnAnglePoint15Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint15Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint15Map2.Name = "IgnAnglePoint15Map2"
        Me.IgnAnglePoint15Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint15Map2.TabIndex = 254
        Me.IgnAnglePoint15Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint15Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(801, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 253
        Me.Label11.Text = "Point 15"
        '
        'IgnRpmPoint15Map2
        '
        Me.IgnRpmPoint15Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map2.Location = New System.Drawing.Point(804, 61)
        Me.IgnRpmPoint15Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint15Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint15Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map2.Name = "IgnRpmPoint15Map2"
        Me.IgnRpmPoint15Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint15Map2.TabIndex = 252
        Me.IgnRpmPoint15Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint15Map2.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'IgnAnglePoint14Map2
        '
        Me.IgnAnglePoint14Map2.DecimalPlaces = 1
        Me.IgnAnglePoint14Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint14Map2.Location = New System.Drawing.Point(747, 87)
        Me.IgnAnglePoint14Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint14Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint14Map2.Name = "IgnAnglePoint14Map2"
        Me.IgnAnglePoint14Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint14Map2.TabIndex = 251
        Me.IgnAnglePoint14Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint14Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(744, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 250
        Me.Label10.Text = "Point 14"
        '
        'IgnRpmPoint14Map2
        '
        Me.IgnRpmPoint14Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map2.Location = New System.Drawing.Point(747, 61)
        Me.IgnRpmPoint14Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint14Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint14Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map2.Name = "IgnRpmPoint14Map2"
        Me.IgnRpmPoint14Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint14Map2.TabIndex = 249
        Me.IgnRpmPoint14Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint14Map2.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'IgnAnglePoint13Map2
        '
        Me.IgnAnglePoint13Map2.DecimalPlaces = 1
        Me.IgnAnglePoint13Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint13Map2.Location = New System.Drawing.Point(690, 87)
        Me.IgnAnglePoint13Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint13Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint13Map2.Name = "IgnAnglePoint13Map2"
        Me.IgnAnglePoint13Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint13Map2.TabIndex = 248
        Me.IgnAnglePoint13Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint13Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(687, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 247
        Me.Label9.Text = "Point 13"
        '
        'IgnRpmPoint13Map2
        '
        Me.IgnRpmPoint13Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map2.Location = New System.Drawing.Point(690, 61)
        Me.IgnRpmPoint13Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint13Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint13Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map2.Name = "IgnRpmPoint13Map2"
        Me.IgnRpmPoint13Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint13Map2.TabIndex = 246
        Me.IgnRpmPoint13Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint13Map2.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'IgnAnglePoint12Map2
        '
        Me.IgnAnglePoint12Map2.DecimalPlaces = 1
        Me.IgnAnglePoint12Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint12Map2.Location = New System.Drawing.Point(633, 87)
        Me.IgnAnglePoint12Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint12Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint12Map2.Name = "IgnAnglePoint12Map2"
        Me.IgnAnglePoint12Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint12Map2.TabIndex = 245
        Me.IgnAnglePoint12Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint12Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(630, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 244
        Me.Label8.Text = "Point 12"
        '
        'IgnRpmPoint12Map2
        '
        Me.IgnRpmPoint12Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map2.Location = New System.Drawing.Point(633, 61)
        Me.IgnRpmPoint12Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint12Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint12Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map2.Name = "IgnRpmPoint12Map2"
        Me.IgnRpmPoint12Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint12Map2.TabIndex = 243
        Me.IgnRpmPoint12Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint12Map2.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'IgnAnglePoint11Map2
        '
        Me.IgnAnglePoint11Map2.DecimalPlaces = 1
        Me.IgnAnglePoint11Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint11Map2.Location = New System.Drawing.Point(576, 87)
        Me.IgnAnglePoint11Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint11Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint11Map2.Name = "IgnAnglePoint11Map2"
        Me.IgnAnglePoint11Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint11Map2.TabIndex = 242
        Me.IgnAnglePoint11Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint11Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(573, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 241
        Me.Label7.Text = "Point 11"
        '
        'IgnRpmPoint11Map2
        '
        Me.IgnRpmPoint11Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map2.Location = New System.Drawing.Point(576, 61)
        Me.IgnRpmPoint11Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint11Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint11Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map2.Name = "IgnRpmPoint11Map2"
        Me.IgnRpmPoint11Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint11Map2.TabIndex = 240
        Me.IgnRpmPoint11Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint11Map2.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label94.Location = New System.Drawing.Point(245, 24)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(28, 13)
        Me.Label94.TabIndex = 239
        Me.Label94.Text = "deg"
        '
        'ButtonMinusIgn2
        '
        Me.ButtonMinusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonMinusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonMinusIgn2.Location = New System.Drawing.Point(219, 22)
        Me.ButtonMinusIgn2.Name = "ButtonMinusIgn2"
        Me.ButtonMinusIgn2.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMinusIgn2.TabIndex = 238
        Me.ButtonMinusIgn2.Text = "-"
        Me.ButtonMinusIgn2.UseVisualStyleBackColor = True
        '
        'ButtonPlusIgn2
        '
        Me.ButtonPlusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonPlusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPlusIgn2.Location = New System.Drawing.Point(193, 22)
        Me.ButtonPlusIgn2.Name = "ButtonPlusIgn2"
        Me.ButtonPlusIgn2.Size = New System.Drawing.Size(20, 20)
        Me.ButtonPlusIgn2.TabIndex = 237
        Me.ButtonPlusIgn2.Text = "+"
        Me.ButtonPlusIgn2.UseVisualStyleBackColor = True
        '
        'IgnAnglePoint10Map2
        '
        Me.IgnAnglePoint10Map2.DecimalPlaces = 1
        Me.IgnAnglePoint10Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint10Map2.Location = New System.Drawing.Point(519, 87)
        Me.IgnAnglePoint10Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint10Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint10Map2.Name = "IgnAnglePoint10Map2"
        Me.IgnAnglePoint10Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint10Map2.TabIndex = 146
        Me.IgnAnglePoint10Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint10Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint9Map2
        '
        Me.IgnAnglePoint9Map2.DecimalPlaces = 1
        Me.IgnAnglePoint9Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint9Map2.Location = New System.Drawing.Point(462, 87)
        Me.IgnAnglePoint9Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint9Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint9Map2.Name = "IgnAnglePoint9Map2"
        Me.IgnAnglePoint9Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint9Map2.TabIndex = 145
        Me.IgnAnglePoint9Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint9Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint8Map2
        '
        Me.IgnAnglePoint8Map2.DecimalPlaces = 1
        Me.IgnAnglePoint8Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint8Map2.Location = New System.Drawing.Point(405, 87)
        Me.IgnAnglePoint8Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint8Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint8Map2.Name = "IgnAnglePoint8Map2"
        Me.IgnAnglePoint8Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint8Map2.TabIndex = 144
        Me.IgnAnglePoint8Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint8Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint7Map2
        '
        Me.IgnAnglePoint7Map2.DecimalPlaces = 1
        Me.IgnAnglePoint7Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint7Map2.Location = New System.Drawing.Point(348, 87)
        Me.IgnAnglePoint7Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint7Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint7Map2.Name = "IgnAnglePoint7Map2"
        Me.IgnAnglePoint7Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint7Map2.TabIndex = 143
        Me.IgnAnglePoint7Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint7Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint6Map2
        '
        Me.IgnAnglePoint6Map2.DecimalPlaces = 1
        Me.IgnAnglePoint6Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint6Map2.Location = New System.Drawing.Point(291, 87)
        Me.IgnAnglePoint6Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint6Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint6Map2.Name = "IgnAnglePoint6Map2"
        Me.IgnAnglePoint6Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint6Map2.TabIndex = 142
        Me.IgnAnglePoint6Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint6Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(920, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(28, 13)
        Me.Label29.TabIndex = 136
        Me.Label29.Text = "deg"
        '
        'IgnAnglePoint5Map2
        '
        Me.IgnAnglePoint5Map2.DecimalPlaces = 1
        Me.IgnAnglePoint5Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint5Map2.Location = New System.Drawing.Point(234, 87)
        Me.IgnAnglePoint5Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint5Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint5Map2.Name = "IgnAnglePoint5Map2"
        Me.IgnAnglePoint5Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint5Map2.TabIndex = 141
        Me.IgnAnglePoint5Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint5Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint4Map2
        '
        Me.IgnAnglePoint4Map2.DecimalPlaces = 1
        Me.IgnAnglePoint4Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint4Map2.Location = New System.Drawing.Point(177, 87)
        Me.IgnAnglePoint4Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint4Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint4Map2.Name = "IgnAnglePoint4Map2"
        Me.IgnAnglePoint4Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint4Map2.TabIndex = 140
        Me.IgnAnglePoint4Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint4Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint3Map2
        '
        Me.IgnAnglePoint3Map2.DecimalPlaces = 1
        Me.IgnAnglePoint3Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint3Map2.Location = New System.Drawing.Point(120, 87)
        Me.IgnAnglePoint3Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint3Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint3Map2.Name = "IgnAnglePoint3Map2"
        Me.IgnAnglePoint3Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint3Map2.TabIndex = 139
        Me.IgnAnglePoint3Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint3Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint2Map2
        '
        Me.IgnAnglePoint2Map2.DecimalPlaces = 1
        Me.IgnAnglePoint2Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint2Map2.Location = New System.Drawing.Point(63, 87)
        Me.IgnAnglePoint2Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint2Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint2Map2.Name = "IgnAnglePoint2Map2"
        Me.IgnAnglePoint2Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint2Map2.TabIndex = 138
        Me.IgnAnglePoint2Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint2Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnAnglePoint1Map2
        '
        Me.IgnAnglePoint1Map2.DecimalPlaces = 1
        Me.IgnAnglePoint1Map2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint1Map2.Location = New System.Drawing.Point(6, 87)
        Me.IgnAnglePoint1Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint1Map2.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint1Map2.Name = "IgnAnglePoint1Map2"
        Me.IgnAnglePoint1Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint1Map2.TabIndex = 137
        Me.IgnAnglePoint1Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint1Map2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'NrIgnPoints2
        '
        Me.NrIgnPoints2.Location = New System.Drawing.Point(6, 22)
        Me.NrIgnPoints2.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NrIgnPoints2.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NrIgnPoints2.Name = "NrIgnPoints2"
        Me.NrIgnPoints2.Size = New System.Drawing.Size(55, 20)
        Me.NrIgnPoints2.TabIndex = 72
        Me.NrIgnPoints2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrIgnPoints2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(67, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 13)
        Me.Label27.TabIndex = 73
        Me.Label27.Text = "Nr. of Points"
        '
        'IgnRpmPoint6Map2
        '
        Me.IgnRpmPoint6Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map2.Location = New System.Drawing.Point(291, 61)
        Me.IgnRpmPoint6Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint6Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint6Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map2.Name = "IgnRpmPoint6Map2"
        Me.IgnRpmPoint6Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint6Map2.TabIndex = 111
        Me.IgnRpmPoint6Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint6Map2.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(920, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 13)
        Me.Label28.TabIndex = 104
        Me.Label28.Text = "RPM"
        '
        'IgnRpmPoint1Map2
        '
        Me.IgnRpmPoint1Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map2.Location = New System.Drawing.Point(6, 61)
        Me.IgnRpmPoint1Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint1Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint1Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map2.Name = "IgnRpmPoint1Map2"
        Me.IgnRpmPoint1Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint1Map2.TabIndex = 106
        Me.IgnRpmPoint1Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint1Map2.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'IgnRpmPoint2Map2
        '
        Me.IgnRpmPoint2Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map2.Location = New System.Drawing.Point(63, 61)
        Me.IgnRpmPoint2Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint2Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint2Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map2.Name = "IgnRpmPoint2Map2"
        Me.IgnRpmPoint2Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint2Map2.TabIndex = 107
        Me.IgnRpmPoint2Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint2Map2.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'IgnRpmPoint3Map2
        '
        Me.IgnRpmPoint3Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map2.Location = New System.Drawing.Point(120, 61)
        Me.IgnRpmPoint3Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint3Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint3Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map2.Name = "IgnRpmPoint3Map2"
        Me.IgnRpmPoint3Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint3Map2.TabIndex = 108
        Me.IgnRpmPoint3Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint3Map2.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'IgnRpmPoint4Map2
        '
        Me.IgnRpmPoint4Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map2.Location = New System.Drawing.Point(177, 61)
        Me.IgnRpmPoint4Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint4Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint4Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map2.Name = "IgnRpmPoint4Map2"
        Me.IgnRpmPoint4Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint4Map2.TabIndex = 109
        Me.IgnRpmPoint4Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint4Map2.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'IgnRpmPoint5Map2
        '
        Me.IgnRpmPoint5Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map2.Location = New System.Drawing.Point(234, 61)
        Me.IgnRpmPoint5Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint5Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint5Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map2.Name = "IgnRpmPoint5Map2"
        Me.IgnRpmPoint5Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint5Map2.TabIndex = 110
        Me.IgnRpmPoint5Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint5Map2.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(516, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 13)
        Me.Label30.TabIndex = 125
        Me.Label30.Text = "Point 10"
        '
        'IgnRpmPoint7Map2
        '
        Me.IgnRpmPoint7Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map2.Location = New System.Drawing.Point(348, 61)
        Me.IgnRpmPoint7Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint7Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint7Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map2.Name = "IgnRpmPoint7Map2"
        Me.IgnRpmPoint7Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint7Map2.TabIndex = 112
        Me.IgnRpmPoint7Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint7Map2.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(459, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 124
        Me.Label31.Text = "Point 9"
        '
        'IgnRpmPoint8Map2
        '
        Me.IgnRpmPoint8Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map2.Location = New System.Drawing.Point(405, 61)
        Me.IgnRpmPoint8Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint8Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint8Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map2.Name = "IgnRpmPoint8Map2"
        Me.IgnRpmPoint8Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint8Map2.TabIndex = 113
        Me.IgnRpmPoint8Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint8Map2.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(402, 45)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 13)
        Me.Label32.TabIndex = 123
        Me.Label32.Text = "Point 8"
        '
        'IgnRpmPoint9Map2
        '
        Me.IgnRpmPoint9Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map2.Location = New System.Drawing.Point(462, 61)
        Me.IgnRpmPoint9Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint9Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint9Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map2.Name = "IgnRpmPoint9Map2"
        Me.IgnRpmPoint9Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint9Map2.TabIndex = 114
        Me.IgnRpmPoint9Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint9Map2.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(345, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 13)
        Me.Label33.TabIndex = 122
        Me.Label33.Text = "Point 7"
        '
        'IgnRpmPoint10Map2
        '
        Me.IgnRpmPoint10Map2.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map2.Location = New System.Drawing.Point(519, 61)
        Me.IgnRpmPoint10Map2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint10Map2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint10Map2.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map2.Name = "IgnRpmPoint10Map2"
        Me.IgnRpmPoint10Map2.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint10Map2.TabIndex = 115
        Me.IgnRpmPoint10Map2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint10Map2.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(288, 45)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 121
        Me.Label34.Text = "Point 6"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 13)
        Me.Label35.TabIndex = 116
        Me.Label35.Text = "Point 1"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(231, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 13)
        Me.Label36.TabIndex = 120
        Me.Label36.Text = "Point 5"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(60, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 117
        Me.Label37.Text = "Point 2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(174, 45)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 119
        Me.Label38.Text = "Point 4"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(117, 45)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 118
        Me.Label39.Text = "Point 3"
        '
        'GroupBox_IgnMap1
        '
        Me.GroupBox_IgnMap1.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint16Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label6)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint16Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint15Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label5)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint15Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint14Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label4)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint14Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint13Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label3)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint13Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint12Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label2)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint12Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint11Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint11Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label199)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint10Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.ButtonMinusIgn1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.NrIgnPoints1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.ButtonPlusIgn1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint9Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label13)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint8Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint6Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint7Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label26)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint6Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label25)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint5Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint1Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint4Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint2Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint3Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint3Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint2Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint4Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnAnglePoint1Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint5Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label15)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint7Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label16)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint8Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label17)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint9Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label18)
        Me.GroupBox_IgnMap1.Controls.Add(Me.IgnRpmPoint10Map1)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label19)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label24)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label20)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label23)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label21)
        Me.GroupBox_IgnMap1.Controls.Add(Me.Label22)
        Me.GroupBox_IgnMap1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_IgnMap1.Name = "GroupBox_IgnMap1"
        Me.GroupBox_IgnMap1.Size = New System.Drawing.Size(960, 120)
        Me.GroupBox_IgnMap1.TabIndex = 47
        Me.GroupBox_IgnMap1.TabStop = False
        Me.GroupBox_IgnMap1.Text = "Ignition Map #1"
        '
        'IgnAnglePoint16Map1
        '
        Me.IgnAnglePoint16Map1.DecimalPlaces = 1
        Me.IgnAnglePoint16Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint16Map1.Location = New System.Drawing.Point(861, 87)
        Me.IgnAnglePoint16Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint16Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint16Map1.Name = "IgnAnglePoint16Map1"
        Me.IgnAnglePoint16Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint16Map1.TabIndex = 254
        Me.IgnAnglePoint16Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint16Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(858, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 253
        Me.Label6.Text = "Point 16"
        '
        'IgnRpmPoint16Map1
        '
        Me.IgnRpmPoint16Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map1.Location = New System.Drawing.Point(861, 61)
        Me.IgnRpmPoint16Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint16Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint16Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint16Map1.Name = "IgnRpmPoint16Map1"
        Me.IgnRpmPoint16Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint16Map1.TabIndex = 252
        Me.IgnRpmPoint16Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint16Map1.Value = New Decimal(New Integer() {15000, 0, 0, 0})
        '
        'IgnAnglePoint15Map1
        '
        Me.IgnAnglePoint15Map1.DecimalPlaces = 1
        Me.IgnAnglePoint15Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint15Map1.Location = New System.Drawing.Point(804, 87)
        Me.IgnAnglePoint15Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint15Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint15Map1.Name = "IgnAnglePoint15Map1"
        Me.IgnAnglePoint15Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint15Map1.TabIndex = 251
        Me.IgnAnglePoint15Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint15Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(801, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 250
        Me.Label5.Text = "Point 15"
        '
        'IgnRpmPoint15Map1
        '
        Me.IgnRpmPoint15Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Location = New System.Drawing.Point(804, 61)
        Me.IgnRpmPoint15Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint15Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint15Map1.Name = "IgnRpmPoint15Map1"
        Me.IgnRpmPoint15Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint15Map1.TabIndex = 249
        Me.IgnRpmPoint15Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint15Map1.Value = New Decimal(New Integer() {14000, 0, 0, 0})
        '
        'IgnAnglePoint14Map1
        '
        Me.IgnAnglePoint14Map1.DecimalPlaces = 1
        Me.IgnAnglePoint14Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint14Map1.Location = New System.Drawing.Point(747, 87)
        Me.IgnAnglePoint14Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint14Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint14Map1.Name = "IgnAnglePoint14Map1"
        Me.IgnAnglePoint14Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint14Map1.TabIndex = 248
        Me.IgnAnglePoint14Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint14Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(744, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 247
        Me.Label4.Text = "Point 14"
        '
        'IgnRpmPoint14Map1
        '
        Me.IgnRpmPoint14Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Location = New System.Drawing.Point(747, 61)
        Me.IgnRpmPoint14Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint14Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint14Map1.Name = "IgnRpmPoint14Map1"
        Me.IgnRpmPoint14Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint14Map1.TabIndex = 246
        Me.IgnRpmPoint14Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint14Map1.Value = New Decimal(New Integer() {13000, 0, 0, 0})
        '
        'IgnAnglePoint13Map1
        '
        Me.IgnAnglePoint13Map1.DecimalPlaces = 1
        Me.IgnAnglePoint13Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint13Map1.Location = New System.Drawing.Point(690, 87)
        Me.IgnAnglePoint13Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint13Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint13Map1.Name = "IgnAnglePoint13Map1"
        Me.IgnAnglePoint13Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint13Map1.TabIndex = 245
        Me.IgnAnglePoint13Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint13Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(687, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "Point 13"
        '
        'IgnRpmPoint13Map1
        '
        Me.IgnRpmPoint13Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Location = New System.Drawing.Point(690, 61)
        Me.IgnRpmPoint13Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint13Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint13Map1.Name = "IgnRpmPoint13Map1"
        Me.IgnRpmPoint13Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint13Map1.TabIndex = 243
        Me.IgnRpmPoint13Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint13Map1.Value = New Decimal(New Integer() {12000, 0, 0, 0})
        '
        'IgnAnglePoint12Map1
        '
        Me.IgnAnglePoint12Map1.DecimalPlaces = 1
        Me.IgnAnglePoint12Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint12Map1.Location = New System.Drawing.Point(633, 87)
        Me.IgnAnglePoint12Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint12Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint12Map1.Name = "IgnAnglePoint12Map1"
        Me.IgnAnglePoint12Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint12Map1.TabIndex = 242
        Me.IgnAnglePoint12Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint12Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(630, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 241
        Me.Label2.Text = "Point 12"
        '
        'IgnRpmPoint12Map1
        '
        Me.IgnRpmPoint12Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Location = New System.Drawing.Point(633, 61)
        Me.IgnRpmPoint12Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint12Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint12Map1.Name = "IgnRpmPoint12Map1"
        Me.IgnRpmPoint12Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint12Map1.TabIndex = 240
        Me.IgnRpmPoint12Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint12Map1.Value = New Decimal(New Integer() {11000, 0, 0, 0})
        '
        'IgnAnglePoint11Map1
        '
        Me.IgnAnglePoint11Map1.DecimalPlaces = 1
        Me.IgnAnglePoint11Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint11Map1.Location = New System.Drawing.Point(576, 87)
        Me.IgnAnglePoint11Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint11Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint11Map1.Name = "IgnAnglePoint11Map1"
        Me.IgnAnglePoint11Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint11Map1.TabIndex = 239
        Me.IgnAnglePoint11Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint11Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(573, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 238
        Me.Label1.Text = "Point 11"
        '
        'IgnRpmPoint11Map1
        '
        Me.IgnRpmPoint11Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Location = New System.Drawing.Point(576, 61)
        Me.IgnRpmPoint11Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint11Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint11Map1.Name = "IgnRpmPoint11Map1"
        Me.IgnRpmPoint11Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint11Map1.TabIndex = 237
        Me.IgnRpmPoint11Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint11Map1.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label199.Location = New System.Drawing.Point(245, 24)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(28, 13)
        Me.Label199.TabIndex = 236
        Me.Label199.Text = "deg"
        '
        'IgnAnglePoint10Map1
        '
        Me.IgnAnglePoint10Map1.DecimalPlaces = 1
        Me.IgnAnglePoint10Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint10Map1.Location = New System.Drawing.Point(519, 87)
        Me.IgnAnglePoint10Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint10Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint10Map1.Name = "IgnAnglePoint10Map1"
        Me.IgnAnglePoint10Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint10Map1.TabIndex = 135
        Me.IgnAnglePoint10Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint10Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'ButtonMinusIgn1
        '
        Me.ButtonMinusIgn1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonMinusIgn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonMinusIgn1.Location = New System.Drawing.Point(219, 22)
        Me.ButtonMinusIgn1.Name = "ButtonMinusIgn1"
        Me.ButtonMinusIgn1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMinusIgn1.TabIndex = 235
        Me.ButtonMinusIgn1.Text = "-"
        Me.ButtonMinusIgn1.UseVisualStyleBackColor = True
        '
        'NrIgnPoints1
        '
        Me.NrIgnPoints1.Location = New System.Drawing.Point(6, 22)
        Me.NrIgnPoints1.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NrIgnPoints1.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NrIgnPoints1.Name = "NrIgnPoints1"
        Me.NrIgnPoints1.Size = New System.Drawing.Size(55, 20)
        Me.NrIgnPoints1.TabIndex = 72
        Me.NrIgnPoints1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NrIgnPoints1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ButtonPlusIgn1
        '
        Me.ButtonPlusIgn1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonPlusIgn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPlusIgn1.Location = New System.Drawing.Point(193, 22)
        Me.ButtonPlusIgn1.Name = "ButtonPlusIgn1"
        Me.ButtonPlusIgn1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonPlusIgn1.TabIndex = 234
        Me.ButtonPlusIgn1.Text = "+"
        Me.ButtonPlusIgn1.UseVisualStyleBackColor = True
        '
        'IgnAnglePoint9Map1
        '
        Me.IgnAnglePoint9Map1.DecimalPlaces = 1
        Me.IgnAnglePoint9Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint9Map1.Location = New System.Drawing.Point(462, 87)
        Me.IgnAnglePoint9Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint9Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint9Map1.Name = "IgnAnglePoint9Map1"
        Me.IgnAnglePoint9Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint9Map1.TabIndex = 134
        Me.IgnAnglePoint9Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint9Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(67, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "Nr. of Points"
        '
        'IgnAnglePoint8Map1
        '
        Me.IgnAnglePoint8Map1.DecimalPlaces = 1
        Me.IgnAnglePoint8Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint8Map1.Location = New System.Drawing.Point(405, 87)
        Me.IgnAnglePoint8Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint8Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint8Map1.Name = "IgnAnglePoint8Map1"
        Me.IgnAnglePoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint8Map1.TabIndex = 133
        Me.IgnAnglePoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint8Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnRpmPoint6Map1
        '
        Me.IgnRpmPoint6Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Location = New System.Drawing.Point(291, 61)
        Me.IgnRpmPoint6Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint6Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint6Map1.Name = "IgnRpmPoint6Map1"
        Me.IgnRpmPoint6Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint6Map1.TabIndex = 111
        Me.IgnRpmPoint6Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint6Map1.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'IgnAnglePoint7Map1
        '
        Me.IgnAnglePoint7Map1.DecimalPlaces = 1
        Me.IgnAnglePoint7Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint7Map1.Location = New System.Drawing.Point(348, 87)
        Me.IgnAnglePoint7Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint7Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint7Map1.Name = "IgnAnglePoint7Map1"
        Me.IgnAnglePoint7Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint7Map1.TabIndex = 132
        Me.IgnAnglePoint7Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint7Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(920, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "RPM"
        '
        'IgnAnglePoint6Map1
        '
        Me.IgnAnglePoint6Map1.DecimalPlaces = 1
        Me.IgnAnglePoint6Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint6Map1.Location = New System.Drawing.Point(291, 87)
        Me.IgnAnglePoint6Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint6Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint6Map1.Name = "IgnAnglePoint6Map1"
        Me.IgnAnglePoint6Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint6Map1.TabIndex = 131
        Me.IgnAnglePoint6Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint6Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(920, 89)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "deg"
        '
        'IgnAnglePoint5Map1
        '
        Me.IgnAnglePoint5Map1.DecimalPlaces = 1
        Me.IgnAnglePoint5Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint5Map1.Location = New System.Drawing.Point(234, 87)
        Me.IgnAnglePoint5Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint5Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint5Map1.Name = "IgnAnglePoint5Map1"
        Me.IgnAnglePoint5Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint5Map1.TabIndex = 130
        Me.IgnAnglePoint5Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint5Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnRpmPoint1Map1
        '
        Me.IgnRpmPoint1Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Location = New System.Drawing.Point(6, 61)
        Me.IgnRpmPoint1Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint1Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint1Map1.Name = "IgnRpmPoint1Map1"
        Me.IgnRpmPoint1Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint1Map1.TabIndex = 106
        Me.IgnRpmPoint1Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint1Map1.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'IgnAnglePoint4Map1
        '
        Me.IgnAnglePoint4Map1.DecimalPlaces = 1
        Me.IgnAnglePoint4Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint4Map1.Location = New System.Drawing.Point(177, 87)
        Me.IgnAnglePoint4Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint4Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint4Map1.Name = "IgnAnglePoint4Map1"
        Me.IgnAnglePoint4Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint4Map1.TabIndex = 129
        Me.IgnAnglePoint4Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint4Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnRpmPoint2Map1
        '
        Me.IgnRpmPoint2Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Location = New System.Drawing.Point(63, 61)
        Me.IgnRpmPoint2Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint2Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint2Map1.Name = "IgnRpmPoint2Map1"
        Me.IgnRpmPoint2Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint2Map1.TabIndex = 107
        Me.IgnRpmPoint2Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint2Map1.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'IgnAnglePoint3Map1
        '
        Me.IgnAnglePoint3Map1.DecimalPlaces = 1
        Me.IgnAnglePoint3Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint3Map1.Location = New System.Drawing.Point(120, 87)
        Me.IgnAnglePoint3Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint3Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint3Map1.Name = "IgnAnglePoint3Map1"
        Me.IgnAnglePoint3Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint3Map1.TabIndex = 128
        Me.IgnAnglePoint3Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint3Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnRpmPoint3Map1
        '
        Me.IgnRpmPoint3Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Location = New System.Drawing.Point(120, 61)
        Me.IgnRpmPoint3Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint3Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint3Map1.Name = "IgnRpmPoint3Map1"
        Me.IgnRpmPoint3Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint3Map1.TabIndex = 108
        Me.IgnRpmPoint3Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint3Map1.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'IgnAnglePoint2Map1
        '
        Me.IgnAnglePoint2Map1.DecimalPlaces = 1
        Me.IgnAnglePoint2Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint2Map1.Location = New System.Drawing.Point(63, 87)
        Me.IgnAnglePoint2Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint2Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint2Map1.Name = "IgnAnglePoint2Map1"
        Me.IgnAnglePoint2Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint2Map1.TabIndex = 127
        Me.IgnAnglePoint2Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint2Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnRpmPoint4Map1
        '
        Me.IgnRpmPoint4Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Location = New System.Drawing.Point(177, 61)
        Me.IgnRpmPoint4Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint4Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint4Map1.Name = "IgnRpmPoint4Map1"
        Me.IgnRpmPoint4Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint4Map1.TabIndex = 109
        Me.IgnRpmPoint4Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint4Map1.Value = New Decimal(New Integer() {3000, 0, 0, 0})
        '
        'IgnAnglePoint1Map1
        '
        Me.IgnAnglePoint1Map1.DecimalPlaces = 1
        Me.IgnAnglePoint1Map1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.IgnAnglePoint1Map1.Location = New System.Drawing.Point(6, 87)
        Me.IgnAnglePoint1Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnAnglePoint1Map1.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.IgnAnglePoint1Map1.Name = "IgnAnglePoint1Map1"
        Me.IgnAnglePoint1Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnAnglePoint1Map1.TabIndex = 126
        Me.IgnAnglePoint1Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnAnglePoint1Map1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'IgnRpmPoint5Map1
        '
        Me.IgnRpmPoint5Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Location = New System.Drawing.Point(234, 61)
        Me.IgnRpmPoint5Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint5Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint5Map1.Name = "IgnRpmPoint5Map1"
        Me.IgnRpmPoint5Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint5Map1.TabIndex = 110
        Me.IgnRpmPoint5Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint5Map1.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(516, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "Point 10"
        '
        'IgnRpmPoint7Map1
        '
        Me.IgnRpmPoint7Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Location = New System.Drawing.Point(348, 61)
        Me.IgnRpmPoint7Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint7Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint7Map1.Name = "IgnRpmPoint7Map1"
        Me.IgnRpmPoint7Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint7Map1.TabIndex = 112
        Me.IgnRpmPoint7Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint7Map1.Value = New Decimal(New Integer() {6000, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(459, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "Point 9"
        '
        'IgnRpmPoint8Map1
        '
        Me.IgnRpmPoint8Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Location = New System.Drawing.Point(405, 61)
        Me.IgnRpmPoint8Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint8Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint8Map1.Name = "IgnRpmPoint8Map1"
        Me.IgnRpmPoint8Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint8Map1.TabIndex = 113
        Me.IgnRpmPoint8Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint8Map1.Value = New Decimal(New Integer() {7000, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(402, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Point 8"
        '
        'IgnRpmPoint9Map1
        '
        Me.IgnRpmPoint9Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Location = New System.Drawing.Point(462, 61)
        Me.IgnRpmPoint9Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint9Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint9Map1.Name = "IgnRpmPoint9Map1"
        Me.IgnRpmPoint9Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint9Map1.TabIndex = 114
        Me.IgnRpmPoint9Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint9Map1.Value = New Decimal(New Integer() {8000, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(345, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "Point 7"
        '
        'IgnRpmPoint10Map1
        '
        Me.IgnRpmPoint10Map1.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Location = New System.Drawing.Point(519, 61)
        Me.IgnRpmPoint10Map1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.IgnRpmPoint10Map1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.IgnRpmPoint10Map1.Name = "IgnRpmPoint10Map1"
        Me.IgnRpmPoint10Map1.Size = New System.Drawing.Size(55, 20)
        Me.IgnRpmPoint10Map1.TabIndex = 115
        Me.IgnRpmPoint10Map1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnRpmPoint10Map1.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(288, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "Point 6"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 45)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 13)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "Point 1"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(233, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 120
        Me.Label20.Text = "Point 5"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(60, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 117
        Me.Label23.Text = "Point 2"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(174, 45)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 119
        Me.Label21.Text = "Point 4"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(117, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "Point 3"
        '
        'TextBoxFTconnect
        '
        Me.TextBoxFTconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxFTconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxFTconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxFTconnect.Name = "TextBoxFTconnect"
        Me.TextBoxFTconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxFTconnect.TabIndex = 21
        Me.TextBoxFTconnect.Text = "not connected"
        Me.TextBoxFTconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxFTconnect)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox2.Location = New System.Drawing.Point(12, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Programmer"
        '
        'TextBoxAVRconnect
        '
        Me.TextBoxAVRconnect.BackColor = System.Drawing.Color.Salmon
        Me.TextBoxAVRconnect.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxAVRconnect.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxAVRconnect.Name = "TextBoxAVRconnect"
        Me.TextBoxAVRconnect.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAVRconnect.TabIndex = 21
        Me.TextBoxAVRconnect.Text = "not connected"
        Me.TextBoxAVRconnect.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxAVRconnect)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox3.Location = New System.Drawing.Point(146, 36)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product Connected"
        '
        'TextBoxSoftwareVer
        '
        Me.TextBoxSoftwareVer.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBoxSoftwareVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TextBoxSoftwareVer.Location = New System.Drawing.Point(14, 20)
        Me.TextBoxSoftwareVer.Name = "TextBoxSoftwareVer"
        Me.TextBoxSoftwareVer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSoftwareVer.TabIndex = 21
        Me.TextBoxSoftwareVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBoxSoftwareVer)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GroupBox4.Location = New System.Drawing.Point(280, 36)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 50)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Product Software ver."
        '
        'ButtonProgram
        '
        Me.ButtonProgram.Location = New System.Drawing.Point(427, 35)
        Me.ButtonProgram.Name = "ButtonProgram"
        Me.ButtonProgram.Size = New System.Drawing.Size(75, 23)
        Me.ButtonProgram.TabIndex = 52
        Me.ButtonProgram.Text = "Program"
        Me.ButtonProgram.UseVisualStyleBackColor = True
        '
        'LabelProgram
        '
        Me.LabelProgram.BackColor = System.Drawing.SystemColors.Control
        Me.LabelProgram.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelProgram.Location = New System.Drawing.Point(508, 36)
        Me.LabelProgram.Name = "LabelProgram"
        Me.LabelProgram.Size = New System.Drawing.Size(80, 20)
        Me.LabelProgram.TabIndex = 22
        Me.LabelProgram.Text = "---"
        Me.LabelProgram.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRead
        '
        Me.LabelRead.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRead.Location = New System.Drawing.Point(508, 65)
        Me.LabelRead.Name = "LabelRead"
        Me.LabelRead.Size = New System.Drawing.Size(80, 20)
        Me.LabelRead.TabIndex = 53
        Me.LabelRead.Text = "---"
        Me.LabelRead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonRead
        '
        Me.ButtonRead.Location = New System.Drawing.Point(427, 64)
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
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(594, 53)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(100, 15)
        Me.ProgressBar.TabIndex = 58
        Me.ProgressBar.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.jalvezo_perf_logo_200x105
        Me.PictureBox1.Location = New System.Drawing.Point(800, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(192, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'IgnMapSw
        '
        Me.IgnMapSw.AutoSize = True
        Me.IgnMapSw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IgnMapSw.Location = New System.Drawing.Point(12, 288)
        Me.IgnMapSw.Name = "IgnMapSw"
        Me.IgnMapSw.Size = New System.Drawing.Size(118, 17)
        Me.IgnMapSw.TabIndex = 243
        Me.IgnMapSw.Text = "Ign. Map Switch"
        Me.IgnMapSw.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1016, 706)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.LabelRead)
        Me.Controls.Add(Me.ButtonRead)
        Me.Controls.Add(Me.LabelProgram)
        Me.Controls.Add(Me.ButtonProgram)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DalveLin PSR-R01 - JALVEZO Performance Ignition Systems"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabIgnParameters.ResumeLayout(False)
        Me.TabIgnParameters.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.PowerJetOffRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PowerJetOnRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnitionMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PulsesPerRev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_IgnMap2.ResumeLayout(False)
        Me.GroupBox_IgnMap2.PerformLayout()
        CType(Me.IgnAnglePoint16Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint16Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint15Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint15Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint14Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint14Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint13Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint13Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint12Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint12Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint11Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint11Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint10Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint9Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrIgnPoints2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint6Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint1Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint2Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint3Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint4Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint5Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint7Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint8Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint9Map2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint10Map2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_IgnMap1.ResumeLayout(False)
        Me.GroupBox_IgnMap1.PerformLayout()
        CType(Me.IgnAnglePoint16Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint16Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint15Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint15Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint14Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint14Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint13Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint13Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint12Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint12Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint11Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint11Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint10Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NrIgnPoints1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint9Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint6Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint3Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint2Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint4Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnAnglePoint1Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint5Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint7Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint8Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint9Map1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IgnRpmPoint10Map1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
