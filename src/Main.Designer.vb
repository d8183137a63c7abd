Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.pModules = New System.Windows.Forms.Panel()
        Me.rb6 = New System.Windows.Forms.RadioButton()
        Me.bLang = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.rb4 = New System.Windows.Forms.RadioButton()
        Me.bLicense = New System.Windows.Forms.Button()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.rb7 = New System.Windows.Forms.RadioButton()
        Me.rb5 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.p1 = New System.Windows.Forms.Panel()
        Me.p1Opt = New System.Windows.Forms.Panel()
        Me.rb1Weekends = New System.Windows.Forms.RadioButton()
        Me.rb1Weekdays = New System.Windows.Forms.RadioButton()
        Me.rb1Calendar = New System.Windows.Forms.RadioButton()
        Me.b1T = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.b1Copy = New System.Windows.Forms.Button()
        Me.b1S = New System.Windows.Forms.Button()
        Me.b1Mi = New System.Windows.Forms.Button()
        Me.b1W = New System.Windows.Forms.Button()
        Me.b1H = New System.Windows.Forms.Button()
        Me.b1D = New System.Windows.Forms.Button()
        Me.b1Mo = New System.Windows.Forms.Button()
        Me.b1Y = New System.Windows.Forms.Button()
        Me.tb1Result = New System.Windows.Forms.TextBox()
        Me.lR1 = New System.Windows.Forms.Label()
        Me.lS1 = New System.Windows.Forms.Label()
        Me.nud1S = New System.Windows.Forms.NumericUpDown()
        Me.lMi1 = New System.Windows.Forms.Label()
        Me.nud1Mi = New System.Windows.Forms.NumericUpDown()
        Me.lH1 = New System.Windows.Forms.Label()
        Me.nud1H = New System.Windows.Forms.NumericUpDown()
        Me.lD1 = New System.Windows.Forms.Label()
        Me.nud1D = New System.Windows.Forms.NumericUpDown()
        Me.lW1 = New System.Windows.Forms.Label()
        Me.nud1W = New System.Windows.Forms.NumericUpDown()
        Me.lM1 = New System.Windows.Forms.Label()
        Me.nud1Mo = New System.Windows.Forms.NumericUpDown()
        Me.lY1 = New System.Windows.Forms.Label()
        Me.nud1Y = New System.Windows.Forms.NumericUpDown()
        Me.rb1Sub = New System.Windows.Forms.RadioButton()
        Me.rb1Add = New System.Windows.Forms.RadioButton()
        Me.lFrom1 = New System.Windows.Forms.Label()
        Me.dtp1Time = New System.Windows.Forms.DateTimePicker()
        Me.dtp1Date = New System.Windows.Forms.DateTimePicker()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.b2To = New System.Windows.Forms.Button()
        Me.b2From = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.b2Copy = New System.Windows.Forms.Button()
        Me.tb2Integ = New System.Windows.Forms.TextBox()
        Me.lDiffI2 = New System.Windows.Forms.Label()
        Me.gb2 = New System.Windows.Forms.GroupBox()
        Me.b2CopyS = New System.Windows.Forms.Button()
        Me.b2CopyMi = New System.Windows.Forms.Button()
        Me.b2CopyH = New System.Windows.Forms.Button()
        Me.b2CopyD = New System.Windows.Forms.Button()
        Me.b2CopyW = New System.Windows.Forms.Button()
        Me.b2CopyM = New System.Windows.Forms.Button()
        Me.b2CopyY = New System.Windows.Forms.Button()
        Me.tb2S = New System.Windows.Forms.TextBox()
        Me.tb2Mi = New System.Windows.Forms.TextBox()
        Me.tb2H = New System.Windows.Forms.TextBox()
        Me.tb2D = New System.Windows.Forms.TextBox()
        Me.tb2W = New System.Windows.Forms.TextBox()
        Me.tb2Mo = New System.Windows.Forms.TextBox()
        Me.tb2Y = New System.Windows.Forms.TextBox()
        Me.lS2 = New System.Windows.Forms.Label()
        Me.lMi2 = New System.Windows.Forms.Label()
        Me.lH2 = New System.Windows.Forms.Label()
        Me.lD2 = New System.Windows.Forms.Label()
        Me.lW2 = New System.Windows.Forms.Label()
        Me.lM2 = New System.Windows.Forms.Label()
        Me.lY2 = New System.Windows.Forms.Label()
        Me.lTo2 = New System.Windows.Forms.Label()
        Me.lFrom2 = New System.Windows.Forms.Label()
        Me.dtp2TimeTo = New System.Windows.Forms.DateTimePicker()
        Me.dtp2DateTo = New System.Windows.Forms.DateTimePicker()
        Me.dtp2TimeFrom = New System.Windows.Forms.DateTimePicker()
        Me.dtp2DateFrom = New System.Windows.Forms.DateTimePicker()
        Me.p3 = New System.Windows.Forms.Panel()
        Me.b3CopyC = New System.Windows.Forms.Button()
        Me.tb3Calendar = New System.Windows.Forms.TextBox()
        Me.lCalendar3 = New System.Windows.Forms.Label()
        Me.b3CopyWe = New System.Windows.Forms.Button()
        Me.b3CopyWd = New System.Windows.Forms.Button()
        Me.b3From = New System.Windows.Forms.Button()
        Me.b3To = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.tb3Weekends = New System.Windows.Forms.TextBox()
        Me.lWeekends3 = New System.Windows.Forms.Label()
        Me.tb3Weekdays = New System.Windows.Forms.TextBox()
        Me.lWeekdays3 = New System.Windows.Forms.Label()
        Me.gb3 = New System.Windows.Forms.GroupBox()
        Me.b3CopySa = New System.Windows.Forms.Button()
        Me.b3CopyF = New System.Windows.Forms.Button()
        Me.b3CopyTh = New System.Windows.Forms.Button()
        Me.b3CopyW = New System.Windows.Forms.Button()
        Me.b3CopyT = New System.Windows.Forms.Button()
        Me.b3CopyM = New System.Windows.Forms.Button()
        Me.b3CopyS = New System.Windows.Forms.Button()
        Me.tb3Sat = New System.Windows.Forms.TextBox()
        Me.tb3Fri = New System.Windows.Forms.TextBox()
        Me.tb3Thur = New System.Windows.Forms.TextBox()
        Me.tb3Wed = New System.Windows.Forms.TextBox()
        Me.tb3Tues = New System.Windows.Forms.TextBox()
        Me.tb3Mon = New System.Windows.Forms.TextBox()
        Me.tb3Sun = New System.Windows.Forms.TextBox()
        Me.lSat3 = New System.Windows.Forms.Label()
        Me.lFri3 = New System.Windows.Forms.Label()
        Me.lThur3 = New System.Windows.Forms.Label()
        Me.lWed3 = New System.Windows.Forms.Label()
        Me.lTues3 = New System.Windows.Forms.Label()
        Me.lMon3 = New System.Windows.Forms.Label()
        Me.lSun3 = New System.Windows.Forms.Label()
        Me.lTo3 = New System.Windows.Forms.Label()
        Me.lFrom3 = New System.Windows.Forms.Label()
        Me.dtp3To = New System.Windows.Forms.DateTimePicker()
        Me.dtp3From = New System.Windows.Forms.DateTimePicker()
        Me.p5 = New System.Windows.Forms.Panel()
        Me.b5CopyDate = New System.Windows.Forms.Button()
        Me.b5CopyS = New System.Windows.Forms.Button()
        Me.b5CopyD = New System.Windows.Forms.Button()
        Me.b5 = New System.Windows.Forms.Button()
        Me.lDate5 = New System.Windows.Forms.Label()
        Me.dtp5 = New System.Windows.Forms.DateTimePicker()
        Me.lS5 = New System.Windows.Forms.Label()
        Me.lD5 = New System.Windows.Forms.Label()
        Me.nud5S = New System.Windows.Forms.NumericUpDown()
        Me.nud5D = New System.Windows.Forms.NumericUpDown()
        Me.lUnix = New System.Windows.Forms.Label()
        Me.p4 = New System.Windows.Forms.Panel()
        Me.b4CopyS = New System.Windows.Forms.Button()
        Me.b4CopyMi = New System.Windows.Forms.Button()
        Me.b4CopyH = New System.Windows.Forms.Button()
        Me.b4CopyD = New System.Windows.Forms.Button()
        Me.b4CopyW = New System.Windows.Forms.Button()
        Me.b4CopyM = New System.Windows.Forms.Button()
        Me.b4CopyY = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.b4S = New System.Windows.Forms.Button()
        Me.b4Mi = New System.Windows.Forms.Button()
        Me.b4H = New System.Windows.Forms.Button()
        Me.b4D = New System.Windows.Forms.Button()
        Me.b4W = New System.Windows.Forms.Button()
        Me.b4Mo = New System.Windows.Forms.Button()
        Me.b4Y = New System.Windows.Forms.Button()
        Me.tb4S = New System.Windows.Forms.TextBox()
        Me.tb4Mi = New System.Windows.Forms.TextBox()
        Me.tb4H = New System.Windows.Forms.TextBox()
        Me.tb4D = New System.Windows.Forms.TextBox()
        Me.tb4W = New System.Windows.Forms.TextBox()
        Me.tb4Mo = New System.Windows.Forms.TextBox()
        Me.tb4Y = New System.Windows.Forms.TextBox()
        Me.lS42 = New System.Windows.Forms.Label()
        Me.lMi42 = New System.Windows.Forms.Label()
        Me.lH42 = New System.Windows.Forms.Label()
        Me.lD42 = New System.Windows.Forms.Label()
        Me.lW42 = New System.Windows.Forms.Label()
        Me.lM42 = New System.Windows.Forms.Label()
        Me.lY42 = New System.Windows.Forms.Label()
        Me.lS4 = New System.Windows.Forms.Label()
        Me.nud4S = New System.Windows.Forms.NumericUpDown()
        Me.lMi4 = New System.Windows.Forms.Label()
        Me.nud4Mi = New System.Windows.Forms.NumericUpDown()
        Me.lH4 = New System.Windows.Forms.Label()
        Me.nud4H = New System.Windows.Forms.NumericUpDown()
        Me.lD4 = New System.Windows.Forms.Label()
        Me.nud4D = New System.Windows.Forms.NumericUpDown()
        Me.lW4 = New System.Windows.Forms.Label()
        Me.nud4W = New System.Windows.Forms.NumericUpDown()
        Me.lM4 = New System.Windows.Forms.Label()
        Me.nud4Mo = New System.Windows.Forms.NumericUpDown()
        Me.lY4 = New System.Windows.Forms.Label()
        Me.nud4Y = New System.Windows.Forms.NumericUpDown()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmsLicense = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiLBuy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLInput = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLRetrieve = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsHelp = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiHHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHVT = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSupport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHTrans = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHLatest = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHRecommend = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHFB = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHTwitter = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.lProgress = New System.Windows.Forms.Label()
        Me.cmsLangs = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.p6 = New System.Windows.Forms.Panel()
        Me.b6Copy5 = New System.Windows.Forms.Button()
        Me.cb6BaseTZ = New System.Windows.Forms.ComboBox()
        Me.b6T = New System.Windows.Forms.Button()
        Me.b6Copy4 = New System.Windows.Forms.Button()
        Me.b6Copy3 = New System.Windows.Forms.Button()
        Me.b6Copy2 = New System.Windows.Forms.Button()
        Me.b6Copy1 = New System.Windows.Forms.Button()
        Me.tlv6All = New TSSFL.UIControl.TListView()
        Me.chTZ = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chTime = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tb6ResultD = New System.Windows.Forms.TextBox()
        Me.tb6ResultC = New System.Windows.Forms.TextBox()
        Me.tb6ResultB = New System.Windows.Forms.TextBox()
        Me.tb6ResultA = New System.Windows.Forms.TextBox()
        Me.dtp6Time = New System.Windows.Forms.DateTimePicker()
        Me.dtp6Date = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.l62 = New System.Windows.Forms.Label()
        Me.l61 = New System.Windows.Forms.Label()
        Me.cb6TZD = New System.Windows.Forms.ComboBox()
        Me.cb6TZC = New System.Windows.Forms.ComboBox()
        Me.cb6TZB = New System.Windows.Forms.ComboBox()
        Me.cb6TZA = New System.Windows.Forms.ComboBox()
        Me.t = New System.Windows.Forms.Timer(Me.components)
        Me.p7 = New System.Windows.Forms.Panel()
        Me.b7ResetWeekends = New System.Windows.Forms.Button()
        Me.cb7Sat = New System.Windows.Forms.CheckBox()
        Me.cb7Fri = New System.Windows.Forms.CheckBox()
        Me.cb7Thur = New System.Windows.Forms.CheckBox()
        Me.cb7Wed = New System.Windows.Forms.CheckBox()
        Me.l7Weekends = New System.Windows.Forms.Label()
        Me.cb7Tues = New System.Windows.Forms.CheckBox()
        Me.cb7Mon = New System.Windows.Forms.CheckBox()
        Me.cb7Sun = New System.Windows.Forms.CheckBox()
        Me.tBg = New System.Windows.Forms.Timer(Me.components)
        Me.pModules.SuspendLayout()
        Me.p1.SuspendLayout()
        Me.p1Opt.SuspendLayout()
        CType(Me.nud1S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1Mi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1Mo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2.SuspendLayout()
        Me.gb2.SuspendLayout()
        Me.p3.SuspendLayout()
        Me.gb3.SuspendLayout()
        Me.p5.SuspendLayout()
        CType(Me.nud5S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud5D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p4.SuspendLayout()
        CType(Me.nud4S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4Mi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4Mo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud4Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsLicense.SuspendLayout()
        Me.cmsHelp.SuspendLayout()
        Me.p6.SuspendLayout()
        Me.p7.SuspendLayout()
        Me.SuspendLayout()
        '
        'pModules
        '
        Me.pModules.Controls.Add(Me.rb6)
        Me.pModules.Controls.Add(Me.bLang)
        Me.pModules.Controls.Add(Me.bHelp)
        Me.pModules.Controls.Add(Me.rb4)
        Me.pModules.Controls.Add(Me.bLicense)
        Me.pModules.Controls.Add(Me.rb3)
        Me.pModules.Controls.Add(Me.rb1)
        Me.pModules.Controls.Add(Me.rb7)
        Me.pModules.Controls.Add(Me.rb5)
        Me.pModules.Controls.Add(Me.rb2)
        Me.pModules.Location = New System.Drawing.Point(9, 9)
        Me.pModules.Name = "pModules"
        Me.pModules.Size = New System.Drawing.Size(774, 89)
        Me.pModules.TabIndex = 999
        '
        'rb6
        '
        Me.rb6.AccessibleDescription = "timezones"
        Me.rb6.AccessibleName = "timezones_tips"
        Me.rb6.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.rb6.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb6.Image = Global.My.Resources.Resources.timezone48
        Me.rb6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb6.Location = New System.Drawing.Point(363, 0)
        Me.rb6.Name = "rb6"
        Me.rb6.Size = New System.Drawing.Size(90, 89)
        Me.rb6.TabIndex = 1008
        Me.rb6.Text = "Time zones"
        Me.rb6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rb6.UseVisualStyleBackColor = True
        '
        'bLang
        '
        Me.bLang.AccessibleDescription = "lang_tip"
        Me.bLang.AccessibleName = ""
        Me.bLang.AutoSize = True
        Me.bLang.BackColor = System.Drawing.Color.Transparent
        Me.bLang.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.bLang.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bLang.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bLang.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bLang.Image = Global.My.Resources.Resources.lang48
        Me.bLang.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bLang.Location = New System.Drawing.Point(630, 0)
        Me.bLang.Name = "bLang"
        Me.bLang.Size = New System.Drawing.Size(90, 89)
        Me.bLang.TabIndex = 1007
        Me.bLang.Text = "Language"
        Me.bLang.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bLang.UseVisualStyleBackColor = False
        '
        'bHelp
        '
        Me.bHelp.AccessibleDescription = ""
        Me.bHelp.AccessibleName = "help_btn"
        Me.bHelp.AutoSize = True
        Me.bHelp.BackColor = System.Drawing.Color.Transparent
        Me.bHelp.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.bHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bHelp.Image = Global.My.Resources.Resources.help32
        Me.bHelp.Location = New System.Drawing.Point(719, 44)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(45, 45)
        Me.bHelp.TabIndex = 1006
        Me.bHelp.UseVisualStyleBackColor = False
        '
        'rb4
        '
        Me.rb4.AccessibleDescription = "converter"
        Me.rb4.AccessibleName = "converter_tip"
        Me.rb4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.rb4.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb4.Image = Global.My.Resources.Resources.converter48
        Me.rb4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb4.Location = New System.Drawing.Point(274, 0)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(90, 89)
        Me.rb4.TabIndex = 1003
        Me.rb4.Text = "Converter"
        Me.rb4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rb4.UseVisualStyleBackColor = True
        '
        'bLicense
        '
        Me.bLicense.AccessibleName = "license"
        Me.bLicense.AutoSize = True
        Me.bLicense.BackColor = System.Drawing.Color.Transparent
        Me.bLicense.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.bLicense.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bLicense.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bLicense.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bLicense.Image = Global.My.Resources.Resources.license32
        Me.bLicense.Location = New System.Drawing.Point(719, 0)
        Me.bLicense.Name = "bLicense"
        Me.bLicense.Size = New System.Drawing.Size(45, 45)
        Me.bLicense.TabIndex = 1005
        Me.bLicense.UseVisualStyleBackColor = False
        '
        'rb3
        '
        Me.rb3.AccessibleDescription = "days_week"
        Me.rb3.AccessibleName = "days_week_tip"
        Me.rb3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.rb3.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb3.Image = Global.My.Resources.Resources.days48
        Me.rb3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb3.Location = New System.Drawing.Point(178, 0)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(97, 89)
        Me.rb3.TabIndex = 1002
        Me.rb3.Text = "Days of Week"
        Me.rb3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.AccessibleDescription = "dt"
        Me.rb1.AccessibleName = "dt_tip"
        Me.rb1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb1.Checked = True
        Me.rb1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.rb1.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb1.Image = Global.My.Resources.Resources.datetime48
        Me.rb1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb1.Location = New System.Drawing.Point(0, 0)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(90, 89)
        Me.rb1.TabIndex = 1000
        Me.rb1.TabStop = True
        Me.rb1.Text = "Date && Time"
        Me.rb1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rb1.UseVisualStyleBackColor = True
        '
        'rb7
        '
        Me.rb7.AccessibleDescription = "options"
        Me.rb7.AccessibleName = "options_adtc"
        Me.rb7.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.rb7.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb7.Image = Global.My.Resources.Resources.options48
        Me.rb7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb7.Location = New System.Drawing.Point(541, 0)
        Me.rb7.Name = "rb7"
        Me.rb7.Size = New System.Drawing.Size(90, 89)
        Me.rb7.TabIndex = 1004
        Me.rb7.Text = "Options"
        Me.rb7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rb7.UseVisualStyleBackColor = True
        '
        'rb5
        '
        Me.rb5.AccessibleDescription = "unix"
        Me.rb5.AccessibleName = "unix_tip"
        Me.rb5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.rb5.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb5.Image = Global.My.Resources.Resources.unix48
        Me.rb5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb5.Location = New System.Drawing.Point(452, 0)
        Me.rb5.Name = "rb5"
        Me.rb5.Size = New System.Drawing.Size(90, 89)
        Me.rb5.TabIndex = 1004
        Me.rb5.Text = "UNIX Date"
        Me.rb5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rb5.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.AccessibleDescription = "diff"
        Me.rb2.AccessibleName = "diff_tip"
        Me.rb2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.rb2.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb2.Image = Global.My.Resources.Resources.differences48
        Me.rb2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb2.Location = New System.Drawing.Point(89, 0)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(90, 89)
        Me.rb2.TabIndex = 1001
        Me.rb2.Text = "Differences"
        Me.rb2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.rb2.UseVisualStyleBackColor = True
        '
        'p1
        '
        Me.p1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p1.Controls.Add(Me.p1Opt)
        Me.p1.Controls.Add(Me.b1T)
        Me.p1.Controls.Add(Me.Label44)
        Me.p1.Controls.Add(Me.b1Copy)
        Me.p1.Controls.Add(Me.b1S)
        Me.p1.Controls.Add(Me.b1Mi)
        Me.p1.Controls.Add(Me.b1W)
        Me.p1.Controls.Add(Me.b1H)
        Me.p1.Controls.Add(Me.b1D)
        Me.p1.Controls.Add(Me.b1Mo)
        Me.p1.Controls.Add(Me.b1Y)
        Me.p1.Controls.Add(Me.tb1Result)
        Me.p1.Controls.Add(Me.lR1)
        Me.p1.Controls.Add(Me.lS1)
        Me.p1.Controls.Add(Me.nud1S)
        Me.p1.Controls.Add(Me.lMi1)
        Me.p1.Controls.Add(Me.nud1Mi)
        Me.p1.Controls.Add(Me.lH1)
        Me.p1.Controls.Add(Me.nud1H)
        Me.p1.Controls.Add(Me.lD1)
        Me.p1.Controls.Add(Me.nud1D)
        Me.p1.Controls.Add(Me.lW1)
        Me.p1.Controls.Add(Me.nud1W)
        Me.p1.Controls.Add(Me.lM1)
        Me.p1.Controls.Add(Me.nud1Mo)
        Me.p1.Controls.Add(Me.lY1)
        Me.p1.Controls.Add(Me.nud1Y)
        Me.p1.Controls.Add(Me.rb1Sub)
        Me.p1.Controls.Add(Me.rb1Add)
        Me.p1.Controls.Add(Me.lFrom1)
        Me.p1.Controls.Add(Me.dtp1Time)
        Me.p1.Controls.Add(Me.dtp1Date)
        Me.p1.Location = New System.Drawing.Point(27, 481)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(764, 212)
        Me.p1.TabIndex = 1999
        '
        'p1Opt
        '
        Me.p1Opt.Controls.Add(Me.rb1Weekends)
        Me.p1Opt.Controls.Add(Me.rb1Weekdays)
        Me.p1Opt.Controls.Add(Me.rb1Calendar)
        Me.p1Opt.Location = New System.Drawing.Point(172, 43)
        Me.p1Opt.Name = "p1Opt"
        Me.p1Opt.Size = New System.Drawing.Size(488, 19)
        Me.p1Opt.TabIndex = 2005
        '
        'rb1Weekends
        '
        Me.rb1Weekends.AccessibleDescription = "weekends"
        Me.rb1Weekends.AutoSize = True
        Me.rb1Weekends.Location = New System.Drawing.Point(168, 0)
        Me.rb1Weekends.Name = "rb1Weekends"
        Me.rb1Weekends.Size = New System.Drawing.Size(79, 19)
        Me.rb1Weekends.TabIndex = 2008
        Me.rb1Weekends.Text = "Weekends"
        Me.rb1Weekends.UseVisualStyleBackColor = True
        '
        'rb1Weekdays
        '
        Me.rb1Weekdays.AccessibleDescription = "weekdays"
        Me.rb1Weekdays.AutoSize = True
        Me.rb1Weekdays.Location = New System.Drawing.Point(81, 0)
        Me.rb1Weekdays.Name = "rb1Weekdays"
        Me.rb1Weekdays.Size = New System.Drawing.Size(78, 19)
        Me.rb1Weekdays.TabIndex = 2007
        Me.rb1Weekdays.Text = "Weekdays"
        Me.rb1Weekdays.UseVisualStyleBackColor = True
        '
        'rb1Calendar
        '
        Me.rb1Calendar.AccessibleDescription = "calendar"
        Me.rb1Calendar.AutoSize = True
        Me.rb1Calendar.Checked = True
        Me.rb1Calendar.Location = New System.Drawing.Point(0, 0)
        Me.rb1Calendar.Name = "rb1Calendar"
        Me.rb1Calendar.Size = New System.Drawing.Size(72, 19)
        Me.rb1Calendar.TabIndex = 2006
        Me.rb1Calendar.TabStop = True
        Me.rb1Calendar.Text = "Calendar"
        Me.rb1Calendar.UseVisualStyleBackColor = True
        '
        'b1T
        '
        Me.b1T.AccessibleName = "reset_time"
        Me.b1T.FlatAppearance.BorderSize = 0
        Me.b1T.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1T.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1T.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1T.Image = Global.My.Resources.Resources.reset16
        Me.b1T.Location = New System.Drawing.Point(739, 9)
        Me.b1T.Name = "b1T"
        Me.b1T.Size = New System.Drawing.Size(22, 22)
        Me.b1T.TabIndex = 2003
        Me.b1T.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(-204, 169)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(1000, 1)
        Me.Label44.TabIndex = 5022
        '
        'b1Copy
        '
        Me.b1Copy.AccessibleName = "copy_it"
        Me.b1Copy.FlatAppearance.BorderSize = 0
        Me.b1Copy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Copy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Copy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Copy.Image = Global.My.Resources.Resources.copy16
        Me.b1Copy.Location = New System.Drawing.Point(739, 179)
        Me.b1Copy.Name = "b1Copy"
        Me.b1Copy.Size = New System.Drawing.Size(22, 22)
        Me.b1Copy.TabIndex = 2032
        Me.b1Copy.UseVisualStyleBackColor = True
        '
        'b1S
        '
        Me.b1S.AccessibleName = "reset"
        Me.b1S.FlatAppearance.BorderSize = 0
        Me.b1S.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1S.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1S.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1S.Image = Global.My.Resources.Resources.reset16
        Me.b1S.Location = New System.Drawing.Point(739, 137)
        Me.b1S.Name = "b1S"
        Me.b1S.Size = New System.Drawing.Size(22, 22)
        Me.b1S.TabIndex = 2029
        Me.b1S.UseVisualStyleBackColor = True
        '
        'b1Mi
        '
        Me.b1Mi.AccessibleName = "reset"
        Me.b1Mi.FlatAppearance.BorderSize = 0
        Me.b1Mi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Mi.Image = Global.My.Resources.Resources.reset16
        Me.b1Mi.Location = New System.Drawing.Point(739, 105)
        Me.b1Mi.Name = "b1Mi"
        Me.b1Mi.Size = New System.Drawing.Size(22, 22)
        Me.b1Mi.TabIndex = 2026
        Me.b1Mi.UseVisualStyleBackColor = True
        '
        'b1W
        '
        Me.b1W.AccessibleName = "reset"
        Me.b1W.FlatAppearance.BorderSize = 0
        Me.b1W.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1W.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1W.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1W.Image = Global.My.Resources.Resources.reset16
        Me.b1W.Location = New System.Drawing.Point(739, 73)
        Me.b1W.Name = "b1W"
        Me.b1W.Size = New System.Drawing.Size(22, 22)
        Me.b1W.TabIndex = 2017
        Me.b1W.UseVisualStyleBackColor = True
        '
        'b1H
        '
        Me.b1H.AccessibleName = "reset"
        Me.b1H.FlatAppearance.BorderSize = 0
        Me.b1H.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1H.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1H.Image = Global.My.Resources.Resources.reset16
        Me.b1H.Location = New System.Drawing.Point(361, 105)
        Me.b1H.Name = "b1H"
        Me.b1H.Size = New System.Drawing.Size(22, 22)
        Me.b1H.TabIndex = 2023
        Me.b1H.UseVisualStyleBackColor = True
        '
        'b1D
        '
        Me.b1D.AccessibleName = "reset"
        Me.b1D.FlatAppearance.BorderSize = 0
        Me.b1D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1D.Image = Global.My.Resources.Resources.reset16
        Me.b1D.Location = New System.Drawing.Point(174, 105)
        Me.b1D.Name = "b1D"
        Me.b1D.Size = New System.Drawing.Size(22, 22)
        Me.b1D.TabIndex = 2020
        Me.b1D.UseVisualStyleBackColor = True
        '
        'b1Mo
        '
        Me.b1Mo.AccessibleName = "reset"
        Me.b1Mo.FlatAppearance.BorderSize = 0
        Me.b1Mo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Mo.Image = Global.My.Resources.Resources.reset16
        Me.b1Mo.Location = New System.Drawing.Point(361, 73)
        Me.b1Mo.Name = "b1Mo"
        Me.b1Mo.Size = New System.Drawing.Size(22, 22)
        Me.b1Mo.TabIndex = 2014
        Me.b1Mo.UseVisualStyleBackColor = True
        '
        'b1Y
        '
        Me.b1Y.AccessibleName = "reset"
        Me.b1Y.FlatAppearance.BorderSize = 0
        Me.b1Y.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Y.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Y.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Y.Image = Global.My.Resources.Resources.reset16
        Me.b1Y.Location = New System.Drawing.Point(174, 73)
        Me.b1Y.Name = "b1Y"
        Me.b1Y.Size = New System.Drawing.Size(22, 22)
        Me.b1Y.TabIndex = 2011
        Me.b1Y.UseVisualStyleBackColor = True
        '
        'tb1Result
        '
        Me.tb1Result.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb1Result.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.tb1Result.Location = New System.Drawing.Point(84, 179)
        Me.tb1Result.Name = "tb1Result"
        Me.tb1Result.ReadOnly = True
        Me.tb1Result.Size = New System.Drawing.Size(480, 23)
        Me.tb1Result.TabIndex = 2031
        '
        'lR1
        '
        Me.lR1.AccessibleDescription = "result"
        Me.lR1.AutoSize = True
        Me.lR1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lR1.Location = New System.Drawing.Point(26, 183)
        Me.lR1.Name = "lR1"
        Me.lR1.Size = New System.Drawing.Size(39, 15)
        Me.lR1.TabIndex = 2030
        Me.lR1.Text = "Result"
        '
        'lS1
        '
        Me.lS1.AccessibleDescription = "sec1"
        Me.lS1.AutoSize = True
        Me.lS1.Location = New System.Drawing.Point(9, 141)
        Me.lS1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lS1.Name = "lS1"
        Me.lS1.Size = New System.Drawing.Size(59, 15)
        Me.lS1.TabIndex = 2027
        Me.lS1.Text = "Second(s)"
        '
        'nud1S
        '
        Me.nud1S.Location = New System.Drawing.Point(84, 137)
        Me.nud1S.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1S.Maximum = New Decimal(New Integer() {-1947149056, 60, 0, 0})
        Me.nud1S.Name = "nud1S"
        Me.nud1S.Size = New System.Drawing.Size(485, 23)
        Me.nud1S.TabIndex = 2028
        Me.nud1S.ThousandsSeparator = True
        '
        'lMi1
        '
        Me.lMi1.AccessibleDescription = "mins1"
        Me.lMi1.AutoSize = True
        Me.lMi1.Location = New System.Drawing.Point(383, 109)
        Me.lMi1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lMi1.Name = "lMi1"
        Me.lMi1.Size = New System.Drawing.Size(58, 15)
        Me.lMi1.TabIndex = 2024
        Me.lMi1.Text = "Minute(s)"
        '
        'nud1Mi
        '
        Me.nud1Mi.DecimalPlaces = 1
        Me.nud1Mi.Location = New System.Drawing.Point(454, 105)
        Me.nud1Mi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1Mi.Maximum = New Decimal(New Integer() {39130304, 1, 0, 0})
        Me.nud1Mi.Name = "nud1Mi"
        Me.nud1Mi.Size = New System.Drawing.Size(115, 23)
        Me.nud1Mi.TabIndex = 2025
        Me.nud1Mi.ThousandsSeparator = True
        '
        'lH1
        '
        Me.lH1.AccessibleDescription = "hours1"
        Me.lH1.AutoSize = True
        Me.lH1.Location = New System.Drawing.Point(204, 109)
        Me.lH1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lH1.Name = "lH1"
        Me.lH1.Size = New System.Drawing.Size(47, 15)
        Me.lH1.TabIndex = 2021
        Me.lH1.Text = "Hour(s)"
        '
        'nud1H
        '
        Me.nud1H.DecimalPlaces = 1
        Me.nud1H.Location = New System.Drawing.Point(264, 105)
        Me.nud1H.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1H.Maximum = New Decimal(New Integer() {72234960, 0, 0, 0})
        Me.nud1H.Name = "nud1H"
        Me.nud1H.Size = New System.Drawing.Size(97, 23)
        Me.nud1H.TabIndex = 2022
        Me.nud1H.ThousandsSeparator = True
        '
        'lD1
        '
        Me.lD1.AccessibleDescription = "days1"
        Me.lD1.AutoSize = True
        Me.lD1.Location = New System.Drawing.Point(30, 109)
        Me.lD1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lD1.Name = "lD1"
        Me.lD1.Size = New System.Drawing.Size(40, 15)
        Me.lD1.TabIndex = 2018
        Me.lD1.Text = "Day(s)"
        '
        'nud1D
        '
        Me.nud1D.DecimalPlaces = 1
        Me.nud1D.Location = New System.Drawing.Point(84, 105)
        Me.nud1D.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1D.Maximum = New Decimal(New Integer() {3009790, 0, 0, 0})
        Me.nud1D.Name = "nud1D"
        Me.nud1D.Size = New System.Drawing.Size(90, 23)
        Me.nud1D.TabIndex = 2019
        Me.nud1D.ThousandsSeparator = True
        '
        'lW1
        '
        Me.lW1.AccessibleDescription = "weeks1"
        Me.lW1.AutoSize = True
        Me.lW1.Location = New System.Drawing.Point(389, 77)
        Me.lW1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lW1.Name = "lW1"
        Me.lW1.Size = New System.Drawing.Size(49, 15)
        Me.lW1.TabIndex = 2015
        Me.lW1.Text = "Week(s)"
        '
        'nud1W
        '
        Me.nud1W.DecimalPlaces = 1
        Me.nud1W.Location = New System.Drawing.Point(454, 73)
        Me.nud1W.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1W.Maximum = New Decimal(New Integer() {429970, 0, 0, 0})
        Me.nud1W.Name = "nud1W"
        Me.nud1W.Size = New System.Drawing.Size(115, 23)
        Me.nud1W.TabIndex = 2016
        Me.nud1W.ThousandsSeparator = True
        '
        'lM1
        '
        Me.lM1.AccessibleDescription = "months3"
        Me.lM1.AutoSize = True
        Me.lM1.Location = New System.Drawing.Point(196, 77)
        Me.lM1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lM1.Name = "lM1"
        Me.lM1.Size = New System.Drawing.Size(56, 15)
        Me.lM1.TabIndex = 2012
        Me.lM1.Text = "Month(s)"
        '
        'nud1Mo
        '
        Me.nud1Mo.DecimalPlaces = 2
        Me.nud1Mo.Location = New System.Drawing.Point(264, 73)
        Me.nud1Mo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1Mo.Maximum = New Decimal(New Integer() {98952, 0, 0, 0})
        Me.nud1Mo.Name = "nud1Mo"
        Me.nud1Mo.Size = New System.Drawing.Size(97, 23)
        Me.nud1Mo.TabIndex = 2013
        Me.nud1Mo.ThousandsSeparator = True
        '
        'lY1
        '
        Me.lY1.AccessibleDescription = "years2"
        Me.lY1.AutoSize = True
        Me.lY1.Location = New System.Drawing.Point(25, 77)
        Me.lY1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lY1.Name = "lY1"
        Me.lY1.Size = New System.Drawing.Size(42, 15)
        Me.lY1.TabIndex = 2009
        Me.lY1.Text = "Year(s)"
        '
        'nud1Y
        '
        Me.nud1Y.DecimalPlaces = 3
        Me.nud1Y.Location = New System.Drawing.Point(84, 73)
        Me.nud1Y.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1Y.Maximum = New Decimal(New Integer() {8246, 0, 0, 0})
        Me.nud1Y.Name = "nud1Y"
        Me.nud1Y.Size = New System.Drawing.Size(90, 23)
        Me.nud1Y.TabIndex = 2010
        Me.nud1Y.ThousandsSeparator = True
        '
        'rb1Sub
        '
        Me.rb1Sub.AutoSize = True
        Me.rb1Sub.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.rb1Sub.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.rb1Sub.Location = New System.Drawing.Point(130, 41)
        Me.rb1Sub.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rb1Sub.Name = "rb1Sub"
        Me.rb1Sub.Size = New System.Drawing.Size(33, 23)
        Me.rb1Sub.TabIndex = 2004
        Me.rb1Sub.Text = "-"
        Me.rb1Sub.UseVisualStyleBackColor = True
        '
        'rb1Add
        '
        Me.rb1Add.AutoSize = True
        Me.rb1Add.Checked = True
        Me.rb1Add.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.rb1Add.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.rb1Add.Location = New System.Drawing.Point(84, 41)
        Me.rb1Add.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rb1Add.Name = "rb1Add"
        Me.rb1Add.Size = New System.Drawing.Size(37, 23)
        Me.rb1Add.TabIndex = 2003
        Me.rb1Add.TabStop = True
        Me.rb1Add.Text = "+"
        Me.rb1Add.UseVisualStyleBackColor = True
        '
        'lFrom1
        '
        Me.lFrom1.AccessibleDescription = "from"
        Me.lFrom1.AutoSize = True
        Me.lFrom1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lFrom1.Location = New System.Drawing.Point(36, 13)
        Me.lFrom1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lFrom1.Name = "lFrom1"
        Me.lFrom1.Size = New System.Drawing.Size(35, 15)
        Me.lFrom1.TabIndex = 2000
        Me.lFrom1.Text = "From"
        '
        'dtp1Time
        '
        Me.dtp1Time.CustomFormat = "HH:mm:ss"
        Me.dtp1Time.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp1Time.Location = New System.Drawing.Point(663, 9)
        Me.dtp1Time.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp1Time.Name = "dtp1Time"
        Me.dtp1Time.ShowUpDown = True
        Me.dtp1Time.Size = New System.Drawing.Size(75, 23)
        Me.dtp1Time.TabIndex = 2002
        '
        'dtp1Date
        '
        Me.dtp1Date.CustomFormat = ""
        Me.dtp1Date.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.dtp1Date.Location = New System.Drawing.Point(84, 9)
        Me.dtp1Date.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp1Date.Name = "dtp1Date"
        Me.dtp1Date.Size = New System.Drawing.Size(220, 23)
        Me.dtp1Date.TabIndex = 2001
        '
        'p2
        '
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p2.Controls.Add(Me.b2To)
        Me.p2.Controls.Add(Me.b2From)
        Me.p2.Controls.Add(Me.Label45)
        Me.p2.Controls.Add(Me.b2Copy)
        Me.p2.Controls.Add(Me.tb2Integ)
        Me.p2.Controls.Add(Me.lDiffI2)
        Me.p2.Controls.Add(Me.gb2)
        Me.p2.Controls.Add(Me.lTo2)
        Me.p2.Controls.Add(Me.lFrom2)
        Me.p2.Controls.Add(Me.dtp2TimeTo)
        Me.p2.Controls.Add(Me.dtp2DateTo)
        Me.p2.Controls.Add(Me.dtp2TimeFrom)
        Me.p2.Controls.Add(Me.dtp2DateFrom)
        Me.p2.Location = New System.Drawing.Point(9, 200)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(764, 242)
        Me.p2.TabIndex = 2999
        '
        'b2To
        '
        Me.b2To.AccessibleName = "reset_time"
        Me.b2To.FlatAppearance.BorderSize = 0
        Me.b2To.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2To.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2To.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2To.Image = Global.My.Resources.Resources.reset16
        Me.b2To.Location = New System.Drawing.Point(739, 41)
        Me.b2To.Name = "b2To"
        Me.b2To.Size = New System.Drawing.Size(22, 22)
        Me.b2To.TabIndex = 5026
        Me.b2To.UseVisualStyleBackColor = True
        '
        'b2From
        '
        Me.b2From.AccessibleName = "reset_time"
        Me.b2From.FlatAppearance.BorderSize = 0
        Me.b2From.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2From.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2From.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2From.Image = Global.My.Resources.Resources.reset16
        Me.b2From.Location = New System.Drawing.Point(739, 9)
        Me.b2From.Name = "b2From"
        Me.b2From.Size = New System.Drawing.Size(22, 22)
        Me.b2From.TabIndex = 5025
        Me.b2From.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Gray
        Me.Label45.Location = New System.Drawing.Point(-227, 73)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(1000, 1)
        Me.Label45.TabIndex = 5023
        '
        'b2Copy
        '
        Me.b2Copy.AccessibleName = "copy_it"
        Me.b2Copy.FlatAppearance.BorderSize = 0
        Me.b2Copy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2Copy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2Copy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2Copy.Image = Global.My.Resources.Resources.copy16
        Me.b2Copy.Location = New System.Drawing.Point(734, 83)
        Me.b2Copy.Name = "b2Copy"
        Me.b2Copy.Size = New System.Drawing.Size(22, 22)
        Me.b2Copy.TabIndex = 3008
        Me.tt.SetToolTip(Me.b2Copy, "Copies [Difference (Integrated)].")
        Me.b2Copy.UseVisualStyleBackColor = True
        '
        'tb2Integ
        '
        Me.tb2Integ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2Integ.Location = New System.Drawing.Point(180, 83)
        Me.tb2Integ.Name = "tb2Integ"
        Me.tb2Integ.ReadOnly = True
        Me.tb2Integ.Size = New System.Drawing.Size(316, 23)
        Me.tb2Integ.TabIndex = 3007
        '
        'lDiffI2
        '
        Me.lDiffI2.AccessibleDescription = "diff_in"
        Me.lDiffI2.AutoSize = True
        Me.lDiffI2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lDiffI2.Location = New System.Drawing.Point(9, 87)
        Me.lDiffI2.Name = "lDiffI2"
        Me.lDiffI2.Size = New System.Drawing.Size(126, 15)
        Me.lDiffI2.TabIndex = 3006
        Me.lDiffI2.Text = "Difference (Integrated)"
        '
        'gb2
        '
        Me.gb2.AccessibleDescription = "diff_el"
        Me.gb2.Controls.Add(Me.b2CopyS)
        Me.gb2.Controls.Add(Me.b2CopyMi)
        Me.gb2.Controls.Add(Me.b2CopyH)
        Me.gb2.Controls.Add(Me.b2CopyD)
        Me.gb2.Controls.Add(Me.b2CopyW)
        Me.gb2.Controls.Add(Me.b2CopyM)
        Me.gb2.Controls.Add(Me.b2CopyY)
        Me.gb2.Controls.Add(Me.tb2S)
        Me.gb2.Controls.Add(Me.tb2Mi)
        Me.gb2.Controls.Add(Me.tb2H)
        Me.gb2.Controls.Add(Me.tb2D)
        Me.gb2.Controls.Add(Me.tb2W)
        Me.gb2.Controls.Add(Me.tb2Mo)
        Me.gb2.Controls.Add(Me.tb2Y)
        Me.gb2.Controls.Add(Me.lS2)
        Me.gb2.Controls.Add(Me.lMi2)
        Me.gb2.Controls.Add(Me.lH2)
        Me.gb2.Controls.Add(Me.lD2)
        Me.gb2.Controls.Add(Me.lW2)
        Me.gb2.Controls.Add(Me.lM2)
        Me.gb2.Controls.Add(Me.lY2)
        Me.gb2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.gb2.Location = New System.Drawing.Point(9, 115)
        Me.gb2.Name = "gb2"
        Me.gb2.Size = New System.Drawing.Size(746, 117)
        Me.gb2.TabIndex = 3009
        Me.gb2.TabStop = False
        Me.gb2.Text = "Difference (Elements)"
        '
        'b2CopyS
        '
        Me.b2CopyS.AccessibleName = "copy_it"
        Me.b2CopyS.FlatAppearance.BorderSize = 0
        Me.b2CopyS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2CopyS.Image = Global.My.Resources.Resources.copy16
        Me.b2CopyS.Location = New System.Drawing.Point(493, 84)
        Me.b2CopyS.Name = "b2CopyS"
        Me.b2CopyS.Size = New System.Drawing.Size(22, 22)
        Me.b2CopyS.TabIndex = 3027
        Me.b2CopyS.UseVisualStyleBackColor = True
        '
        'b2CopyMi
        '
        Me.b2CopyMi.AccessibleName = "copy_it"
        Me.b2CopyMi.FlatAppearance.BorderSize = 0
        Me.b2CopyMi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyMi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyMi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2CopyMi.Image = Global.My.Resources.Resources.copy16
        Me.b2CopyMi.Location = New System.Drawing.Point(493, 52)
        Me.b2CopyMi.Name = "b2CopyMi"
        Me.b2CopyMi.Size = New System.Drawing.Size(22, 22)
        Me.b2CopyMi.TabIndex = 3027
        Me.b2CopyMi.UseVisualStyleBackColor = True
        '
        'b2CopyH
        '
        Me.b2CopyH.AccessibleName = "copy_it"
        Me.b2CopyH.FlatAppearance.BorderSize = 0
        Me.b2CopyH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2CopyH.Image = Global.My.Resources.Resources.copy16
        Me.b2CopyH.Location = New System.Drawing.Point(312, 52)
        Me.b2CopyH.Name = "b2CopyH"
        Me.b2CopyH.Size = New System.Drawing.Size(22, 22)
        Me.b2CopyH.TabIndex = 3027
        Me.b2CopyH.UseVisualStyleBackColor = True
        '
        'b2CopyD
        '
        Me.b2CopyD.AccessibleName = "copy_it"
        Me.b2CopyD.FlatAppearance.BorderSize = 0
        Me.b2CopyD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2CopyD.Image = Global.My.Resources.Resources.copy16
        Me.b2CopyD.Location = New System.Drawing.Point(168, 52)
        Me.b2CopyD.Name = "b2CopyD"
        Me.b2CopyD.Size = New System.Drawing.Size(22, 22)
        Me.b2CopyD.TabIndex = 3027
        Me.tt.SetToolTip(Me.b2CopyD, "Copies [Difference (Integrated)].")
        Me.b2CopyD.UseVisualStyleBackColor = True
        '
        'b2CopyW
        '
        Me.b2CopyW.AccessibleName = "copy_it"
        Me.b2CopyW.FlatAppearance.BorderSize = 0
        Me.b2CopyW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2CopyW.Image = Global.My.Resources.Resources.copy16
        Me.b2CopyW.Location = New System.Drawing.Point(493, 20)
        Me.b2CopyW.Name = "b2CopyW"
        Me.b2CopyW.Size = New System.Drawing.Size(22, 22)
        Me.b2CopyW.TabIndex = 3026
        Me.tt.SetToolTip(Me.b2CopyW, "Copies [Difference (Integrated)].")
        Me.b2CopyW.UseVisualStyleBackColor = True
        '
        'b2CopyM
        '
        Me.b2CopyM.AccessibleName = "copy_it"
        Me.b2CopyM.FlatAppearance.BorderSize = 0
        Me.b2CopyM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2CopyM.Image = Global.My.Resources.Resources.copy16
        Me.b2CopyM.Location = New System.Drawing.Point(318, 20)
        Me.b2CopyM.Name = "b2CopyM"
        Me.b2CopyM.Size = New System.Drawing.Size(22, 22)
        Me.b2CopyM.TabIndex = 3025
        Me.tt.SetToolTip(Me.b2CopyM, "Copies [Difference (Integrated)].")
        Me.b2CopyM.UseVisualStyleBackColor = True
        '
        'b2CopyY
        '
        Me.b2CopyY.AccessibleName = "copy_it"
        Me.b2CopyY.FlatAppearance.BorderSize = 0
        Me.b2CopyY.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2CopyY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2CopyY.Image = Global.My.Resources.Resources.copy16
        Me.b2CopyY.Location = New System.Drawing.Point(168, 20)
        Me.b2CopyY.Name = "b2CopyY"
        Me.b2CopyY.Size = New System.Drawing.Size(22, 22)
        Me.b2CopyY.TabIndex = 3024
        Me.tt.SetToolTip(Me.b2CopyY, "Copies [Difference (Integrated)].")
        Me.b2CopyY.UseVisualStyleBackColor = True
        '
        'tb2S
        '
        Me.tb2S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2S.Location = New System.Drawing.Point(84, 84)
        Me.tb2S.Name = "tb2S"
        Me.tb2S.ReadOnly = True
        Me.tb2S.Size = New System.Drawing.Size(407, 23)
        Me.tb2S.TabIndex = 3023
        '
        'tb2Mi
        '
        Me.tb2Mi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2Mi.Location = New System.Drawing.Point(399, 52)
        Me.tb2Mi.Name = "tb2Mi"
        Me.tb2Mi.ReadOnly = True
        Me.tb2Mi.Size = New System.Drawing.Size(92, 23)
        Me.tb2Mi.TabIndex = 3021
        '
        'tb2H
        '
        Me.tb2H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2H.Location = New System.Drawing.Point(242, 52)
        Me.tb2H.Name = "tb2H"
        Me.tb2H.ReadOnly = True
        Me.tb2H.Size = New System.Drawing.Size(77, 23)
        Me.tb2H.TabIndex = 3019
        '
        'tb2D
        '
        Me.tb2D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2D.Location = New System.Drawing.Point(84, 52)
        Me.tb2D.Name = "tb2D"
        Me.tb2D.ReadOnly = True
        Me.tb2D.Size = New System.Drawing.Size(81, 23)
        Me.tb2D.TabIndex = 3017
        '
        'tb2W
        '
        Me.tb2W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2W.Location = New System.Drawing.Point(399, 20)
        Me.tb2W.Name = "tb2W"
        Me.tb2W.ReadOnly = True
        Me.tb2W.Size = New System.Drawing.Size(92, 23)
        Me.tb2W.TabIndex = 3015
        '
        'tb2Mo
        '
        Me.tb2Mo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2Mo.Location = New System.Drawing.Point(242, 20)
        Me.tb2Mo.Name = "tb2Mo"
        Me.tb2Mo.ReadOnly = True
        Me.tb2Mo.Size = New System.Drawing.Size(77, 23)
        Me.tb2Mo.TabIndex = 3013
        '
        'tb2Y
        '
        Me.tb2Y.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb2Y.Location = New System.Drawing.Point(84, 20)
        Me.tb2Y.Name = "tb2Y"
        Me.tb2Y.ReadOnly = True
        Me.tb2Y.Size = New System.Drawing.Size(81, 23)
        Me.tb2Y.TabIndex = 3011
        '
        'lS2
        '
        Me.lS2.AccessibleDescription = "sec1"
        Me.lS2.AutoSize = True
        Me.lS2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lS2.Location = New System.Drawing.Point(9, 87)
        Me.lS2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lS2.Name = "lS2"
        Me.lS2.Size = New System.Drawing.Size(59, 15)
        Me.lS2.TabIndex = 3022
        Me.lS2.Text = "Second(s)"
        '
        'lMi2
        '
        Me.lMi2.AccessibleDescription = "mins1"
        Me.lMi2.AutoSize = True
        Me.lMi2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lMi2.Location = New System.Drawing.Point(328, 56)
        Me.lMi2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lMi2.Name = "lMi2"
        Me.lMi2.Size = New System.Drawing.Size(58, 15)
        Me.lMi2.TabIndex = 3020
        Me.lMi2.Text = "Minute(s)"
        '
        'lH2
        '
        Me.lH2.AccessibleDescription = "hours1"
        Me.lH2.AutoSize = True
        Me.lH2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lH2.Location = New System.Drawing.Point(182, 56)
        Me.lH2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lH2.Name = "lH2"
        Me.lH2.Size = New System.Drawing.Size(47, 15)
        Me.lH2.TabIndex = 3018
        Me.lH2.Text = "Hour(s)"
        '
        'lD2
        '
        Me.lD2.AccessibleDescription = "days1"
        Me.lD2.AutoSize = True
        Me.lD2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lD2.Location = New System.Drawing.Point(30, 56)
        Me.lD2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lD2.Name = "lD2"
        Me.lD2.Size = New System.Drawing.Size(40, 15)
        Me.lD2.TabIndex = 3016
        Me.lD2.Text = "Day(s)"
        '
        'lW2
        '
        Me.lW2.AccessibleDescription = "weeks1"
        Me.lW2.AutoSize = True
        Me.lW2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lW2.Location = New System.Drawing.Point(334, 24)
        Me.lW2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lW2.Name = "lW2"
        Me.lW2.Size = New System.Drawing.Size(49, 15)
        Me.lW2.TabIndex = 3014
        Me.lW2.Text = "Week(s)"
        '
        'lM2
        '
        Me.lM2.AccessibleDescription = "months3"
        Me.lM2.AutoSize = True
        Me.lM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lM2.Location = New System.Drawing.Point(174, 24)
        Me.lM2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lM2.Name = "lM2"
        Me.lM2.Size = New System.Drawing.Size(56, 15)
        Me.lM2.TabIndex = 3012
        Me.lM2.Text = "Month(s)"
        '
        'lY2
        '
        Me.lY2.AccessibleDescription = "years2"
        Me.lY2.AutoSize = True
        Me.lY2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lY2.Location = New System.Drawing.Point(25, 24)
        Me.lY2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lY2.Name = "lY2"
        Me.lY2.Size = New System.Drawing.Size(42, 15)
        Me.lY2.TabIndex = 3010
        Me.lY2.Text = "Year(s)"
        '
        'lTo2
        '
        Me.lTo2.AccessibleDescription = "to3"
        Me.lTo2.AutoSize = True
        Me.lTo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lTo2.Location = New System.Drawing.Point(28, 45)
        Me.lTo2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lTo2.Name = "lTo2"
        Me.lTo2.Size = New System.Drawing.Size(19, 15)
        Me.lTo2.TabIndex = 3003
        Me.lTo2.Text = "To"
        '
        'lFrom2
        '
        Me.lFrom2.AccessibleDescription = "from"
        Me.lFrom2.AutoSize = True
        Me.lFrom2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lFrom2.Location = New System.Drawing.Point(9, 13)
        Me.lFrom2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lFrom2.Name = "lFrom2"
        Me.lFrom2.Size = New System.Drawing.Size(35, 15)
        Me.lFrom2.TabIndex = 3000
        Me.lFrom2.Text = "From"
        '
        'dtp2TimeTo
        '
        Me.dtp2TimeTo.CustomFormat = "HH:mm:ss"
        Me.dtp2TimeTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp2TimeTo.Location = New System.Drawing.Point(663, 41)
        Me.dtp2TimeTo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp2TimeTo.Name = "dtp2TimeTo"
        Me.dtp2TimeTo.ShowUpDown = True
        Me.dtp2TimeTo.Size = New System.Drawing.Size(74, 23)
        Me.dtp2TimeTo.TabIndex = 3005
        '
        'dtp2DateTo
        '
        Me.dtp2DateTo.CustomFormat = ""
        Me.dtp2DateTo.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.dtp2DateTo.Location = New System.Drawing.Point(56, 41)
        Me.dtp2DateTo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp2DateTo.Name = "dtp2DateTo"
        Me.dtp2DateTo.Size = New System.Drawing.Size(313, 23)
        Me.dtp2DateTo.TabIndex = 3004
        '
        'dtp2TimeFrom
        '
        Me.dtp2TimeFrom.CustomFormat = "HH:mm:ss"
        Me.dtp2TimeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp2TimeFrom.Location = New System.Drawing.Point(663, 9)
        Me.dtp2TimeFrom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp2TimeFrom.Name = "dtp2TimeFrom"
        Me.dtp2TimeFrom.ShowUpDown = True
        Me.dtp2TimeFrom.Size = New System.Drawing.Size(74, 23)
        Me.dtp2TimeFrom.TabIndex = 3002
        '
        'dtp2DateFrom
        '
        Me.dtp2DateFrom.CustomFormat = ""
        Me.dtp2DateFrom.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.dtp2DateFrom.Location = New System.Drawing.Point(56, 9)
        Me.dtp2DateFrom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp2DateFrom.Name = "dtp2DateFrom"
        Me.dtp2DateFrom.Size = New System.Drawing.Size(313, 23)
        Me.dtp2DateFrom.TabIndex = 3001
        '
        'p3
        '
        Me.p3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p3.Controls.Add(Me.b3CopyC)
        Me.p3.Controls.Add(Me.tb3Calendar)
        Me.p3.Controls.Add(Me.lCalendar3)
        Me.p3.Controls.Add(Me.b3CopyWe)
        Me.p3.Controls.Add(Me.b3CopyWd)
        Me.p3.Controls.Add(Me.b3From)
        Me.p3.Controls.Add(Me.b3To)
        Me.p3.Controls.Add(Me.Label46)
        Me.p3.Controls.Add(Me.tb3Weekends)
        Me.p3.Controls.Add(Me.lWeekends3)
        Me.p3.Controls.Add(Me.tb3Weekdays)
        Me.p3.Controls.Add(Me.lWeekdays3)
        Me.p3.Controls.Add(Me.gb3)
        Me.p3.Controls.Add(Me.lTo3)
        Me.p3.Controls.Add(Me.lFrom3)
        Me.p3.Controls.Add(Me.dtp3To)
        Me.p3.Controls.Add(Me.dtp3From)
        Me.p3.Location = New System.Drawing.Point(5, 120)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(764, 176)
        Me.p3.TabIndex = 3999
        '
        'b3CopyC
        '
        Me.b3CopyC.AccessibleName = "copy_it"
        Me.b3CopyC.FlatAppearance.BorderSize = 0
        Me.b3CopyC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyC.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyC.Location = New System.Drawing.Point(680, 51)
        Me.b3CopyC.Name = "b3CopyC"
        Me.b3CopyC.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyC.TabIndex = 5032
        Me.tt.SetToolTip(Me.b3CopyC, "Copies [Difference (Integrated)].")
        Me.b3CopyC.UseVisualStyleBackColor = True
        '
        'tb3Calendar
        '
        Me.tb3Calendar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Calendar.Location = New System.Drawing.Point(583, 51)
        Me.tb3Calendar.Name = "tb3Calendar"
        Me.tb3Calendar.ReadOnly = True
        Me.tb3Calendar.Size = New System.Drawing.Size(110, 23)
        Me.tb3Calendar.TabIndex = 5031
        '
        'lCalendar3
        '
        Me.lCalendar3.AccessibleDescription = "calendar"
        Me.lCalendar3.AutoSize = True
        Me.lCalendar3.Location = New System.Drawing.Point(507, 55)
        Me.lCalendar3.Name = "lCalendar3"
        Me.lCalendar3.Size = New System.Drawing.Size(54, 15)
        Me.lCalendar3.TabIndex = 5030
        Me.lCalendar3.Text = "Calendar"
        '
        'b3CopyWe
        '
        Me.b3CopyWe.AccessibleName = "copy_it"
        Me.b3CopyWe.FlatAppearance.BorderSize = 0
        Me.b3CopyWe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyWe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyWe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyWe.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyWe.Location = New System.Drawing.Point(450, 51)
        Me.b3CopyWe.Name = "b3CopyWe"
        Me.b3CopyWe.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyWe.TabIndex = 5029
        Me.tt.SetToolTip(Me.b3CopyWe, "Copies [Difference (Integrated)].")
        Me.b3CopyWe.UseVisualStyleBackColor = True
        '
        'b3CopyWd
        '
        Me.b3CopyWd.AccessibleName = "copy_it"
        Me.b3CopyWd.FlatAppearance.BorderSize = 0
        Me.b3CopyWd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyWd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyWd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyWd.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyWd.Location = New System.Drawing.Point(274, 51)
        Me.b3CopyWd.Name = "b3CopyWd"
        Me.b3CopyWd.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyWd.TabIndex = 5028
        Me.tt.SetToolTip(Me.b3CopyWd, "Copies [Difference (Integrated)].")
        Me.b3CopyWd.UseVisualStyleBackColor = True
        '
        'b3From
        '
        Me.b3From.AccessibleName = "reset_time"
        Me.b3From.FlatAppearance.BorderSize = 0
        Me.b3From.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3From.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3From.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3From.Image = Global.My.Resources.Resources.reset16
        Me.b3From.Location = New System.Drawing.Point(301, 9)
        Me.b3From.Name = "b3From"
        Me.b3From.Size = New System.Drawing.Size(22, 22)
        Me.b3From.TabIndex = 5027
        Me.b3From.UseVisualStyleBackColor = True
        '
        'b3To
        '
        Me.b3To.AccessibleName = "reset_time"
        Me.b3To.FlatAppearance.BorderSize = 0
        Me.b3To.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3To.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3To.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3To.Image = Global.My.Resources.Resources.reset16
        Me.b3To.Location = New System.Drawing.Point(632, 9)
        Me.b3To.Name = "b3To"
        Me.b3To.Size = New System.Drawing.Size(22, 22)
        Me.b3To.TabIndex = 5026
        Me.b3To.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Gray
        Me.Label46.Location = New System.Drawing.Point(-228, 41)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(1000, 1)
        Me.Label46.TabIndex = 5024
        '
        'tb3Weekends
        '
        Me.tb3Weekends.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Weekends.Location = New System.Drawing.Point(353, 51)
        Me.tb3Weekends.Name = "tb3Weekends"
        Me.tb3Weekends.ReadOnly = True
        Me.tb3Weekends.Size = New System.Drawing.Size(110, 23)
        Me.tb3Weekends.TabIndex = 4007
        '
        'lWeekends3
        '
        Me.lWeekends3.AccessibleDescription = "weekends"
        Me.lWeekends3.AutoSize = True
        Me.lWeekends3.Location = New System.Drawing.Point(277, 54)
        Me.lWeekends3.Name = "lWeekends3"
        Me.lWeekends3.Size = New System.Drawing.Size(61, 15)
        Me.lWeekends3.TabIndex = 4006
        Me.lWeekends3.Text = "Weekends"
        '
        'tb3Weekdays
        '
        Me.tb3Weekdays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Weekdays.Location = New System.Drawing.Point(84, 51)
        Me.tb3Weekdays.Name = "tb3Weekdays"
        Me.tb3Weekdays.ReadOnly = True
        Me.tb3Weekdays.Size = New System.Drawing.Size(134, 23)
        Me.tb3Weekdays.TabIndex = 4005
        '
        'lWeekdays3
        '
        Me.lWeekdays3.AccessibleDescription = "weekdays"
        Me.lWeekdays3.AutoSize = True
        Me.lWeekdays3.Location = New System.Drawing.Point(9, 54)
        Me.lWeekdays3.Name = "lWeekdays3"
        Me.lWeekdays3.Size = New System.Drawing.Size(60, 15)
        Me.lWeekdays3.TabIndex = 4004
        Me.lWeekdays3.Text = "Weekdays"
        '
        'gb3
        '
        Me.gb3.AccessibleDescription = "days_week"
        Me.gb3.Controls.Add(Me.b3CopySa)
        Me.gb3.Controls.Add(Me.b3CopyF)
        Me.gb3.Controls.Add(Me.b3CopyTh)
        Me.gb3.Controls.Add(Me.b3CopyW)
        Me.gb3.Controls.Add(Me.b3CopyT)
        Me.gb3.Controls.Add(Me.b3CopyM)
        Me.gb3.Controls.Add(Me.b3CopyS)
        Me.gb3.Controls.Add(Me.tb3Sat)
        Me.gb3.Controls.Add(Me.tb3Fri)
        Me.gb3.Controls.Add(Me.tb3Thur)
        Me.gb3.Controls.Add(Me.tb3Wed)
        Me.gb3.Controls.Add(Me.tb3Tues)
        Me.gb3.Controls.Add(Me.tb3Mon)
        Me.gb3.Controls.Add(Me.tb3Sun)
        Me.gb3.Controls.Add(Me.lSat3)
        Me.gb3.Controls.Add(Me.lFri3)
        Me.gb3.Controls.Add(Me.lThur3)
        Me.gb3.Controls.Add(Me.lWed3)
        Me.gb3.Controls.Add(Me.lTues3)
        Me.gb3.Controls.Add(Me.lMon3)
        Me.gb3.Controls.Add(Me.lSun3)
        Me.gb3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.gb3.Location = New System.Drawing.Point(9, 83)
        Me.gb3.Name = "gb3"
        Me.gb3.Size = New System.Drawing.Size(746, 84)
        Me.gb3.TabIndex = 4008
        Me.gb3.TabStop = False
        Me.gb3.Text = "Days of Week"
        '
        'b3CopySa
        '
        Me.b3CopySa.AccessibleName = "copy_it"
        Me.b3CopySa.FlatAppearance.BorderSize = 0
        Me.b3CopySa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopySa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopySa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopySa.Image = Global.My.Resources.Resources.copy16
        Me.b3CopySa.Location = New System.Drawing.Point(530, 52)
        Me.b3CopySa.Name = "b3CopySa"
        Me.b3CopySa.Size = New System.Drawing.Size(22, 22)
        Me.b3CopySa.TabIndex = 4029
        Me.tt.SetToolTip(Me.b3CopySa, "Copies [Difference (Integrated)].")
        Me.b3CopySa.UseVisualStyleBackColor = True
        '
        'b3CopyF
        '
        Me.b3CopyF.AccessibleName = "copy_it"
        Me.b3CopyF.FlatAppearance.BorderSize = 0
        Me.b3CopyF.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyF.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyF.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyF.Location = New System.Drawing.Point(264, 52)
        Me.b3CopyF.Name = "b3CopyF"
        Me.b3CopyF.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyF.TabIndex = 4028
        Me.tt.SetToolTip(Me.b3CopyF, "Copies [Difference (Integrated)].")
        Me.b3CopyF.UseVisualStyleBackColor = True
        '
        'b3CopyTh
        '
        Me.b3CopyTh.AccessibleName = "copy_it"
        Me.b3CopyTh.FlatAppearance.BorderSize = 0
        Me.b3CopyTh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyTh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyTh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyTh.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyTh.Location = New System.Drawing.Point(137, 52)
        Me.b3CopyTh.Name = "b3CopyTh"
        Me.b3CopyTh.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyTh.TabIndex = 4027
        Me.tt.SetToolTip(Me.b3CopyTh, "Copies [Difference (Integrated)].")
        Me.b3CopyTh.UseVisualStyleBackColor = True
        '
        'b3CopyW
        '
        Me.b3CopyW.AccessibleName = "copy_it"
        Me.b3CopyW.FlatAppearance.BorderSize = 0
        Me.b3CopyW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyW.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyW.Location = New System.Drawing.Point(525, 20)
        Me.b3CopyW.Name = "b3CopyW"
        Me.b3CopyW.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyW.TabIndex = 4026
        Me.tt.SetToolTip(Me.b3CopyW, "Copies [Difference (Integrated)].")
        Me.b3CopyW.UseVisualStyleBackColor = True
        '
        'b3CopyT
        '
        Me.b3CopyT.AccessibleName = "copy_it"
        Me.b3CopyT.FlatAppearance.BorderSize = 0
        Me.b3CopyT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyT.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyT.Location = New System.Drawing.Point(396, 20)
        Me.b3CopyT.Name = "b3CopyT"
        Me.b3CopyT.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyT.TabIndex = 4025
        Me.tt.SetToolTip(Me.b3CopyT, "Copies [Difference (Integrated)].")
        Me.b3CopyT.UseVisualStyleBackColor = True
        '
        'b3CopyM
        '
        Me.b3CopyM.AccessibleName = "copy_it"
        Me.b3CopyM.FlatAppearance.BorderSize = 0
        Me.b3CopyM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyM.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyM.Location = New System.Drawing.Point(268, 20)
        Me.b3CopyM.Name = "b3CopyM"
        Me.b3CopyM.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyM.TabIndex = 4024
        Me.tt.SetToolTip(Me.b3CopyM, "Copies [Difference (Integrated)].")
        Me.b3CopyM.UseVisualStyleBackColor = True
        '
        'b3CopyS
        '
        Me.b3CopyS.AccessibleName = "copy_it"
        Me.b3CopyS.FlatAppearance.BorderSize = 0
        Me.b3CopyS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3CopyS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3CopyS.Image = Global.My.Resources.Resources.copy16
        Me.b3CopyS.Location = New System.Drawing.Point(137, 20)
        Me.b3CopyS.Name = "b3CopyS"
        Me.b3CopyS.Size = New System.Drawing.Size(22, 22)
        Me.b3CopyS.TabIndex = 4023
        Me.tt.SetToolTip(Me.b3CopyS, "Copies [Difference (Integrated)].")
        Me.b3CopyS.UseVisualStyleBackColor = True
        '
        'tb3Sat
        '
        Me.tb3Sat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Sat.Location = New System.Drawing.Point(316, 52)
        Me.tb3Sat.Name = "tb3Sat"
        Me.tb3Sat.ReadOnly = True
        Me.tb3Sat.Size = New System.Drawing.Size(203, 23)
        Me.tb3Sat.TabIndex = 4022
        '
        'tb3Fri
        '
        Me.tb3Fri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Fri.Location = New System.Drawing.Point(185, 52)
        Me.tb3Fri.Name = "tb3Fri"
        Me.tb3Fri.ReadOnly = True
        Me.tb3Fri.Size = New System.Drawing.Size(73, 23)
        Me.tb3Fri.TabIndex = 4020
        '
        'tb3Thur
        '
        Me.tb3Thur.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Thur.Location = New System.Drawing.Point(57, 52)
        Me.tb3Thur.Name = "tb3Thur"
        Me.tb3Thur.ReadOnly = True
        Me.tb3Thur.Size = New System.Drawing.Size(74, 23)
        Me.tb3Thur.TabIndex = 4018
        '
        'tb3Wed
        '
        Me.tb3Wed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Wed.Location = New System.Drawing.Point(446, 20)
        Me.tb3Wed.Name = "tb3Wed"
        Me.tb3Wed.ReadOnly = True
        Me.tb3Wed.Size = New System.Drawing.Size(73, 23)
        Me.tb3Wed.TabIndex = 4016
        '
        'tb3Tues
        '
        Me.tb3Tues.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Tues.Location = New System.Drawing.Point(316, 20)
        Me.tb3Tues.Name = "tb3Tues"
        Me.tb3Tues.ReadOnly = True
        Me.tb3Tues.Size = New System.Drawing.Size(74, 23)
        Me.tb3Tues.TabIndex = 4014
        '
        'tb3Mon
        '
        Me.tb3Mon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Mon.Location = New System.Drawing.Point(185, 20)
        Me.tb3Mon.Name = "tb3Mon"
        Me.tb3Mon.ReadOnly = True
        Me.tb3Mon.Size = New System.Drawing.Size(73, 23)
        Me.tb3Mon.TabIndex = 4012
        '
        'tb3Sun
        '
        Me.tb3Sun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb3Sun.Location = New System.Drawing.Point(57, 20)
        Me.tb3Sun.Name = "tb3Sun"
        Me.tb3Sun.ReadOnly = True
        Me.tb3Sun.Size = New System.Drawing.Size(74, 23)
        Me.tb3Sun.TabIndex = 4010
        '
        'lSat3
        '
        Me.lSat3.AccessibleDescription = "sat"
        Me.lSat3.AutoSize = True
        Me.lSat3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lSat3.Location = New System.Drawing.Point(276, 55)
        Me.lSat3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lSat3.Name = "lSat3"
        Me.lSat3.Size = New System.Drawing.Size(26, 15)
        Me.lSat3.TabIndex = 4021
        Me.lSat3.Text = "Sat."
        '
        'lFri3
        '
        Me.lFri3.AccessibleDescription = "fri"
        Me.lFri3.AutoSize = True
        Me.lFri3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lFri3.Location = New System.Drawing.Point(149, 55)
        Me.lFri3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lFri3.Name = "lFri3"
        Me.lFri3.Size = New System.Drawing.Size(23, 15)
        Me.lFri3.TabIndex = 4019
        Me.lFri3.Text = "Fri."
        '
        'lThur3
        '
        Me.lThur3.AccessibleDescription = "thur"
        Me.lThur3.AutoSize = True
        Me.lThur3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lThur3.Location = New System.Drawing.Point(9, 55)
        Me.lThur3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lThur3.Name = "lThur3"
        Me.lThur3.Size = New System.Drawing.Size(34, 15)
        Me.lThur3.TabIndex = 4017
        Me.lThur3.Text = "Thur."
        '
        'lWed3
        '
        Me.lWed3.AccessibleDescription = "wed"
        Me.lWed3.AutoSize = True
        Me.lWed3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lWed3.Location = New System.Drawing.Point(399, 23)
        Me.lWed3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lWed3.Name = "lWed3"
        Me.lWed3.Size = New System.Drawing.Size(34, 15)
        Me.lWed3.TabIndex = 4015
        Me.lWed3.Text = "Wed."
        '
        'lTues3
        '
        Me.lTues3.AccessibleDescription = "tues"
        Me.lTues3.AutoSize = True
        Me.lTues3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lTues3.Location = New System.Drawing.Point(267, 23)
        Me.lTues3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lTues3.Name = "lTues3"
        Me.lTues3.Size = New System.Drawing.Size(34, 15)
        Me.lTues3.TabIndex = 4013
        Me.lTues3.Text = "Tues."
        '
        'lMon3
        '
        Me.lMon3.AccessibleDescription = "mon"
        Me.lMon3.AutoSize = True
        Me.lMon3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lMon3.Location = New System.Drawing.Point(140, 23)
        Me.lMon3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lMon3.Name = "lMon3"
        Me.lMon3.Size = New System.Drawing.Size(35, 15)
        Me.lMon3.TabIndex = 4011
        Me.lMon3.Text = "Mon."
        '
        'lSun3
        '
        Me.lSun3.AccessibleDescription = "sun"
        Me.lSun3.AutoSize = True
        Me.lSun3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lSun3.Location = New System.Drawing.Point(14, 23)
        Me.lSun3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lSun3.Name = "lSun3"
        Me.lSun3.Size = New System.Drawing.Size(30, 15)
        Me.lSun3.TabIndex = 4009
        Me.lSun3.Text = "Sun."
        '
        'lTo3
        '
        Me.lTo3.AccessibleDescription = "to3"
        Me.lTo3.AutoSize = True
        Me.lTo3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lTo3.Location = New System.Drawing.Point(330, 13)
        Me.lTo3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lTo3.Name = "lTo3"
        Me.lTo3.Size = New System.Drawing.Size(19, 15)
        Me.lTo3.TabIndex = 4002
        Me.lTo3.Text = "To"
        '
        'lFrom3
        '
        Me.lFrom3.AccessibleDescription = "from"
        Me.lFrom3.AutoSize = True
        Me.lFrom3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lFrom3.Location = New System.Drawing.Point(9, 13)
        Me.lFrom3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lFrom3.Name = "lFrom3"
        Me.lFrom3.Size = New System.Drawing.Size(35, 15)
        Me.lFrom3.TabIndex = 4000
        Me.lFrom3.Text = "From"
        '
        'dtp3To
        '
        Me.dtp3To.CustomFormat = ""
        Me.dtp3To.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.dtp3To.Location = New System.Drawing.Point(362, 9)
        Me.dtp3To.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp3To.Name = "dtp3To"
        Me.dtp3To.Size = New System.Drawing.Size(220, 23)
        Me.dtp3To.TabIndex = 4003
        '
        'dtp3From
        '
        Me.dtp3From.CustomFormat = ""
        Me.dtp3From.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.dtp3From.Location = New System.Drawing.Point(56, 9)
        Me.dtp3From.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp3From.Name = "dtp3From"
        Me.dtp3From.Size = New System.Drawing.Size(220, 23)
        Me.dtp3From.TabIndex = 4001
        '
        'p5
        '
        Me.p5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p5.Controls.Add(Me.b5CopyDate)
        Me.p5.Controls.Add(Me.b5CopyS)
        Me.p5.Controls.Add(Me.b5CopyD)
        Me.p5.Controls.Add(Me.b5)
        Me.p5.Controls.Add(Me.lDate5)
        Me.p5.Controls.Add(Me.dtp5)
        Me.p5.Controls.Add(Me.lS5)
        Me.p5.Controls.Add(Me.lD5)
        Me.p5.Controls.Add(Me.nud5S)
        Me.p5.Controls.Add(Me.nud5D)
        Me.p5.Controls.Add(Me.lUnix)
        Me.p5.Location = New System.Drawing.Point(7, 383)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(764, 173)
        Me.p5.TabIndex = 5999
        '
        'b5CopyDate
        '
        Me.b5CopyDate.AccessibleName = "copy_it"
        Me.b5CopyDate.FlatAppearance.BorderSize = 0
        Me.b5CopyDate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5CopyDate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5CopyDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5CopyDate.Image = Global.My.Resources.Resources.copy16
        Me.b5CopyDate.Location = New System.Drawing.Point(711, 140)
        Me.b5CopyDate.Name = "b5CopyDate"
        Me.b5CopyDate.Size = New System.Drawing.Size(22, 22)
        Me.b5CopyDate.TabIndex = 6010
        Me.b5CopyDate.UseVisualStyleBackColor = True
        '
        'b5CopyS
        '
        Me.b5CopyS.AccessibleName = "copy_it"
        Me.b5CopyS.FlatAppearance.BorderSize = 0
        Me.b5CopyS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5CopyS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5CopyS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5CopyS.Image = Global.My.Resources.Resources.copy16
        Me.b5CopyS.Location = New System.Drawing.Point(347, 108)
        Me.b5CopyS.Name = "b5CopyS"
        Me.b5CopyS.Size = New System.Drawing.Size(22, 22)
        Me.b5CopyS.TabIndex = 6009
        Me.b5CopyS.UseVisualStyleBackColor = True
        '
        'b5CopyD
        '
        Me.b5CopyD.AccessibleName = "copy_it"
        Me.b5CopyD.FlatAppearance.BorderSize = 0
        Me.b5CopyD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5CopyD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5CopyD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5CopyD.Image = Global.My.Resources.Resources.copy16
        Me.b5CopyD.Location = New System.Drawing.Point(144, 108)
        Me.b5CopyD.Name = "b5CopyD"
        Me.b5CopyD.Size = New System.Drawing.Size(22, 22)
        Me.b5CopyD.TabIndex = 6008
        Me.b5CopyD.UseVisualStyleBackColor = True
        '
        'b5
        '
        Me.b5.AccessibleName = "reset_time"
        Me.b5.FlatAppearance.BorderSize = 0
        Me.b5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5.Image = Global.My.Resources.Resources.reset16
        Me.b5.Location = New System.Drawing.Point(670, 140)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(22, 22)
        Me.b5.TabIndex = 6007
        Me.b5.UseVisualStyleBackColor = True
        '
        'lDate5
        '
        Me.lDate5.AccessibleDescription = "date"
        Me.lDate5.AutoSize = True
        Me.lDate5.Location = New System.Drawing.Point(20, 144)
        Me.lDate5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lDate5.Name = "lDate5"
        Me.lDate5.Size = New System.Drawing.Size(31, 15)
        Me.lDate5.TabIndex = 6005
        Me.lDate5.Text = "Date"
        '
        'dtp5
        '
        Me.dtp5.CustomFormat = ""
        Me.dtp5.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.dtp5.Location = New System.Drawing.Point(63, 140)
        Me.dtp5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp5.MinDate = New Date(1970, 1, 1, 0, 0, 0, 0)
        Me.dtp5.Name = "dtp5"
        Me.dtp5.Size = New System.Drawing.Size(496, 23)
        Me.dtp5.TabIndex = 6006
        '
        'lS5
        '
        Me.lS5.AccessibleDescription = "sec1"
        Me.lS5.AutoSize = True
        Me.lS5.Location = New System.Drawing.Point(151, 112)
        Me.lS5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lS5.Name = "lS5"
        Me.lS5.Size = New System.Drawing.Size(59, 15)
        Me.lS5.TabIndex = 6003
        Me.lS5.Text = "Second(s)"
        '
        'lD5
        '
        Me.lD5.AccessibleDescription = "days1"
        Me.lD5.AutoSize = True
        Me.lD5.Location = New System.Drawing.Point(9, 112)
        Me.lD5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lD5.Name = "lD5"
        Me.lD5.Size = New System.Drawing.Size(40, 15)
        Me.lD5.TabIndex = 6001
        Me.lD5.Text = "Day(s)"
        '
        'nud5S
        '
        Me.nud5S.Location = New System.Drawing.Point(226, 108)
        Me.nud5S.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud5S.Maximum = New Decimal(New Integer() {-27121664, 58, 0, 0})
        Me.nud5S.Name = "nud5S"
        Me.nud5S.Size = New System.Drawing.Size(116, 23)
        Me.nud5S.TabIndex = 6004
        Me.nud5S.ThousandsSeparator = True
        '
        'nud5D
        '
        Me.nud5D.Location = New System.Drawing.Point(63, 108)
        Me.nud5D.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud5D.Maximum = New Decimal(New Integer() {2932592, 0, 0, 0})
        Me.nud5D.Name = "nud5D"
        Me.nud5D.Size = New System.Drawing.Size(79, 23)
        Me.nud5D.TabIndex = 6002
        Me.nud5D.ThousandsSeparator = True
        '
        'lUnix
        '
        Me.lUnix.AccessibleDescription = "unix_date"
        Me.lUnix.Location = New System.Drawing.Point(9, 9)
        Me.lUnix.Name = "lUnix"
        Me.lUnix.Size = New System.Drawing.Size(550, 90)
        Me.lUnix.TabIndex = 6000
        Me.lUnix.Text = resources.GetString("lUnix.Text")
        '
        'p4
        '
        Me.p4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p4.Controls.Add(Me.b4CopyS)
        Me.p4.Controls.Add(Me.b4CopyMi)
        Me.p4.Controls.Add(Me.b4CopyH)
        Me.p4.Controls.Add(Me.b4CopyD)
        Me.p4.Controls.Add(Me.b4CopyW)
        Me.p4.Controls.Add(Me.b4CopyM)
        Me.p4.Controls.Add(Me.b4CopyY)
        Me.p4.Controls.Add(Me.Label34)
        Me.p4.Controls.Add(Me.b4S)
        Me.p4.Controls.Add(Me.b4Mi)
        Me.p4.Controls.Add(Me.b4H)
        Me.p4.Controls.Add(Me.b4D)
        Me.p4.Controls.Add(Me.b4W)
        Me.p4.Controls.Add(Me.b4Mo)
        Me.p4.Controls.Add(Me.b4Y)
        Me.p4.Controls.Add(Me.tb4S)
        Me.p4.Controls.Add(Me.tb4Mi)
        Me.p4.Controls.Add(Me.tb4H)
        Me.p4.Controls.Add(Me.tb4D)
        Me.p4.Controls.Add(Me.tb4W)
        Me.p4.Controls.Add(Me.tb4Mo)
        Me.p4.Controls.Add(Me.tb4Y)
        Me.p4.Controls.Add(Me.lS42)
        Me.p4.Controls.Add(Me.lMi42)
        Me.p4.Controls.Add(Me.lH42)
        Me.p4.Controls.Add(Me.lD42)
        Me.p4.Controls.Add(Me.lW42)
        Me.p4.Controls.Add(Me.lM42)
        Me.p4.Controls.Add(Me.lY42)
        Me.p4.Controls.Add(Me.lS4)
        Me.p4.Controls.Add(Me.nud4S)
        Me.p4.Controls.Add(Me.lMi4)
        Me.p4.Controls.Add(Me.nud4Mi)
        Me.p4.Controls.Add(Me.lH4)
        Me.p4.Controls.Add(Me.nud4H)
        Me.p4.Controls.Add(Me.lD4)
        Me.p4.Controls.Add(Me.nud4D)
        Me.p4.Controls.Add(Me.lW4)
        Me.p4.Controls.Add(Me.nud4W)
        Me.p4.Controls.Add(Me.lM4)
        Me.p4.Controls.Add(Me.nud4Mo)
        Me.p4.Controls.Add(Me.lY4)
        Me.p4.Controls.Add(Me.nud4Y)
        Me.p4.Location = New System.Drawing.Point(200, 162)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(764, 212)
        Me.p4.TabIndex = 4999
        '
        'b4CopyS
        '
        Me.b4CopyS.AccessibleName = "copy_it"
        Me.b4CopyS.FlatAppearance.BorderSize = 0
        Me.b4CopyS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4CopyS.Image = Global.My.Resources.Resources.copy16
        Me.b4CopyS.Location = New System.Drawing.Point(643, 179)
        Me.b4CopyS.Name = "b4CopyS"
        Me.b4CopyS.Size = New System.Drawing.Size(22, 22)
        Me.b4CopyS.TabIndex = 5042
        Me.b4CopyS.UseVisualStyleBackColor = True
        '
        'b4CopyMi
        '
        Me.b4CopyMi.AccessibleName = "copy_it"
        Me.b4CopyMi.FlatAppearance.BorderSize = 0
        Me.b4CopyMi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyMi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyMi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4CopyMi.Image = Global.My.Resources.Resources.copy16
        Me.b4CopyMi.Location = New System.Drawing.Point(643, 147)
        Me.b4CopyMi.Name = "b4CopyMi"
        Me.b4CopyMi.Size = New System.Drawing.Size(22, 22)
        Me.b4CopyMi.TabIndex = 5041
        Me.b4CopyMi.UseVisualStyleBackColor = True
        '
        'b4CopyH
        '
        Me.b4CopyH.AccessibleName = "copy_it"
        Me.b4CopyH.FlatAppearance.BorderSize = 0
        Me.b4CopyH.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyH.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4CopyH.Image = Global.My.Resources.Resources.copy16
        Me.b4CopyH.Location = New System.Drawing.Point(441, 147)
        Me.b4CopyH.Name = "b4CopyH"
        Me.b4CopyH.Size = New System.Drawing.Size(22, 22)
        Me.b4CopyH.TabIndex = 5040
        Me.b4CopyH.UseVisualStyleBackColor = True
        '
        'b4CopyD
        '
        Me.b4CopyD.AccessibleName = "copy_it"
        Me.b4CopyD.FlatAppearance.BorderSize = 0
        Me.b4CopyD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4CopyD.Image = Global.My.Resources.Resources.copy16
        Me.b4CopyD.Location = New System.Drawing.Point(219, 147)
        Me.b4CopyD.Name = "b4CopyD"
        Me.b4CopyD.Size = New System.Drawing.Size(22, 22)
        Me.b4CopyD.TabIndex = 5039
        Me.b4CopyD.UseVisualStyleBackColor = True
        '
        'b4CopyW
        '
        Me.b4CopyW.AccessibleName = "copy_it"
        Me.b4CopyW.FlatAppearance.BorderSize = 0
        Me.b4CopyW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4CopyW.Image = Global.My.Resources.Resources.copy16
        Me.b4CopyW.Location = New System.Drawing.Point(649, 115)
        Me.b4CopyW.Name = "b4CopyW"
        Me.b4CopyW.Size = New System.Drawing.Size(22, 22)
        Me.b4CopyW.TabIndex = 5038
        Me.b4CopyW.UseVisualStyleBackColor = True
        '
        'b4CopyM
        '
        Me.b4CopyM.AccessibleName = "copy_it"
        Me.b4CopyM.FlatAppearance.BorderSize = 0
        Me.b4CopyM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4CopyM.Image = Global.My.Resources.Resources.copy16
        Me.b4CopyM.Location = New System.Drawing.Point(435, 115)
        Me.b4CopyM.Name = "b4CopyM"
        Me.b4CopyM.Size = New System.Drawing.Size(22, 22)
        Me.b4CopyM.TabIndex = 5037
        Me.b4CopyM.UseVisualStyleBackColor = True
        '
        'b4CopyY
        '
        Me.b4CopyY.AccessibleName = "copy_it"
        Me.b4CopyY.FlatAppearance.BorderSize = 0
        Me.b4CopyY.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4CopyY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4CopyY.Image = Global.My.Resources.Resources.copy16
        Me.b4CopyY.Location = New System.Drawing.Point(225, 115)
        Me.b4CopyY.Name = "b4CopyY"
        Me.b4CopyY.Size = New System.Drawing.Size(22, 22)
        Me.b4CopyY.TabIndex = 5036
        Me.b4CopyY.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Gray
        Me.Label34.Location = New System.Drawing.Point(-1, 105)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(1000, 1)
        Me.Label34.TabIndex = 5021
        '
        'b4S
        '
        Me.b4S.AccessibleName = "reset"
        Me.b4S.FlatAppearance.BorderSize = 0
        Me.b4S.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4S.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4S.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4S.Image = Global.My.Resources.Resources.reset16
        Me.b4S.Location = New System.Drawing.Point(537, 73)
        Me.b4S.Name = "b4S"
        Me.b4S.Size = New System.Drawing.Size(22, 22)
        Me.b4S.TabIndex = 5020
        Me.b4S.UseVisualStyleBackColor = True
        '
        'b4Mi
        '
        Me.b4Mi.AccessibleName = "reset"
        Me.b4Mi.FlatAppearance.BorderSize = 0
        Me.b4Mi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4Mi.Image = Global.My.Resources.Resources.reset16
        Me.b4Mi.Location = New System.Drawing.Point(537, 41)
        Me.b4Mi.Name = "b4Mi"
        Me.b4Mi.Size = New System.Drawing.Size(22, 22)
        Me.b4Mi.TabIndex = 5017
        Me.b4Mi.UseVisualStyleBackColor = True
        '
        'b4H
        '
        Me.b4H.AccessibleName = "reset"
        Me.b4H.FlatAppearance.BorderSize = 0
        Me.b4H.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4H.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4H.Image = Global.My.Resources.Resources.reset16
        Me.b4H.Location = New System.Drawing.Point(401, 41)
        Me.b4H.Name = "b4H"
        Me.b4H.Size = New System.Drawing.Size(22, 22)
        Me.b4H.TabIndex = 5014
        Me.b4H.UseVisualStyleBackColor = True
        '
        'b4D
        '
        Me.b4D.AccessibleName = "reset"
        Me.b4D.FlatAppearance.BorderSize = 0
        Me.b4D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4D.Image = Global.My.Resources.Resources.reset16
        Me.b4D.Location = New System.Drawing.Point(187, 41)
        Me.b4D.Name = "b4D"
        Me.b4D.Size = New System.Drawing.Size(22, 22)
        Me.b4D.TabIndex = 5011
        Me.b4D.UseVisualStyleBackColor = True
        '
        'b4W
        '
        Me.b4W.AccessibleName = "reset"
        Me.b4W.FlatAppearance.BorderSize = 0
        Me.b4W.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4W.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4W.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4W.Image = Global.My.Resources.Resources.reset16
        Me.b4W.Location = New System.Drawing.Point(537, 9)
        Me.b4W.Name = "b4W"
        Me.b4W.Size = New System.Drawing.Size(22, 22)
        Me.b4W.TabIndex = 5008
        Me.b4W.UseVisualStyleBackColor = True
        '
        'b4Mo
        '
        Me.b4Mo.AccessibleName = "reset"
        Me.b4Mo.FlatAppearance.BorderSize = 0
        Me.b4Mo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4Mo.Image = Global.My.Resources.Resources.reset16
        Me.b4Mo.Location = New System.Drawing.Point(401, 9)
        Me.b4Mo.Name = "b4Mo"
        Me.b4Mo.Size = New System.Drawing.Size(22, 22)
        Me.b4Mo.TabIndex = 5005
        Me.b4Mo.UseVisualStyleBackColor = True
        '
        'b4Y
        '
        Me.b4Y.AccessibleName = "reset"
        Me.b4Y.FlatAppearance.BorderSize = 0
        Me.b4Y.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Y.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Y.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4Y.Image = Global.My.Resources.Resources.reset16
        Me.b4Y.Location = New System.Drawing.Point(187, 9)
        Me.b4Y.Name = "b4Y"
        Me.b4Y.Size = New System.Drawing.Size(22, 22)
        Me.b4Y.TabIndex = 5002
        Me.b4Y.UseVisualStyleBackColor = True
        '
        'tb4S
        '
        Me.tb4S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4S.Location = New System.Drawing.Point(84, 179)
        Me.tb4S.Name = "tb4S"
        Me.tb4S.ReadOnly = True
        Me.tb4S.Size = New System.Drawing.Size(559, 23)
        Me.tb4S.TabIndex = 5035
        '
        'tb4Mi
        '
        Me.tb4Mi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4Mi.Location = New System.Drawing.Point(509, 147)
        Me.tb4Mi.Name = "tb4Mi"
        Me.tb4Mi.ReadOnly = True
        Me.tb4Mi.Size = New System.Drawing.Size(134, 23)
        Me.tb4Mi.TabIndex = 5033
        '
        'tb4H
        '
        Me.tb4H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4H.Location = New System.Drawing.Point(295, 147)
        Me.tb4H.Name = "tb4H"
        Me.tb4H.ReadOnly = True
        Me.tb4H.Size = New System.Drawing.Size(134, 23)
        Me.tb4H.TabIndex = 5031
        '
        'tb4D
        '
        Me.tb4D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4D.Location = New System.Drawing.Point(84, 147)
        Me.tb4D.Name = "tb4D"
        Me.tb4D.ReadOnly = True
        Me.tb4D.Size = New System.Drawing.Size(134, 23)
        Me.tb4D.TabIndex = 5029
        '
        'tb4W
        '
        Me.tb4W.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4W.Location = New System.Drawing.Point(509, 115)
        Me.tb4W.Name = "tb4W"
        Me.tb4W.ReadOnly = True
        Me.tb4W.Size = New System.Drawing.Size(134, 23)
        Me.tb4W.TabIndex = 5027
        '
        'tb4Mo
        '
        Me.tb4Mo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4Mo.Location = New System.Drawing.Point(295, 115)
        Me.tb4Mo.Name = "tb4Mo"
        Me.tb4Mo.ReadOnly = True
        Me.tb4Mo.Size = New System.Drawing.Size(134, 23)
        Me.tb4Mo.TabIndex = 5025
        '
        'tb4Y
        '
        Me.tb4Y.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb4Y.Location = New System.Drawing.Point(84, 115)
        Me.tb4Y.Name = "tb4Y"
        Me.tb4Y.ReadOnly = True
        Me.tb4Y.Size = New System.Drawing.Size(134, 23)
        Me.tb4Y.TabIndex = 5023
        '
        'lS42
        '
        Me.lS42.AccessibleDescription = "sec1"
        Me.lS42.AutoSize = True
        Me.lS42.Location = New System.Drawing.Point(9, 183)
        Me.lS42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lS42.Name = "lS42"
        Me.lS42.Size = New System.Drawing.Size(59, 15)
        Me.lS42.TabIndex = 5034
        Me.lS42.Text = "Second(s)"
        '
        'lMi42
        '
        Me.lMi42.AccessibleDescription = "mins1"
        Me.lMi42.AccessibleName = ""
        Me.lMi42.AutoSize = True
        Me.lMi42.Location = New System.Drawing.Point(438, 151)
        Me.lMi42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lMi42.Name = "lMi42"
        Me.lMi42.Size = New System.Drawing.Size(58, 15)
        Me.lMi42.TabIndex = 5032
        Me.lMi42.Text = "Minute(s)"
        '
        'lH42
        '
        Me.lH42.AccessibleDescription = "hours1"
        Me.lH42.AccessibleName = ""
        Me.lH42.AutoSize = True
        Me.lH42.Location = New System.Drawing.Point(235, 151)
        Me.lH42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lH42.Name = "lH42"
        Me.lH42.Size = New System.Drawing.Size(47, 15)
        Me.lH42.TabIndex = 5030
        Me.lH42.Text = "Hour(s)"
        '
        'lD42
        '
        Me.lD42.AccessibleDescription = "days1"
        Me.lD42.AccessibleName = ""
        Me.lD42.AutoSize = True
        Me.lD42.Location = New System.Drawing.Point(30, 151)
        Me.lD42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lD42.Name = "lD42"
        Me.lD42.Size = New System.Drawing.Size(40, 15)
        Me.lD42.TabIndex = 5028
        Me.lD42.Text = "Day(s)"
        '
        'lW42
        '
        Me.lW42.AccessibleDescription = "weeks1"
        Me.lW42.AccessibleName = ""
        Me.lW42.AutoSize = True
        Me.lW42.Location = New System.Drawing.Point(444, 119)
        Me.lW42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lW42.Name = "lW42"
        Me.lW42.Size = New System.Drawing.Size(49, 15)
        Me.lW42.TabIndex = 5026
        Me.lW42.Text = "Week(s)"
        '
        'lM42
        '
        Me.lM42.AccessibleDescription = "months3"
        Me.lM42.AutoSize = True
        Me.lM42.Location = New System.Drawing.Point(227, 119)
        Me.lM42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lM42.Name = "lM42"
        Me.lM42.Size = New System.Drawing.Size(56, 15)
        Me.lM42.TabIndex = 5024
        Me.lM42.Text = "Month(s)"
        '
        'lY42
        '
        Me.lY42.AccessibleDescription = "years2"
        Me.lY42.AutoSize = True
        Me.lY42.Location = New System.Drawing.Point(25, 119)
        Me.lY42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lY42.Name = "lY42"
        Me.lY42.Size = New System.Drawing.Size(42, 15)
        Me.lY42.TabIndex = 5022
        Me.lY42.Text = "Year(s)"
        '
        'lS4
        '
        Me.lS4.AccessibleDescription = "sec1"
        Me.lS4.AutoSize = True
        Me.lS4.Location = New System.Drawing.Point(9, 77)
        Me.lS4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lS4.Name = "lS4"
        Me.lS4.Size = New System.Drawing.Size(59, 15)
        Me.lS4.TabIndex = 5018
        Me.lS4.Text = "Second(s)"
        '
        'nud4S
        '
        Me.nud4S.Location = New System.Drawing.Point(84, 73)
        Me.nud4S.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud4S.Maximum = New Decimal(New Integer() {-1944854528, 7342, 0, 0})
        Me.nud4S.Name = "nud4S"
        Me.nud4S.Size = New System.Drawing.Size(546, 23)
        Me.nud4S.TabIndex = 5019
        Me.nud4S.ThousandsSeparator = True
        '
        'lMi4
        '
        Me.lMi4.AccessibleDescription = "mins1"
        Me.lMi4.AccessibleName = ""
        Me.lMi4.AutoSize = True
        Me.lMi4.Location = New System.Drawing.Point(432, 45)
        Me.lMi4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lMi4.Name = "lMi4"
        Me.lMi4.Size = New System.Drawing.Size(58, 15)
        Me.lMi4.TabIndex = 5015
        Me.lMi4.Text = "Minute(s)"
        '
        'nud4Mi
        '
        Me.nud4Mi.DecimalPlaces = 1
        Me.nud4Mi.Location = New System.Drawing.Point(503, 41)
        Me.nud4Mi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud4Mi.Maximum = New Decimal(New Integer() {1613989888, 122, 0, 0})
        Me.nud4Mi.Name = "nud4Mi"
        Me.nud4Mi.Size = New System.Drawing.Size(127, 23)
        Me.nud4Mi.TabIndex = 5016
        Me.nud4Mi.ThousandsSeparator = True
        '
        'lH4
        '
        Me.lH4.AccessibleDescription = "hours1"
        Me.lH4.AccessibleName = ""
        Me.lH4.AutoSize = True
        Me.lH4.Location = New System.Drawing.Point(226, 45)
        Me.lH4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lH4.Name = "lH4"
        Me.lH4.Size = New System.Drawing.Size(47, 15)
        Me.lH4.TabIndex = 5012
        Me.lH4.Text = "Hour(s)"
        '
        'nud4H
        '
        Me.nud4H.DecimalPlaces = 1
        Me.nud4H.Location = New System.Drawing.Point(286, 41)
        Me.nud4H.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud4H.Maximum = New Decimal(New Integer() {170065408, 2, 0, 0})
        Me.nud4H.Name = "nud4H"
        Me.nud4H.Size = New System.Drawing.Size(115, 23)
        Me.nud4H.TabIndex = 5013
        Me.nud4H.ThousandsSeparator = True
        '
        'lD4
        '
        Me.lD4.AccessibleDescription = "days1"
        Me.lD4.AccessibleName = ""
        Me.lD4.AutoSize = True
        Me.lD4.Location = New System.Drawing.Point(30, 45)
        Me.lD4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lD4.Name = "lD4"
        Me.lD4.Size = New System.Drawing.Size(40, 15)
        Me.lD4.TabIndex = 5009
        Me.lD4.Text = "Day(s)"
        '
        'nud4D
        '
        Me.nud4D.DecimalPlaces = 1
        Me.nud4D.Location = New System.Drawing.Point(84, 41)
        Me.nud4D.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud4D.Maximum = New Decimal(New Integer() {365000000, 0, 0, 0})
        Me.nud4D.Name = "nud4D"
        Me.nud4D.Size = New System.Drawing.Size(103, 23)
        Me.nud4D.TabIndex = 5010
        Me.nud4D.ThousandsSeparator = True
        '
        'lW4
        '
        Me.lW4.AccessibleDescription = "weeks1"
        Me.lW4.AccessibleName = ""
        Me.lW4.AutoSize = True
        Me.lW4.Location = New System.Drawing.Point(438, 13)
        Me.lW4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lW4.Name = "lW4"
        Me.lW4.Size = New System.Drawing.Size(49, 15)
        Me.lW4.TabIndex = 5006
        Me.lW4.Text = "Week(s)"
        '
        'nud4W
        '
        Me.nud4W.DecimalPlaces = 1
        Me.nud4W.Location = New System.Drawing.Point(503, 9)
        Me.nud4W.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud4W.Maximum = New Decimal(New Integer() {52142857, 0, 0, 0})
        Me.nud4W.Name = "nud4W"
        Me.nud4W.Size = New System.Drawing.Size(127, 23)
        Me.nud4W.TabIndex = 5007
        Me.nud4W.ThousandsSeparator = True
        '
        'lM4
        '
        Me.lM4.AccessibleDescription = "months3"
        Me.lM4.AutoSize = True
        Me.lM4.Location = New System.Drawing.Point(218, 13)
        Me.lM4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lM4.Name = "lM4"
        Me.lM4.Size = New System.Drawing.Size(56, 15)
        Me.lM4.TabIndex = 5003
        Me.lM4.Text = "Month(s)"
        '
        'nud4Mo
        '
        Me.nud4Mo.DecimalPlaces = 2
        Me.nud4Mo.Location = New System.Drawing.Point(286, 9)
        Me.nud4Mo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud4Mo.Maximum = New Decimal(New Integer() {12000000, 0, 0, 0})
        Me.nud4Mo.Name = "nud4Mo"
        Me.nud4Mo.Size = New System.Drawing.Size(115, 23)
        Me.nud4Mo.TabIndex = 5004
        Me.nud4Mo.ThousandsSeparator = True
        '
        'lY4
        '
        Me.lY4.AccessibleDescription = "years2"
        Me.lY4.AutoSize = True
        Me.lY4.Location = New System.Drawing.Point(25, 13)
        Me.lY4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lY4.Name = "lY4"
        Me.lY4.Size = New System.Drawing.Size(42, 15)
        Me.lY4.TabIndex = 5000
        Me.lY4.Text = "Year(s)"
        '
        'nud4Y
        '
        Me.nud4Y.DecimalPlaces = 3
        Me.nud4Y.Location = New System.Drawing.Point(84, 9)
        Me.nud4Y.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud4Y.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nud4Y.Name = "nud4Y"
        Me.nud4Y.Size = New System.Drawing.Size(103, 23)
        Me.nud4Y.TabIndex = 5001
        Me.nud4Y.ThousandsSeparator = True
        '
        'tt
        '
        Me.tt.IsBalloon = True
        '
        'cmsLicense
        '
        Me.cmsLicense.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiLBuy, Me.tsmiLInput, Me.tsmiLRetrieve})
        Me.cmsLicense.Name = "cms"
        Me.cmsLicense.Size = New System.Drawing.Size(181, 70)
        '
        'tsmiLBuy
        '
        Me.tsmiLBuy.AccessibleDescription = "purchase"
        Me.tsmiLBuy.Name = "tsmiLBuy"
        Me.tsmiLBuy.Size = New System.Drawing.Size(180, 22)
        Me.tsmiLBuy.Text = "Purchase License"
        '
        'tsmiLInput
        '
        Me.tsmiLInput.AccessibleDescription = "input_key"
        Me.tsmiLInput.Name = "tsmiLInput"
        Me.tsmiLInput.Size = New System.Drawing.Size(180, 22)
        Me.tsmiLInput.Text = "Input License Key"
        '
        'tsmiLRetrieve
        '
        Me.tsmiLRetrieve.AccessibleDescription = "retrieve_key"
        Me.tsmiLRetrieve.Name = "tsmiLRetrieve"
        Me.tsmiLRetrieve.Size = New System.Drawing.Size(180, 22)
        Me.tsmiLRetrieve.Text = "Retrieve License Key"
        '
        'cmsHelp
        '
        Me.cmsHelp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHHelp, Me.tsmiHVT, Me.tsmiNew, Me.tsmiSupport, Me.ToolStripSeparator1, Me.tsmiHHome, Me.tsmiCHome, Me.ToolStripSeparator3, Me.tsmiHTrans, Me.ToolStripSeparator5, Me.tsmiHLatest, Me.tsmiHRecommend, Me.ToolStripSeparator2, Me.tsmiHFB, Me.tsmiHTwitter, Me.ToolStripSeparator4, Me.tsmiHAbout})
        Me.cmsHelp.Name = "cms"
        Me.cmsHelp.Size = New System.Drawing.Size(277, 298)
        '
        'tsmiHHelp
        '
        Me.tsmiHHelp.AccessibleDescription = "online_help"
        Me.tsmiHHelp.Name = "tsmiHHelp"
        Me.tsmiHHelp.ShortcutKeyDisplayString = "F1"
        Me.tsmiHHelp.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHHelp.Text = "Online Help"
        '
        'tsmiHVT
        '
        Me.tsmiHVT.AccessibleDescription = "video_t2"
        Me.tsmiHVT.Name = "tsmiHVT"
        Me.tsmiHVT.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHVT.Text = "Video tutorial"
        '
        'tsmiNew
        '
        Me.tsmiNew.AccessibleDescription = "update_his"
        Me.tsmiNew.Name = "tsmiNew"
        Me.tsmiNew.Size = New System.Drawing.Size(276, 22)
        Me.tsmiNew.Text = "Update history"
        '
        'tsmiSupport
        '
        Me.tsmiSupport.AccessibleDescription = "support"
        Me.tsmiSupport.Name = "tsmiSupport"
        Me.tsmiSupport.Size = New System.Drawing.Size(276, 22)
        Me.tsmiSupport.Text = "Request support"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(273, 6)
        '
        'tsmiHHome
        '
        Me.tsmiHHome.AccessibleDescription = "prod_home"
        Me.tsmiHHome.Name = "tsmiHHome"
        Me.tsmiHHome.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHHome.Text = "Product Homepage"
        '
        'tsmiCHome
        '
        Me.tsmiCHome.AccessibleDescription = "comp_home"
        Me.tsmiCHome.Name = "tsmiCHome"
        Me.tsmiCHome.Size = New System.Drawing.Size(276, 22)
        Me.tsmiCHome.Text = "Company Homepage"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(273, 6)
        '
        'tsmiHTrans
        '
        Me.tsmiHTrans.AccessibleDescription = "free_key"
        Me.tsmiHTrans.Name = "tsmiHTrans"
        Me.tsmiHTrans.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHTrans.Text = "Get Free License Key via Translation"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(273, 6)
        '
        'tsmiHLatest
        '
        Me.tsmiHLatest.AccessibleDescription = "check_new"
        Me.tsmiHLatest.Name = "tsmiHLatest"
        Me.tsmiHLatest.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHLatest.Text = "Check Latest Version"
        '
        'tsmiHRecommend
        '
        Me.tsmiHRecommend.AccessibleDescription = "recommend_menu"
        Me.tsmiHRecommend.Name = "tsmiHRecommend"
        Me.tsmiHRecommend.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHRecommend.Text = "Recommend to Friends"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(273, 6)
        '
        'tsmiHFB
        '
        Me.tsmiHFB.AccessibleDescription = "facebook_menu"
        Me.tsmiHFB.Name = "tsmiHFB"
        Me.tsmiHFB.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHFB.Text = "Find Us on Facebook"
        '
        'tsmiHTwitter
        '
        Me.tsmiHTwitter.AccessibleDescription = "twitter_menu"
        Me.tsmiHTwitter.Name = "tsmiHTwitter"
        Me.tsmiHTwitter.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHTwitter.Text = "Find Us on Twitter"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(273, 6)
        '
        'tsmiHAbout
        '
        Me.tsmiHAbout.Name = "tsmiHAbout"
        Me.tsmiHAbout.Size = New System.Drawing.Size(276, 22)
        Me.tsmiHAbout.Text = "About Advanced Date Time Calculator"
        '
        'lProgress
        '
        Me.lProgress.AutoSize = True
        Me.lProgress.BackColor = System.Drawing.Color.Maroon
        Me.lProgress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lProgress.Font = New System.Drawing.Font("Segoe UI", 15.0!)
        Me.lProgress.ForeColor = System.Drawing.Color.Lime
        Me.lProgress.Location = New System.Drawing.Point(1000, 1000)
        Me.lProgress.Name = "lProgress"
        Me.lProgress.Size = New System.Drawing.Size(192, 30)
        Me.lProgress.TabIndex = 6000
        Me.lProgress.Text = "Testing, please wait..."
        Me.lProgress.Visible = False
        '
        'cmsLangs
        '
        Me.cmsLangs.Name = "cms"
        Me.cmsLangs.Size = New System.Drawing.Size(61, 4)
        '
        'p6
        '
        Me.p6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p6.Controls.Add(Me.b6Copy5)
        Me.p6.Controls.Add(Me.cb6BaseTZ)
        Me.p6.Controls.Add(Me.b6T)
        Me.p6.Controls.Add(Me.b6Copy4)
        Me.p6.Controls.Add(Me.b6Copy3)
        Me.p6.Controls.Add(Me.b6Copy2)
        Me.p6.Controls.Add(Me.b6Copy1)
        Me.p6.Controls.Add(Me.tlv6All)
        Me.p6.Controls.Add(Me.tb6ResultD)
        Me.p6.Controls.Add(Me.tb6ResultC)
        Me.p6.Controls.Add(Me.tb6ResultB)
        Me.p6.Controls.Add(Me.tb6ResultA)
        Me.p6.Controls.Add(Me.dtp6Time)
        Me.p6.Controls.Add(Me.dtp6Date)
        Me.p6.Controls.Add(Me.Label4)
        Me.p6.Controls.Add(Me.Label3)
        Me.p6.Controls.Add(Me.l62)
        Me.p6.Controls.Add(Me.l61)
        Me.p6.Controls.Add(Me.cb6TZD)
        Me.p6.Controls.Add(Me.cb6TZC)
        Me.p6.Controls.Add(Me.cb6TZB)
        Me.p6.Controls.Add(Me.cb6TZA)
        Me.p6.Location = New System.Drawing.Point(12, 9)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(764, 503)
        Me.p6.TabIndex = 6001
        '
        'b6Copy5
        '
        Me.b6Copy5.AccessibleName = "copy_it"
        Me.b6Copy5.FlatAppearance.BorderSize = 0
        Me.b6Copy5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6Copy5.Image = Global.My.Resources.Resources.copy16
        Me.b6Copy5.Location = New System.Drawing.Point(739, 221)
        Me.b6Copy5.Name = "b6Copy5"
        Me.b6Copy5.Size = New System.Drawing.Size(22, 22)
        Me.b6Copy5.TabIndex = 621
        Me.b6Copy5.UseVisualStyleBackColor = True
        '
        'cb6BaseTZ
        '
        Me.cb6BaseTZ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb6BaseTZ.FormattingEnabled = True
        Me.cb6BaseTZ.Location = New System.Drawing.Point(196, 9)
        Me.cb6BaseTZ.Name = "cb6BaseTZ"
        Me.cb6BaseTZ.Size = New System.Drawing.Size(369, 23)
        Me.cb6BaseTZ.TabIndex = 602
        '
        'b6T
        '
        Me.b6T.AccessibleName = "reset_time"
        Me.b6T.FlatAppearance.BorderSize = 0
        Me.b6T.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6T.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6T.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6T.Image = Global.My.Resources.Resources.reset16
        Me.b6T.Location = New System.Drawing.Point(739, 41)
        Me.b6T.Name = "b6T"
        Me.b6T.Size = New System.Drawing.Size(22, 22)
        Me.b6T.TabIndex = 606
        Me.b6T.UseVisualStyleBackColor = True
        '
        'b6Copy4
        '
        Me.b6Copy4.AccessibleName = "copy_it"
        Me.b6Copy4.FlatAppearance.BorderSize = 0
        Me.b6Copy4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6Copy4.Image = Global.My.Resources.Resources.copy16
        Me.b6Copy4.Location = New System.Drawing.Point(739, 193)
        Me.b6Copy4.Name = "b6Copy4"
        Me.b6Copy4.Size = New System.Drawing.Size(22, 22)
        Me.b6Copy4.TabIndex = 618
        Me.b6Copy4.UseVisualStyleBackColor = True
        '
        'b6Copy3
        '
        Me.b6Copy3.AccessibleName = "copy_it"
        Me.b6Copy3.FlatAppearance.BorderSize = 0
        Me.b6Copy3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6Copy3.Image = Global.My.Resources.Resources.copy16
        Me.b6Copy3.Location = New System.Drawing.Point(739, 161)
        Me.b6Copy3.Name = "b6Copy3"
        Me.b6Copy3.Size = New System.Drawing.Size(22, 22)
        Me.b6Copy3.TabIndex = 615
        Me.b6Copy3.UseVisualStyleBackColor = True
        '
        'b6Copy2
        '
        Me.b6Copy2.AccessibleName = "copy_it"
        Me.b6Copy2.FlatAppearance.BorderSize = 0
        Me.b6Copy2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6Copy2.Image = Global.My.Resources.Resources.copy16
        Me.b6Copy2.Location = New System.Drawing.Point(739, 129)
        Me.b6Copy2.Name = "b6Copy2"
        Me.b6Copy2.Size = New System.Drawing.Size(22, 22)
        Me.b6Copy2.TabIndex = 612
        Me.b6Copy2.UseVisualStyleBackColor = True
        '
        'b6Copy1
        '
        Me.b6Copy1.AccessibleName = "copy_it"
        Me.b6Copy1.FlatAppearance.BorderSize = 0
        Me.b6Copy1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b6Copy1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6Copy1.Image = Global.My.Resources.Resources.copy16
        Me.b6Copy1.Location = New System.Drawing.Point(739, 97)
        Me.b6Copy1.Name = "b6Copy1"
        Me.b6Copy1.Size = New System.Drawing.Size(22, 22)
        Me.b6Copy1.TabIndex = 609
        Me.b6Copy1.UseVisualStyleBackColor = True
        '
        'tlv6All
        '
        Me.tlv6All.BackColor = System.Drawing.SystemColors.Window
        Me.tlv6All.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlv6All.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chTZ, Me.chTime})
        Me.tlv6All.FullRowSelect = True
        Me.tlv6All.GridLines = True
        Me.tlv6All.HideSelection = False
        Me.tlv6All.Location = New System.Drawing.Point(9, 249)
        Me.tlv6All.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tlv6All.Name = "tlv6All"
        Me.tlv6All.Size = New System.Drawing.Size(745, 245)
        Me.tlv6All.TabIndex = 620
        Me.tlv6All.UseCompatibleStateImageBehavior = False
        Me.tlv6All.View = System.Windows.Forms.View.Details
        '
        'chTZ
        '
        Me.chTZ.Tag = "timezone"
        Me.chTZ.Text = "Time zone"
        Me.chTZ.Width = 421
        '
        'chTime
        '
        Me.chTime.Tag = "dt"
        Me.chTime.Text = "Date & time"
        Me.chTime.Width = 288
        '
        'tb6ResultD
        '
        Me.tb6ResultD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb6ResultD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.tb6ResultD.Location = New System.Drawing.Point(472, 193)
        Me.tb6ResultD.Name = "tb6ResultD"
        Me.tb6ResultD.ReadOnly = True
        Me.tb6ResultD.Size = New System.Drawing.Size(266, 23)
        Me.tb6ResultD.TabIndex = 617
        '
        'tb6ResultC
        '
        Me.tb6ResultC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb6ResultC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.tb6ResultC.Location = New System.Drawing.Point(472, 161)
        Me.tb6ResultC.Name = "tb6ResultC"
        Me.tb6ResultC.ReadOnly = True
        Me.tb6ResultC.Size = New System.Drawing.Size(266, 23)
        Me.tb6ResultC.TabIndex = 614
        '
        'tb6ResultB
        '
        Me.tb6ResultB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb6ResultB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.tb6ResultB.Location = New System.Drawing.Point(472, 129)
        Me.tb6ResultB.Name = "tb6ResultB"
        Me.tb6ResultB.ReadOnly = True
        Me.tb6ResultB.Size = New System.Drawing.Size(266, 23)
        Me.tb6ResultB.TabIndex = 611
        '
        'tb6ResultA
        '
        Me.tb6ResultA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tb6ResultA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.tb6ResultA.Location = New System.Drawing.Point(472, 97)
        Me.tb6ResultA.Name = "tb6ResultA"
        Me.tb6ResultA.ReadOnly = True
        Me.tb6ResultA.Size = New System.Drawing.Size(266, 23)
        Me.tb6ResultA.TabIndex = 608
        '
        'dtp6Time
        '
        Me.dtp6Time.CustomFormat = "HH:mm:ss"
        Me.dtp6Time.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp6Time.Location = New System.Drawing.Point(663, 41)
        Me.dtp6Time.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp6Time.Name = "dtp6Time"
        Me.dtp6Time.ShowUpDown = True
        Me.dtp6Time.Size = New System.Drawing.Size(75, 23)
        Me.dtp6Time.TabIndex = 605
        '
        'dtp6Date
        '
        Me.dtp6Date.CustomFormat = ""
        Me.dtp6Date.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.dtp6Date.Location = New System.Drawing.Point(70, 41)
        Me.dtp6Date.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp6Date.Name = "dtp6Date"
        Me.dtp6Date.Size = New System.Drawing.Size(220, 23)
        Me.dtp6Date.TabIndex = 604
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = "all_tz"
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(9, 225)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 15)
        Me.Label4.TabIndex = 619
        Me.Label4.Text = "All time zones"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = "compare_with"
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 15)
        Me.Label3.TabIndex = 606
        Me.Label3.Text = "Compare with"
        '
        'l62
        '
        Me.l62.AccessibleDescription = "base_time"
        Me.l62.AutoSize = True
        Me.l62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.l62.Location = New System.Drawing.Point(9, 45)
        Me.l62.Name = "l62"
        Me.l62.Size = New System.Drawing.Size(58, 15)
        Me.l62.TabIndex = 603
        Me.l62.Text = "Base time"
        '
        'l61
        '
        Me.l61.AccessibleDescription = "base_tz"
        Me.l61.AutoSize = True
        Me.l61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.l61.Location = New System.Drawing.Point(9, 13)
        Me.l61.Name = "l61"
        Me.l61.Size = New System.Drawing.Size(86, 15)
        Me.l61.TabIndex = 601
        Me.l61.Text = "Base time zone"
        '
        'cb6TZD
        '
        Me.cb6TZD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb6TZD.FormattingEnabled = True
        Me.cb6TZD.Location = New System.Drawing.Point(9, 193)
        Me.cb6TZD.Name = "cb6TZD"
        Me.cb6TZD.Size = New System.Drawing.Size(454, 23)
        Me.cb6TZD.TabIndex = 616
        '
        'cb6TZC
        '
        Me.cb6TZC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb6TZC.FormattingEnabled = True
        Me.cb6TZC.Location = New System.Drawing.Point(9, 161)
        Me.cb6TZC.Name = "cb6TZC"
        Me.cb6TZC.Size = New System.Drawing.Size(454, 23)
        Me.cb6TZC.TabIndex = 613
        '
        'cb6TZB
        '
        Me.cb6TZB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb6TZB.FormattingEnabled = True
        Me.cb6TZB.Location = New System.Drawing.Point(9, 129)
        Me.cb6TZB.Name = "cb6TZB"
        Me.cb6TZB.Size = New System.Drawing.Size(454, 23)
        Me.cb6TZB.TabIndex = 610
        '
        'cb6TZA
        '
        Me.cb6TZA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb6TZA.FormattingEnabled = True
        Me.cb6TZA.Location = New System.Drawing.Point(9, 97)
        Me.cb6TZA.Name = "cb6TZA"
        Me.cb6TZA.Size = New System.Drawing.Size(454, 23)
        Me.cb6TZA.TabIndex = 607
        '
        't
        '
        Me.t.Enabled = True
        Me.t.Interval = 300000
        '
        'p7
        '
        Me.p7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p7.Controls.Add(Me.b7ResetWeekends)
        Me.p7.Controls.Add(Me.cb7Sat)
        Me.p7.Controls.Add(Me.cb7Fri)
        Me.p7.Controls.Add(Me.cb7Thur)
        Me.p7.Controls.Add(Me.cb7Wed)
        Me.p7.Controls.Add(Me.l7Weekends)
        Me.p7.Controls.Add(Me.cb7Tues)
        Me.p7.Controls.Add(Me.cb7Mon)
        Me.p7.Controls.Add(Me.cb7Sun)
        Me.p7.Location = New System.Drawing.Point(807, 88)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(764, 68)
        Me.p7.TabIndex = 7000
        '
        'b7ResetWeekends
        '
        Me.b7ResetWeekends.AccessibleName = "reset1"
        Me.b7ResetWeekends.FlatAppearance.BorderSize = 0
        Me.b7ResetWeekends.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b7ResetWeekends.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b7ResetWeekends.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b7ResetWeekends.Image = Global.My.Resources.Resources.reset16
        Me.b7ResetWeekends.Location = New System.Drawing.Point(101, 9)
        Me.b7ResetWeekends.Name = "b7ResetWeekends"
        Me.b7ResetWeekends.Size = New System.Drawing.Size(22, 22)
        Me.b7ResetWeekends.TabIndex = 7009
        Me.b7ResetWeekends.UseVisualStyleBackColor = True
        '
        'cb7Sat
        '
        Me.cb7Sat.AccessibleDescription = "sat"
        Me.cb7Sat.AutoSize = True
        Me.cb7Sat.Location = New System.Drawing.Point(424, 40)
        Me.cb7Sat.Name = "cb7Sat"
        Me.cb7Sat.Size = New System.Drawing.Size(45, 19)
        Me.cb7Sat.TabIndex = 7008
        Me.cb7Sat.Text = "Sat."
        Me.cb7Sat.UseVisualStyleBackColor = True
        '
        'cb7Fri
        '
        Me.cb7Fri.AccessibleDescription = "fri"
        Me.cb7Fri.AutoSize = True
        Me.cb7Fri.Location = New System.Drawing.Point(343, 40)
        Me.cb7Fri.Name = "cb7Fri"
        Me.cb7Fri.Size = New System.Drawing.Size(42, 19)
        Me.cb7Fri.TabIndex = 7007
        Me.cb7Fri.Text = "Fri."
        Me.cb7Fri.UseVisualStyleBackColor = True
        '
        'cb7Thur
        '
        Me.cb7Thur.AccessibleDescription = "thur"
        Me.cb7Thur.AutoSize = True
        Me.cb7Thur.Location = New System.Drawing.Point(266, 40)
        Me.cb7Thur.Name = "cb7Thur"
        Me.cb7Thur.Size = New System.Drawing.Size(53, 19)
        Me.cb7Thur.TabIndex = 7006
        Me.cb7Thur.Text = "Thur."
        Me.cb7Thur.UseVisualStyleBackColor = True
        '
        'cb7Wed
        '
        Me.cb7Wed.AccessibleDescription = "wed"
        Me.cb7Wed.AutoSize = True
        Me.cb7Wed.Location = New System.Drawing.Point(206, 40)
        Me.cb7Wed.Name = "cb7Wed"
        Me.cb7Wed.Size = New System.Drawing.Size(53, 19)
        Me.cb7Wed.TabIndex = 7005
        Me.cb7Wed.Text = "Wed."
        Me.cb7Wed.UseVisualStyleBackColor = True
        '
        'l7Weekends
        '
        Me.l7Weekends.AccessibleDescription = "weekends"
        Me.l7Weekends.AutoSize = True
        Me.l7Weekends.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.l7Weekends.Location = New System.Drawing.Point(9, 13)
        Me.l7Weekends.Name = "l7Weekends"
        Me.l7Weekends.Size = New System.Drawing.Size(61, 15)
        Me.l7Weekends.TabIndex = 7001
        Me.l7Weekends.Text = "Weekends"
        '
        'cb7Tues
        '
        Me.cb7Tues.AccessibleDescription = "tues"
        Me.cb7Tues.AutoSize = True
        Me.cb7Tues.Location = New System.Drawing.Point(136, 40)
        Me.cb7Tues.Name = "cb7Tues"
        Me.cb7Tues.Size = New System.Drawing.Size(53, 19)
        Me.cb7Tues.TabIndex = 7004
        Me.cb7Tues.Text = "Tues."
        Me.cb7Tues.UseVisualStyleBackColor = True
        '
        'cb7Mon
        '
        Me.cb7Mon.AccessibleDescription = "mon"
        Me.cb7Mon.AutoSize = True
        Me.cb7Mon.Location = New System.Drawing.Point(88, 40)
        Me.cb7Mon.Name = "cb7Mon"
        Me.cb7Mon.Size = New System.Drawing.Size(54, 19)
        Me.cb7Mon.TabIndex = 7003
        Me.cb7Mon.Text = "Mon."
        Me.cb7Mon.UseVisualStyleBackColor = True
        '
        'cb7Sun
        '
        Me.cb7Sun.AccessibleDescription = "sun"
        Me.cb7Sun.AutoSize = True
        Me.cb7Sun.Location = New System.Drawing.Point(9, 40)
        Me.cb7Sun.Name = "cb7Sun"
        Me.cb7Sun.Size = New System.Drawing.Size(49, 19)
        Me.cb7Sun.TabIndex = 7002
        Me.cb7Sun.Text = "Sun."
        Me.cb7Sun.UseVisualStyleBackColor = True
        '
        'tBg
        '
        Me.tBg.Enabled = True
        Me.tBg.Interval = 1000
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(875, 772)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.p7)
        Me.Controls.Add(Me.lProgress)
        Me.Controls.Add(Me.pModules)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p3)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Advanced Date Time Calculator"
        Me.pModules.ResumeLayout(False)
        Me.pModules.PerformLayout()
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        Me.p1Opt.ResumeLayout(False)
        Me.p1Opt.PerformLayout()
        CType(Me.nud1S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1Mi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1Mo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.gb2.ResumeLayout(False)
        Me.gb2.PerformLayout()
        Me.p3.ResumeLayout(False)
        Me.p3.PerformLayout()
        Me.gb3.ResumeLayout(False)
        Me.gb3.PerformLayout()
        Me.p5.ResumeLayout(False)
        Me.p5.PerformLayout()
        CType(Me.nud5S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud5D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p4.ResumeLayout(False)
        Me.p4.PerformLayout()
        CType(Me.nud4S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4Mi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4Mo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud4Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsLicense.ResumeLayout(False)
        Me.cmsHelp.ResumeLayout(False)
        Me.p6.ResumeLayout(False)
        Me.p6.PerformLayout()
        Me.p7.ResumeLayout(False)
        Me.p7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
