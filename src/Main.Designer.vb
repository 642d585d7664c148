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
        Me.bHelp = New System.Windows.Forms.Button()
        Me.rb4 = New System.Windows.Forms.RadioButton()
        Me.bLicense = New System.Windows.Forms.Button()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.rb5 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.p1 = New System.Windows.Forms.Panel()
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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.nud1S = New System.Windows.Forms.NumericUpDown()
        Me.l1Mi = New System.Windows.Forms.Label()
        Me.nud1Mi = New System.Windows.Forms.NumericUpDown()
        Me.l1H = New System.Windows.Forms.Label()
        Me.nud1H = New System.Windows.Forms.NumericUpDown()
        Me.l1D = New System.Windows.Forms.Label()
        Me.nud1D = New System.Windows.Forms.NumericUpDown()
        Me.l1W = New System.Windows.Forms.Label()
        Me.nud1W = New System.Windows.Forms.NumericUpDown()
        Me.l1Mo = New System.Windows.Forms.Label()
        Me.nud1Mo = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nud1Y = New System.Windows.Forms.NumericUpDown()
        Me.rb1Sub = New System.Windows.Forms.RadioButton()
        Me.rb1Add = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtp1Time = New System.Windows.Forms.DateTimePicker()
        Me.dtp1Date = New System.Windows.Forms.DateTimePicker()
        Me.p2 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.b2Copy = New System.Windows.Forms.Button()
        Me.tb2Integ = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tb2S = New System.Windows.Forms.TextBox()
        Me.tb2Mi = New System.Windows.Forms.TextBox()
        Me.tb2H = New System.Windows.Forms.TextBox()
        Me.tb2D = New System.Windows.Forms.TextBox()
        Me.tb2W = New System.Windows.Forms.TextBox()
        Me.tb2Mo = New System.Windows.Forms.TextBox()
        Me.tb2Y = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtp2TimeTo = New System.Windows.Forms.DateTimePicker()
        Me.dtp2DateTo = New System.Windows.Forms.DateTimePicker()
        Me.dtp2TimeFrom = New System.Windows.Forms.DateTimePicker()
        Me.dtp2DateFrom = New System.Windows.Forms.DateTimePicker()
        Me.p3 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.tb3Weekends = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tb3Weekdays = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tb3Sat = New System.Windows.Forms.TextBox()
        Me.tb3Fri = New System.Windows.Forms.TextBox()
        Me.tb3Thur = New System.Windows.Forms.TextBox()
        Me.tb3Wed = New System.Windows.Forms.TextBox()
        Me.tb3Tues = New System.Windows.Forms.TextBox()
        Me.tb3Mon = New System.Windows.Forms.TextBox()
        Me.tb3Sun = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.dtp3To = New System.Windows.Forms.DateTimePicker()
        Me.dtp3From = New System.Windows.Forms.DateTimePicker()
        Me.p5 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.dtp5 = New System.Windows.Forms.DateTimePicker()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.nud5S = New System.Windows.Forms.NumericUpDown()
        Me.nud5D = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.p4 = New System.Windows.Forms.Panel()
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
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.nud4S = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.nud4Mi = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.nud4H = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.nud4D = New System.Windows.Forms.NumericUpDown()
        Me.l4W = New System.Windows.Forms.Label()
        Me.nud4W = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.nud4Mo = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.nud4Y = New System.Windows.Forms.NumericUpDown()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmsLicense = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiLBuy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLInput = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLRetrieve = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsHelp = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmiHHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHSupport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHLatest = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHRecommend = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmiHAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.lProgress = New System.Windows.Forms.Label()
        Me.tsmiHFB = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHTwitter = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiHGP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.pModules.SuspendLayout()
        Me.p1.SuspendLayout()
        CType(Me.nud1S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1Mi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1Mo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud1Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.p3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.SuspendLayout()
        '
        'pModules
        '
        Me.pModules.Controls.Add(Me.bHelp)
        Me.pModules.Controls.Add(Me.rb4)
        Me.pModules.Controls.Add(Me.bLicense)
        Me.pModules.Controls.Add(Me.rb3)
        Me.pModules.Controls.Add(Me.rb1)
        Me.pModules.Controls.Add(Me.rb5)
        Me.pModules.Controls.Add(Me.rb2)
        Me.pModules.Location = New System.Drawing.Point(9, 9)
        Me.pModules.Name = "pModules"
        Me.pModules.Size = New System.Drawing.Size(502, 79)
        Me.pModules.TabIndex = 999
        '
        'bHelp
        '
        Me.bHelp.AutoSize = True
        Me.bHelp.BackColor = System.Drawing.Color.Transparent
        Me.bHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bHelp.Image = Global.My.Resources.Resources.help32
        Me.bHelp.Location = New System.Drawing.Point(452, 39)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(40, 40)
        Me.bHelp.TabIndex = 1006
        Me.tt.SetToolTip(Me.bHelp, "Help")
        Me.bHelp.UseVisualStyleBackColor = False
        '
        'rb4
        '
        Me.rb4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb4.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb4.Image = CType(resources.GetObject("rb4.Image"), System.Drawing.Image)
        Me.rb4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb4.Location = New System.Drawing.Point(274, 0)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(90, 79)
        Me.rb4.TabIndex = 1003
        Me.rb4.Text = "Converter"
        Me.rb4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt.SetToolTip(Me.rb4, "Gets the conversion between various date time elements.")
        Me.rb4.UseVisualStyleBackColor = True
        '
        'bLicense
        '
        Me.bLicense.AutoSize = True
        Me.bLicense.BackColor = System.Drawing.Color.Transparent
        Me.bLicense.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bLicense.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bLicense.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bLicense.Image = Global.My.Resources.Resources.license32
        Me.bLicense.Location = New System.Drawing.Point(452, 0)
        Me.bLicense.Name = "bLicense"
        Me.bLicense.Size = New System.Drawing.Size(40, 40)
        Me.bLicense.TabIndex = 1005
        Me.tt.SetToolTip(Me.bLicense, "License")
        Me.bLicense.UseVisualStyleBackColor = False
        '
        'rb3
        '
        Me.rb3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb3.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb3.Image = Global.My.Resources.Resources.days48
        Me.rb3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb3.Location = New System.Drawing.Point(178, 0)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(97, 79)
        Me.rb3.TabIndex = 1002
        Me.rb3.Text = "Days of Week"
        Me.rb3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt.SetToolTip(Me.rb3, "Counts the days of week, weekdays, weekends between two dates.")
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb1.Checked = True
        Me.rb1.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb1.Image = Global.My.Resources.Resources.datetime48
        Me.rb1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb1.Location = New System.Drawing.Point(0, 0)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(90, 79)
        Me.rb1.TabIndex = 1000
        Me.rb1.TabStop = True
        Me.rb1.Text = "Date && Time"
        Me.rb1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt.SetToolTip(Me.rb1, "Calculates the result date time by adding/subtracting some years, months, weeks, " &
                "days, hours, minutes and/or seconds.")
        Me.rb1.UseVisualStyleBackColor = True
        '
        'rb5
        '
        Me.rb5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb5.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb5.Image = Global.My.Resources.Resources.unix48
        Me.rb5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb5.Location = New System.Drawing.Point(363, 0)
        Me.rb5.Name = "rb5"
        Me.rb5.Size = New System.Drawing.Size(90, 79)
        Me.rb5.TabIndex = 1004
        Me.rb5.Text = "UNIX Date"
        Me.rb5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt.SetToolTip(Me.rb5, "Calculates UNIX/Linux date based on a large days/seconds number.")
        Me.rb5.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb2.FlatAppearance.CheckedBackColor = System.Drawing.Color.MediumAquamarine
        Me.rb2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rb2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rb2.Image = Global.My.Resources.Resources.differences48
        Me.rb2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rb2.Location = New System.Drawing.Point(89, 0)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(90, 79)
        Me.rb2.TabIndex = 1001
        Me.rb2.Text = "Differences"
        Me.rb2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt.SetToolTip(Me.rb2, "Calculates the differences (years, months, weeks, days, hours, minutes and seconds" &
                ") between two times.")
        Me.rb2.UseVisualStyleBackColor = True
        '
        'p1
        '
        Me.p1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.p1.Controls.Add(Me.Label10)
        Me.p1.Controls.Add(Me.Label9)
        Me.p1.Controls.Add(Me.nud1S)
        Me.p1.Controls.Add(Me.l1Mi)
        Me.p1.Controls.Add(Me.nud1Mi)
        Me.p1.Controls.Add(Me.l1H)
        Me.p1.Controls.Add(Me.nud1H)
        Me.p1.Controls.Add(Me.l1D)
        Me.p1.Controls.Add(Me.nud1D)
        Me.p1.Controls.Add(Me.l1W)
        Me.p1.Controls.Add(Me.nud1W)
        Me.p1.Controls.Add(Me.l1Mo)
        Me.p1.Controls.Add(Me.nud1Mo)
        Me.p1.Controls.Add(Me.Label3)
        Me.p1.Controls.Add(Me.nud1Y)
        Me.p1.Controls.Add(Me.rb1Sub)
        Me.p1.Controls.Add(Me.rb1Add)
        Me.p1.Controls.Add(Me.Label2)
        Me.p1.Controls.Add(Me.dtp1Time)
        Me.p1.Controls.Add(Me.dtp1Date)
        Me.p1.Location = New System.Drawing.Point(9, 99)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(591, 179)
        Me.p1.TabIndex = 1999
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(-204, 137)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(1000, 1)
        Me.Label44.TabIndex = 5022
        '
        'b1Copy
        '
        Me.b1Copy.FlatAppearance.BorderSize = 0
        Me.b1Copy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Copy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Copy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Copy.Image = Global.My.Resources.Resources.copy16
        Me.b1Copy.Location = New System.Drawing.Point(569, 147)
        Me.b1Copy.Name = "b1Copy"
        Me.b1Copy.Size = New System.Drawing.Size(22, 22)
        Me.b1Copy.TabIndex = 2028
        Me.tt.SetToolTip(Me.b1Copy, "Copies [Result].")
        Me.b1Copy.UseVisualStyleBackColor = True
        '
        'b1S
        '
        Me.b1S.FlatAppearance.BorderSize = 0
        Me.b1S.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1S.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1S.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1S.Image = Global.My.Resources.Resources.reset16
        Me.b1S.Location = New System.Drawing.Point(569, 105)
        Me.b1S.Name = "b1S"
        Me.b1S.Size = New System.Drawing.Size(22, 22)
        Me.b1S.TabIndex = 2025
        Me.tt.SetToolTip(Me.b1S, "Resets [Second(s)] to 0.")
        Me.b1S.UseVisualStyleBackColor = True
        '
        'b1Mi
        '
        Me.b1Mi.FlatAppearance.BorderSize = 0
        Me.b1Mi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Mi.Image = CType(resources.GetObject("b1Mi.Image"), System.Drawing.Image)
        Me.b1Mi.Location = New System.Drawing.Point(569, 73)
        Me.b1Mi.Name = "b1Mi"
        Me.b1Mi.Size = New System.Drawing.Size(22, 22)
        Me.b1Mi.TabIndex = 2022
        Me.tt.SetToolTip(Me.b1Mi, "Resets [Minute(s)] to 0.")
        Me.b1Mi.UseVisualStyleBackColor = True
        '
        'b1W
        '
        Me.b1W.FlatAppearance.BorderSize = 0
        Me.b1W.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1W.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1W.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1W.Image = Global.My.Resources.Resources.reset16
        Me.b1W.Location = New System.Drawing.Point(569, 41)
        Me.b1W.Name = "b1W"
        Me.b1W.Size = New System.Drawing.Size(22, 22)
        Me.b1W.TabIndex = 2013
        Me.tt.SetToolTip(Me.b1W, "Resets [Week(s)] to 0.")
        Me.b1W.UseVisualStyleBackColor = True
        '
        'b1H
        '
        Me.b1H.FlatAppearance.BorderSize = 0
        Me.b1H.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1H.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1H.Image = CType(resources.GetObject("b1H.Image"), System.Drawing.Image)
        Me.b1H.Location = New System.Drawing.Point(361, 73)
        Me.b1H.Name = "b1H"
        Me.b1H.Size = New System.Drawing.Size(22, 22)
        Me.b1H.TabIndex = 2019
        Me.tt.SetToolTip(Me.b1H, "Resets [Hour(s)] to 0.")
        Me.b1H.UseVisualStyleBackColor = True
        '
        'b1D
        '
        Me.b1D.FlatAppearance.BorderSize = 0
        Me.b1D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1D.Image = CType(resources.GetObject("b1D.Image"), System.Drawing.Image)
        Me.b1D.Location = New System.Drawing.Point(174, 73)
        Me.b1D.Name = "b1D"
        Me.b1D.Size = New System.Drawing.Size(22, 22)
        Me.b1D.TabIndex = 2016
        Me.tt.SetToolTip(Me.b1D, "Resets [Day(s)] to 0.")
        Me.b1D.UseVisualStyleBackColor = True
        '
        'b1Mo
        '
        Me.b1Mo.FlatAppearance.BorderSize = 0
        Me.b1Mo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Mo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Mo.Image = Global.My.Resources.Resources.reset16
        Me.b1Mo.Location = New System.Drawing.Point(361, 41)
        Me.b1Mo.Name = "b1Mo"
        Me.b1Mo.Size = New System.Drawing.Size(22, 22)
        Me.b1Mo.TabIndex = 2010
        Me.tt.SetToolTip(Me.b1Mo, "Resets [Month(s)] to 0.")
        Me.b1Mo.UseVisualStyleBackColor = True
        '
        'b1Y
        '
        Me.b1Y.FlatAppearance.BorderSize = 0
        Me.b1Y.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Y.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b1Y.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1Y.Image = Global.My.Resources.Resources.reset16
        Me.b1Y.Location = New System.Drawing.Point(174, 41)
        Me.b1Y.Name = "b1Y"
        Me.b1Y.Size = New System.Drawing.Size(22, 22)
        Me.b1Y.TabIndex = 2007
        Me.tt.SetToolTip(Me.b1Y, "Resets [Year(s)] to 0.")
        Me.b1Y.UseVisualStyleBackColor = True
        '
        'tb1Result
        '
        Me.tb1Result.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1Result.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tb1Result.Location = New System.Drawing.Point(84, 147)
        Me.tb1Result.Name = "tb1Result"
        Me.tb1Result.ReadOnly = True
        Me.tb1Result.Size = New System.Drawing.Size(485, 23)
        Me.tb1Result.TabIndex = 2027
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(26, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 16)
        Me.Label10.TabIndex = 2026
        Me.Label10.Text = "Result"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 108)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 16)
        Me.Label9.TabIndex = 2023
        Me.Label9.Text = "Second(s)"
        '
        'nud1S
        '
        Me.nud1S.Location = New System.Drawing.Point(84, 105)
        Me.nud1S.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1S.Maximum = New Decimal(New Integer() {-1947149056, 60, 0, 0})
        Me.nud1S.Name = "nud1S"
        Me.nud1S.Size = New System.Drawing.Size(485, 23)
        Me.nud1S.TabIndex = 2024
        Me.nud1S.ThousandsSeparator = True
        '
        'l1Mi
        '
        Me.l1Mi.AutoSize = True
        Me.l1Mi.Location = New System.Drawing.Point(383, 76)
        Me.l1Mi.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.l1Mi.Name = "l1Mi"
        Me.l1Mi.Size = New System.Drawing.Size(62, 16)
        Me.l1Mi.TabIndex = 2020
        Me.l1Mi.Text = "Minute(s)"
        '
        'nud1Mi
        '
        Me.nud1Mi.DecimalPlaces = 1
        Me.nud1Mi.Location = New System.Drawing.Point(454, 73)
        Me.nud1Mi.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1Mi.Maximum = New Decimal(New Integer() {39130304, 1, 0, 0})
        Me.nud1Mi.Name = "nud1Mi"
        Me.nud1Mi.Size = New System.Drawing.Size(115, 23)
        Me.nud1Mi.TabIndex = 2021
        Me.nud1Mi.ThousandsSeparator = True
        '
        'l1H
        '
        Me.l1H.AutoSize = True
        Me.l1H.Location = New System.Drawing.Point(204, 76)
        Me.l1H.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.l1H.Name = "l1H"
        Me.l1H.Size = New System.Drawing.Size(51, 16)
        Me.l1H.TabIndex = 2017
        Me.l1H.Text = "Hour(s)"
        '
        'nud1H
        '
        Me.nud1H.DecimalPlaces = 1
        Me.nud1H.Location = New System.Drawing.Point(264, 73)
        Me.nud1H.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1H.Maximum = New Decimal(New Integer() {72234960, 0, 0, 0})
        Me.nud1H.Name = "nud1H"
        Me.nud1H.Size = New System.Drawing.Size(97, 23)
        Me.nud1H.TabIndex = 2018
        Me.nud1H.ThousandsSeparator = True
        '
        'l1D
        '
        Me.l1D.AutoSize = True
        Me.l1D.Location = New System.Drawing.Point(30, 76)
        Me.l1D.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.l1D.Name = "l1D"
        Me.l1D.Size = New System.Drawing.Size(45, 16)
        Me.l1D.TabIndex = 2014
        Me.l1D.Text = "Day(s)"
        '
        'nud1D
        '
        Me.nud1D.DecimalPlaces = 1
        Me.nud1D.Location = New System.Drawing.Point(84, 73)
        Me.nud1D.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1D.Maximum = New Decimal(New Integer() {3009790, 0, 0, 0})
        Me.nud1D.Name = "nud1D"
        Me.nud1D.Size = New System.Drawing.Size(90, 23)
        Me.nud1D.TabIndex = 2015
        Me.nud1D.ThousandsSeparator = True
        '
        'l1W
        '
        Me.l1W.AutoSize = True
        Me.l1W.Location = New System.Drawing.Point(389, 44)
        Me.l1W.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.l1W.Name = "l1W"
        Me.l1W.Size = New System.Drawing.Size(56, 16)
        Me.l1W.TabIndex = 2011
        Me.l1W.Text = "Week(s)"
        '
        'nud1W
        '
        Me.nud1W.DecimalPlaces = 1
        Me.nud1W.Location = New System.Drawing.Point(454, 41)
        Me.nud1W.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1W.Maximum = New Decimal(New Integer() {429970, 0, 0, 0})
        Me.nud1W.Name = "nud1W"
        Me.nud1W.Size = New System.Drawing.Size(115, 23)
        Me.nud1W.TabIndex = 2012
        Me.nud1W.ThousandsSeparator = True
        '
        'l1Mo
        '
        Me.l1Mo.AutoSize = True
        Me.l1Mo.Location = New System.Drawing.Point(196, 44)
        Me.l1Mo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.l1Mo.Name = "l1Mo"
        Me.l1Mo.Size = New System.Drawing.Size(59, 16)
        Me.l1Mo.TabIndex = 2008
        Me.l1Mo.Text = "Month(s)"
        '
        'nud1Mo
        '
        Me.nud1Mo.DecimalPlaces = 2
        Me.nud1Mo.Location = New System.Drawing.Point(264, 41)
        Me.nud1Mo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1Mo.Maximum = New Decimal(New Integer() {98952, 0, 0, 0})
        Me.nud1Mo.Name = "nud1Mo"
        Me.nud1Mo.Size = New System.Drawing.Size(97, 23)
        Me.nud1Mo.TabIndex = 2009
        Me.nud1Mo.ThousandsSeparator = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 44)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 16)
        Me.Label3.TabIndex = 2005
        Me.Label3.Text = "Year(s)"
        '
        'nud1Y
        '
        Me.nud1Y.DecimalPlaces = 3
        Me.nud1Y.Location = New System.Drawing.Point(84, 41)
        Me.nud1Y.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud1Y.Maximum = New Decimal(New Integer() {8246, 0, 0, 0})
        Me.nud1Y.Name = "nud1Y"
        Me.nud1Y.Size = New System.Drawing.Size(90, 23)
        Me.nud1Y.TabIndex = 2006
        Me.nud1Y.ThousandsSeparator = True
        '
        'rb1Sub
        '
        Me.rb1Sub.AutoSize = True
        Me.rb1Sub.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb1Sub.Location = New System.Drawing.Point(481, 10)
        Me.rb1Sub.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rb1Sub.Name = "rb1Sub"
        Me.rb1Sub.Size = New System.Drawing.Size(101, 20)
        Me.rb1Sub.TabIndex = 2004
        Me.rb1Sub.Text = "Subtract(-)"
        Me.rb1Sub.UseVisualStyleBackColor = True
        '
        'rb1Add
        '
        Me.rb1Add.AutoSize = True
        Me.rb1Add.Checked = True
        Me.rb1Add.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb1Add.Location = New System.Drawing.Point(397, 10)
        Me.rb1Add.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.rb1Add.Name = "rb1Add"
        Me.rb1Add.Size = New System.Drawing.Size(75, 20)
        Me.rb1Add.TabIndex = 2003
        Me.rb1Add.TabStop = True
        Me.rb1Add.Text = "Add(+)"
        Me.rb1Add.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 16)
        Me.Label2.TabIndex = 2000
        Me.Label2.Text = "From"
        '
        'dtp1Time
        '
        Me.dtp1Time.CustomFormat = "HH:mm:ss"
        Me.dtp1Time.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp1Time.Location = New System.Drawing.Point(313, 9)
        Me.dtp1Time.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp1Time.Name = "dtp1Time"
        Me.dtp1Time.ShowUpDown = True
        Me.dtp1Time.Size = New System.Drawing.Size(75, 23)
        Me.dtp1Time.TabIndex = 2002
        '
        'dtp1Date
        '
        Me.dtp1Date.CustomFormat = ""
        Me.dtp1Date.Location = New System.Drawing.Point(84, 9)
        Me.dtp1Date.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp1Date.Name = "dtp1Date"
        Me.dtp1Date.Size = New System.Drawing.Size(220, 23)
        Me.dtp1Date.TabIndex = 2001
        '
        'p2
        '
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p2.Controls.Add(Me.Label45)
        Me.p2.Controls.Add(Me.b2Copy)
        Me.p2.Controls.Add(Me.tb2Integ)
        Me.p2.Controls.Add(Me.Label14)
        Me.p2.Controls.Add(Me.GroupBox1)
        Me.p2.Controls.Add(Me.Label4)
        Me.p2.Controls.Add(Me.Label1)
        Me.p2.Controls.Add(Me.dtp2TimeTo)
        Me.p2.Controls.Add(Me.dtp2DateTo)
        Me.p2.Controls.Add(Me.dtp2TimeFrom)
        Me.p2.Controls.Add(Me.dtp2DateFrom)
        Me.p2.Location = New System.Drawing.Point(1000, 1000)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(518, 240)
        Me.p2.TabIndex = 2999
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(-227, 73)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(1000, 1)
        Me.Label45.TabIndex = 5023
        '
        'b2Copy
        '
        Me.b2Copy.FlatAppearance.BorderSize = 0
        Me.b2Copy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2Copy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b2Copy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2Copy.Image = Global.My.Resources.Resources.copy16
        Me.b2Copy.Location = New System.Drawing.Point(496, 83)
        Me.b2Copy.Name = "b2Copy"
        Me.b2Copy.Size = New System.Drawing.Size(22, 22)
        Me.b2Copy.TabIndex = 3008
        Me.tt.SetToolTip(Me.b2Copy, "Copies [Difference (Integrated)].")
        Me.b2Copy.UseVisualStyleBackColor = True
        '
        'tb2Integ
        '
        Me.tb2Integ.Location = New System.Drawing.Point(180, 83)
        Me.tb2Integ.Name = "tb2Integ"
        Me.tb2Integ.ReadOnly = True
        Me.tb2Integ.Size = New System.Drawing.Size(316, 23)
        Me.tb2Integ.TabIndex = 3007
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(9, 86)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(162, 16)
        Me.Label14.TabIndex = 3006
        Me.Label14.Text = "Difference (Integrated)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tb2S)
        Me.GroupBox1.Controls.Add(Me.tb2Mi)
        Me.GroupBox1.Controls.Add(Me.tb2H)
        Me.GroupBox1.Controls.Add(Me.tb2D)
        Me.GroupBox1.Controls.Add(Me.tb2W)
        Me.GroupBox1.Controls.Add(Me.tb2Mo)
        Me.GroupBox1.Controls.Add(Me.tb2Y)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 115)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 116)
        Me.GroupBox1.TabIndex = 3009
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Difference (Elements)"
        '
        'tb2S
        '
        Me.tb2S.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2S.Location = New System.Drawing.Point(84, 84)
        Me.tb2S.Name = "tb2S"
        Me.tb2S.ReadOnly = True
        Me.tb2S.Size = New System.Drawing.Size(101, 23)
        Me.tb2S.TabIndex = 3023
        '
        'tb2Mi
        '
        Me.tb2Mi.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2Mi.Location = New System.Drawing.Point(399, 52)
        Me.tb2Mi.Name = "tb2Mi"
        Me.tb2Mi.ReadOnly = True
        Me.tb2Mi.Size = New System.Drawing.Size(92, 23)
        Me.tb2Mi.TabIndex = 3021
        '
        'tb2H
        '
        Me.tb2H.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2H.Location = New System.Drawing.Point(242, 52)
        Me.tb2H.Name = "tb2H"
        Me.tb2H.ReadOnly = True
        Me.tb2H.Size = New System.Drawing.Size(77, 23)
        Me.tb2H.TabIndex = 3019
        '
        'tb2D
        '
        Me.tb2D.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2D.Location = New System.Drawing.Point(84, 52)
        Me.tb2D.Name = "tb2D"
        Me.tb2D.ReadOnly = True
        Me.tb2D.Size = New System.Drawing.Size(81, 23)
        Me.tb2D.TabIndex = 3017
        '
        'tb2W
        '
        Me.tb2W.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2W.Location = New System.Drawing.Point(399, 20)
        Me.tb2W.Name = "tb2W"
        Me.tb2W.ReadOnly = True
        Me.tb2W.Size = New System.Drawing.Size(92, 23)
        Me.tb2W.TabIndex = 3015
        '
        'tb2Mo
        '
        Me.tb2Mo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2Mo.Location = New System.Drawing.Point(242, 20)
        Me.tb2Mo.Name = "tb2Mo"
        Me.tb2Mo.ReadOnly = True
        Me.tb2Mo.Size = New System.Drawing.Size(77, 23)
        Me.tb2Mo.TabIndex = 3013
        '
        'tb2Y
        '
        Me.tb2Y.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2Y.Location = New System.Drawing.Point(84, 20)
        Me.tb2Y.Name = "tb2Y"
        Me.tb2Y.ReadOnly = True
        Me.tb2Y.Size = New System.Drawing.Size(81, 23)
        Me.tb2Y.TabIndex = 3011
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 87)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 16)
        Me.Label5.TabIndex = 3022
        Me.Label5.Text = "Second(s)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(328, 55)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 16)
        Me.Label6.TabIndex = 3020
        Me.Label6.Text = "Minute(s)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(182, 55)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 16)
        Me.Label7.TabIndex = 3018
        Me.Label7.Text = "Hour(s)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(30, 55)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 16)
        Me.Label8.TabIndex = 3016
        Me.Label8.Text = "Day(s)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(334, 23)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 16)
        Me.Label11.TabIndex = 3014
        Me.Label11.Text = "Week(s)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(174, 23)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 16)
        Me.Label12.TabIndex = 3012
        Me.Label12.Text = "Month(s)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(25, 23)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 16)
        Me.Label13.TabIndex = 3010
        Me.Label13.Text = "Year(s)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 44)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 16)
        Me.Label4.TabIndex = 3003
        Me.Label4.Text = "To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 16)
        Me.Label1.TabIndex = 3000
        Me.Label1.Text = "From"
        '
        'dtp2TimeTo
        '
        Me.dtp2TimeTo.CustomFormat = "HH:mm:ss"
        Me.dtp2TimeTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp2TimeTo.Location = New System.Drawing.Point(378, 41)
        Me.dtp2TimeTo.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp2TimeTo.Name = "dtp2TimeTo"
        Me.dtp2TimeTo.ShowUpDown = True
        Me.dtp2TimeTo.Size = New System.Drawing.Size(131, 23)
        Me.dtp2TimeTo.TabIndex = 3005
        '
        'dtp2DateTo
        '
        Me.dtp2DateTo.CustomFormat = ""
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
        Me.dtp2TimeFrom.Location = New System.Drawing.Point(378, 9)
        Me.dtp2TimeFrom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp2TimeFrom.Name = "dtp2TimeFrom"
        Me.dtp2TimeFrom.ShowUpDown = True
        Me.dtp2TimeFrom.Size = New System.Drawing.Size(131, 23)
        Me.dtp2TimeFrom.TabIndex = 3002
        '
        'dtp2DateFrom
        '
        Me.dtp2DateFrom.CustomFormat = ""
        Me.dtp2DateFrom.Location = New System.Drawing.Point(56, 9)
        Me.dtp2DateFrom.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp2DateFrom.Name = "dtp2DateFrom"
        Me.dtp2DateFrom.Size = New System.Drawing.Size(313, 23)
        Me.dtp2DateFrom.TabIndex = 3001
        '
        'p3
        '
        Me.p3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p3.Controls.Add(Me.Label46)
        Me.p3.Controls.Add(Me.tb3Weekends)
        Me.p3.Controls.Add(Me.Label25)
        Me.p3.Controls.Add(Me.tb3Weekdays)
        Me.p3.Controls.Add(Me.Label15)
        Me.p3.Controls.Add(Me.GroupBox2)
        Me.p3.Controls.Add(Me.Label23)
        Me.p3.Controls.Add(Me.Label24)
        Me.p3.Controls.Add(Me.dtp3To)
        Me.p3.Controls.Add(Me.dtp3From)
        Me.p3.Location = New System.Drawing.Point(1000, 1000)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(546, 176)
        Me.p3.TabIndex = 3999
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(-228, 41)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(1000, 1)
        Me.Label46.TabIndex = 5024
        '
        'tb3Weekends
        '
        Me.tb3Weekends.Location = New System.Drawing.Point(353, 51)
        Me.tb3Weekends.Name = "tb3Weekends"
        Me.tb3Weekends.ReadOnly = True
        Me.tb3Weekends.Size = New System.Drawing.Size(184, 23)
        Me.tb3Weekends.TabIndex = 4007
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(277, 54)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 16)
        Me.Label25.TabIndex = 4006
        Me.Label25.Text = "Weekends"
        '
        'tb3Weekdays
        '
        Me.tb3Weekdays.Location = New System.Drawing.Point(84, 51)
        Me.tb3Weekdays.Name = "tb3Weekdays"
        Me.tb3Weekdays.ReadOnly = True
        Me.tb3Weekdays.Size = New System.Drawing.Size(184, 23)
        Me.tb3Weekdays.TabIndex = 4005
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(9, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 16)
        Me.Label15.TabIndex = 4004
        Me.Label15.Text = "Weekdays"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tb3Sat)
        Me.GroupBox2.Controls.Add(Me.tb3Fri)
        Me.GroupBox2.Controls.Add(Me.tb3Thur)
        Me.GroupBox2.Controls.Add(Me.tb3Wed)
        Me.GroupBox2.Controls.Add(Me.tb3Tues)
        Me.GroupBox2.Controls.Add(Me.tb3Mon)
        Me.GroupBox2.Controls.Add(Me.tb3Sun)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 83)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(528, 84)
        Me.GroupBox2.TabIndex = 4008
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Days of Week"
        '
        'tb3Sat
        '
        Me.tb3Sat.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3Sat.Location = New System.Drawing.Point(316, 52)
        Me.tb3Sat.Name = "tb3Sat"
        Me.tb3Sat.ReadOnly = True
        Me.tb3Sat.Size = New System.Drawing.Size(203, 23)
        Me.tb3Sat.TabIndex = 4022
        '
        'tb3Fri
        '
        Me.tb3Fri.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3Fri.Location = New System.Drawing.Point(185, 52)
        Me.tb3Fri.Name = "tb3Fri"
        Me.tb3Fri.ReadOnly = True
        Me.tb3Fri.Size = New System.Drawing.Size(73, 23)
        Me.tb3Fri.TabIndex = 4020
        '
        'tb3Thur
        '
        Me.tb3Thur.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3Thur.Location = New System.Drawing.Point(57, 52)
        Me.tb3Thur.Name = "tb3Thur"
        Me.tb3Thur.ReadOnly = True
        Me.tb3Thur.Size = New System.Drawing.Size(74, 23)
        Me.tb3Thur.TabIndex = 4018
        '
        'tb3Wed
        '
        Me.tb3Wed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3Wed.Location = New System.Drawing.Point(446, 20)
        Me.tb3Wed.Name = "tb3Wed"
        Me.tb3Wed.ReadOnly = True
        Me.tb3Wed.Size = New System.Drawing.Size(73, 23)
        Me.tb3Wed.TabIndex = 4016
        '
        'tb3Tues
        '
        Me.tb3Tues.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3Tues.Location = New System.Drawing.Point(316, 20)
        Me.tb3Tues.Name = "tb3Tues"
        Me.tb3Tues.ReadOnly = True
        Me.tb3Tues.Size = New System.Drawing.Size(74, 23)
        Me.tb3Tues.TabIndex = 4014
        '
        'tb3Mon
        '
        Me.tb3Mon.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3Mon.Location = New System.Drawing.Point(185, 20)
        Me.tb3Mon.Name = "tb3Mon"
        Me.tb3Mon.ReadOnly = True
        Me.tb3Mon.Size = New System.Drawing.Size(73, 23)
        Me.tb3Mon.TabIndex = 4012
        '
        'tb3Sun
        '
        Me.tb3Sun.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb3Sun.Location = New System.Drawing.Point(57, 20)
        Me.tb3Sun.Name = "tb3Sun"
        Me.tb3Sun.ReadOnly = True
        Me.tb3Sun.Size = New System.Drawing.Size(74, 23)
        Me.tb3Sun.TabIndex = 4010
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(276, 55)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 16)
        Me.Label16.TabIndex = 4021
        Me.Label16.Text = "Sat."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(149, 55)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 16)
        Me.Label17.TabIndex = 4019
        Me.Label17.Text = "Fri."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 55)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 16)
        Me.Label18.TabIndex = 4017
        Me.Label18.Text = "Thur."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(399, 23)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 16)
        Me.Label19.TabIndex = 4015
        Me.Label19.Text = "Wed."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(267, 23)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 16)
        Me.Label20.TabIndex = 4013
        Me.Label20.Text = "Tues."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(140, 23)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 16)
        Me.Label21.TabIndex = 4011
        Me.Label21.Text = "Mon."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(14, 23)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 16)
        Me.Label22.TabIndex = 4009
        Me.Label22.Text = "Sun."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(285, 12)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 16)
        Me.Label23.TabIndex = 4002
        Me.Label23.Text = "To"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 12)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(38, 16)
        Me.Label24.TabIndex = 4000
        Me.Label24.Text = "From"
        '
        'dtp3To
        '
        Me.dtp3To.CustomFormat = ""
        Me.dtp3To.Location = New System.Drawing.Point(317, 9)
        Me.dtp3To.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp3To.Name = "dtp3To"
        Me.dtp3To.Size = New System.Drawing.Size(220, 23)
        Me.dtp3To.TabIndex = 4003
        '
        'dtp3From
        '
        Me.dtp3From.CustomFormat = ""
        Me.dtp3From.Location = New System.Drawing.Point(56, 9)
        Me.dtp3From.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp3From.Name = "dtp3From"
        Me.dtp3From.Size = New System.Drawing.Size(220, 23)
        Me.dtp3From.TabIndex = 4001
        '
        'p5
        '
        Me.p5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p5.Controls.Add(Me.Label29)
        Me.p5.Controls.Add(Me.dtp5)
        Me.p5.Controls.Add(Me.Label28)
        Me.p5.Controls.Add(Me.Label27)
        Me.p5.Controls.Add(Me.nud5S)
        Me.p5.Controls.Add(Me.nud5D)
        Me.p5.Controls.Add(Me.Label26)
        Me.p5.Location = New System.Drawing.Point(1000, 1000)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(629, 146)
        Me.p5.TabIndex = 5999
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(351, 117)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 16)
        Me.Label29.TabIndex = 6005
        Me.Label29.Text = "Date"
        '
        'dtp5
        '
        Me.dtp5.CustomFormat = ""
        Me.dtp5.Location = New System.Drawing.Point(394, 114)
        Me.dtp5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.dtp5.MinDate = New Date(1970, 1, 1, 0, 0, 0, 0)
        Me.dtp5.Name = "dtp5"
        Me.dtp5.Size = New System.Drawing.Size(226, 23)
        Me.dtp5.TabIndex = 6006
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(151, 117)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(66, 16)
        Me.Label28.TabIndex = 6003
        Me.Label28.Text = "Second(s)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 117)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 16)
        Me.Label27.TabIndex = 6001
        Me.Label27.Text = "Day(s)"
        '
        'nud5S
        '
        Me.nud5S.Location = New System.Drawing.Point(226, 114)
        Me.nud5S.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud5S.Maximum = New Decimal(New Integer() {-27121664, 58, 0, 0})
        Me.nud5S.Name = "nud5S"
        Me.nud5S.Size = New System.Drawing.Size(116, 23)
        Me.nud5S.TabIndex = 6004
        Me.nud5S.ThousandsSeparator = True
        '
        'nud5D
        '
        Me.nud5D.Location = New System.Drawing.Point(63, 114)
        Me.nud5D.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.nud5D.Maximum = New Decimal(New Integer() {2932592, 0, 0, 0})
        Me.nud5D.Name = "nud5D"
        Me.nud5D.Size = New System.Drawing.Size(79, 23)
        Me.nud5D.TabIndex = 6002
        Me.nud5D.ThousandsSeparator = True
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(9, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(611, 96)
        Me.Label26.TabIndex = 6000
        Me.Label26.Text = resources.GetString("Label26.Text")
        '
        'p4
        '
        Me.p4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.p4.Controls.Add(Me.Label37)
        Me.p4.Controls.Add(Me.Label38)
        Me.p4.Controls.Add(Me.Label39)
        Me.p4.Controls.Add(Me.Label40)
        Me.p4.Controls.Add(Me.Label41)
        Me.p4.Controls.Add(Me.Label42)
        Me.p4.Controls.Add(Me.Label43)
        Me.p4.Controls.Add(Me.Label30)
        Me.p4.Controls.Add(Me.nud4S)
        Me.p4.Controls.Add(Me.Label31)
        Me.p4.Controls.Add(Me.nud4Mi)
        Me.p4.Controls.Add(Me.Label32)
        Me.p4.Controls.Add(Me.nud4H)
        Me.p4.Controls.Add(Me.Label33)
        Me.p4.Controls.Add(Me.nud4D)
        Me.p4.Controls.Add(Me.l4W)
        Me.p4.Controls.Add(Me.nud4W)
        Me.p4.Controls.Add(Me.Label35)
        Me.p4.Controls.Add(Me.nud4Mo)
        Me.p4.Controls.Add(Me.Label36)
        Me.p4.Controls.Add(Me.nud4Y)
        Me.p4.Location = New System.Drawing.Point(1000, 1000)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(652, 211)
        Me.p4.TabIndex = 4999
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(-1, 105)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(1000, 1)
        Me.Label34.TabIndex = 5021
        '
        'b4S
        '
        Me.b4S.FlatAppearance.BorderSize = 0
        Me.b4S.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4S.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4S.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4S.Image = Global.My.Resources.Resources.reset16
        Me.b4S.Location = New System.Drawing.Point(630, 73)
        Me.b4S.Name = "b4S"
        Me.b4S.Size = New System.Drawing.Size(22, 22)
        Me.b4S.TabIndex = 5020
        Me.tt.SetToolTip(Me.b4S, "Resets [Second(s)] to 0.")
        Me.b4S.UseVisualStyleBackColor = True
        '
        'b4Mi
        '
        Me.b4Mi.FlatAppearance.BorderSize = 0
        Me.b4Mi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4Mi.Image = Global.My.Resources.Resources.reset16
        Me.b4Mi.Location = New System.Drawing.Point(630, 41)
        Me.b4Mi.Name = "b4Mi"
        Me.b4Mi.Size = New System.Drawing.Size(22, 22)
        Me.b4Mi.TabIndex = 5017
        Me.tt.SetToolTip(Me.b4Mi, "Resets [Minute(s)] to 0.")
        Me.b4Mi.UseVisualStyleBackColor = True
        '
        'b4H
        '
        Me.b4H.FlatAppearance.BorderSize = 0
        Me.b4H.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4H.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4H.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4H.Image = Global.My.Resources.Resources.reset16
        Me.b4H.Location = New System.Drawing.Point(401, 41)
        Me.b4H.Name = "b4H"
        Me.b4H.Size = New System.Drawing.Size(22, 22)
        Me.b4H.TabIndex = 5014
        Me.tt.SetToolTip(Me.b4H, "Resets [Hour(s)] to 0.")
        Me.b4H.UseVisualStyleBackColor = True
        '
        'b4D
        '
        Me.b4D.FlatAppearance.BorderSize = 0
        Me.b4D.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4D.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4D.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4D.Image = Global.My.Resources.Resources.reset16
        Me.b4D.Location = New System.Drawing.Point(187, 41)
        Me.b4D.Name = "b4D"
        Me.b4D.Size = New System.Drawing.Size(22, 22)
        Me.b4D.TabIndex = 5011
        Me.tt.SetToolTip(Me.b4D, "Resets [Day(s)] to 0.")
        Me.b4D.UseVisualStyleBackColor = True
        '
        'b4W
        '
        Me.b4W.FlatAppearance.BorderSize = 0
        Me.b4W.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4W.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4W.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4W.Image = Global.My.Resources.Resources.reset16
        Me.b4W.Location = New System.Drawing.Point(630, 9)
        Me.b4W.Name = "b4W"
        Me.b4W.Size = New System.Drawing.Size(22, 22)
        Me.b4W.TabIndex = 5008
        Me.tt.SetToolTip(Me.b4W, "Resets [Week(s)] to 0.")
        Me.b4W.UseVisualStyleBackColor = True
        '
        'b4Mo
        '
        Me.b4Mo.FlatAppearance.BorderSize = 0
        Me.b4Mo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Mo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4Mo.Image = Global.My.Resources.Resources.reset16
        Me.b4Mo.Location = New System.Drawing.Point(401, 9)
        Me.b4Mo.Name = "b4Mo"
        Me.b4Mo.Size = New System.Drawing.Size(22, 22)
        Me.b4Mo.TabIndex = 5005
        Me.tt.SetToolTip(Me.b4Mo, "Resets [Month(s)] to 0.")
        Me.b4Mo.UseVisualStyleBackColor = True
        '
        'b4Y
        '
        Me.b4Y.FlatAppearance.BorderSize = 0
        Me.b4Y.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Y.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4Y.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4Y.Image = Global.My.Resources.Resources.reset16
        Me.b4Y.Location = New System.Drawing.Point(187, 9)
        Me.b4Y.Name = "b4Y"
        Me.b4Y.Size = New System.Drawing.Size(22, 22)
        Me.b4Y.TabIndex = 5002
        Me.tt.SetToolTip(Me.b4Y, "Resets [Year(s)] to 0.")
        Me.b4Y.UseVisualStyleBackColor = True
        '
        'tb4S
        '
        Me.tb4S.Location = New System.Drawing.Point(84, 179)
        Me.tb4S.Name = "tb4S"
        Me.tb4S.ReadOnly = True
        Me.tb4S.Size = New System.Drawing.Size(559, 23)
        Me.tb4S.TabIndex = 5035
        '
        'tb4Mi
        '
        Me.tb4Mi.Location = New System.Drawing.Point(509, 147)
        Me.tb4Mi.Name = "tb4Mi"
        Me.tb4Mi.ReadOnly = True
        Me.tb4Mi.Size = New System.Drawing.Size(134, 23)
        Me.tb4Mi.TabIndex = 5033
        '
        'tb4H
        '
        Me.tb4H.Location = New System.Drawing.Point(295, 147)
        Me.tb4H.Name = "tb4H"
        Me.tb4H.ReadOnly = True
        Me.tb4H.Size = New System.Drawing.Size(134, 23)
        Me.tb4H.TabIndex = 5031
        '
        'tb4D
        '
        Me.tb4D.Location = New System.Drawing.Point(84, 147)
        Me.tb4D.Name = "tb4D"
        Me.tb4D.ReadOnly = True
        Me.tb4D.Size = New System.Drawing.Size(134, 23)
        Me.tb4D.TabIndex = 5029
        '
        'tb4W
        '
        Me.tb4W.Location = New System.Drawing.Point(509, 115)
        Me.tb4W.Name = "tb4W"
        Me.tb4W.ReadOnly = True
        Me.tb4W.Size = New System.Drawing.Size(134, 23)
        Me.tb4W.TabIndex = 5027
        '
        'tb4Mo
        '
        Me.tb4Mo.Location = New System.Drawing.Point(295, 115)
        Me.tb4Mo.Name = "tb4Mo"
        Me.tb4Mo.ReadOnly = True
        Me.tb4Mo.Size = New System.Drawing.Size(134, 23)
        Me.tb4Mo.TabIndex = 5025
        '
        'tb4Y
        '
        Me.tb4Y.Location = New System.Drawing.Point(84, 115)
        Me.tb4Y.Name = "tb4Y"
        Me.tb4Y.ReadOnly = True
        Me.tb4Y.Size = New System.Drawing.Size(134, 23)
        Me.tb4Y.TabIndex = 5023
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(9, 182)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 16)
        Me.Label37.TabIndex = 5034
        Me.Label37.Text = "Second(s)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(438, 150)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 16)
        Me.Label38.TabIndex = 5032
        Me.Label38.Text = "Minute(s)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(235, 150)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(51, 16)
        Me.Label39.TabIndex = 5030
        Me.Label39.Text = "Hour(s)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(30, 150)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(45, 16)
        Me.Label40.TabIndex = 5028
        Me.Label40.Text = "Day(s)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(444, 118)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 16)
        Me.Label41.TabIndex = 5026
        Me.Label41.Text = "Week(s)"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(227, 118)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(59, 16)
        Me.Label42.TabIndex = 5024
        Me.Label42.Text = "Month(s)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(25, 118)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 16)
        Me.Label43.TabIndex = 5022
        Me.Label43.Text = "Year(s)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(9, 76)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 16)
        Me.Label30.TabIndex = 5018
        Me.Label30.Text = "Second(s)"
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
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(432, 44)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(62, 16)
        Me.Label31.TabIndex = 5015
        Me.Label31.Text = "Minute(s)"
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
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(226, 44)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 16)
        Me.Label32.TabIndex = 5012
        Me.Label32.Text = "Hour(s)"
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
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(30, 44)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(45, 16)
        Me.Label33.TabIndex = 5009
        Me.Label33.Text = "Day(s)"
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
        'l4W
        '
        Me.l4W.AutoSize = True
        Me.l4W.Location = New System.Drawing.Point(438, 12)
        Me.l4W.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.l4W.Name = "l4W"
        Me.l4W.Size = New System.Drawing.Size(56, 16)
        Me.l4W.TabIndex = 5006
        Me.l4W.Text = "Week(s)"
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
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(218, 12)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(59, 16)
        Me.Label35.TabIndex = 5003
        Me.Label35.Text = "Month(s)"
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
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(25, 12)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 16)
        Me.Label36.TabIndex = 5000
        Me.Label36.Text = "Year(s)"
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
        Me.tsmiLBuy.Name = "tsmiLBuy"
        Me.tsmiLBuy.Size = New System.Drawing.Size(180, 22)
        Me.tsmiLBuy.Text = "Purchase License"
        '
        'tsmiLInput
        '
        Me.tsmiLInput.Name = "tsmiLInput"
        Me.tsmiLInput.Size = New System.Drawing.Size(180, 22)
        Me.tsmiLInput.Text = "Input License Key"
        '
        'tsmiLRetrieve
        '
        Me.tsmiLRetrieve.Name = "tsmiLRetrieve"
        Me.tsmiLRetrieve.Size = New System.Drawing.Size(180, 22)
        Me.tsmiLRetrieve.Text = "Retrieve License Key"
        '
        'cmsHelp
        '
        Me.cmsHelp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHHelp, Me.tsmiHSupport, Me.ToolStripSeparator1, Me.tsmiHHome, Me.ToolStripSeparator3, Me.tsmiHLatest, Me.tsmiHRecommend, Me.ToolStripSeparator2, Me.tsmiHFB, Me.tsmiHTwitter, Me.tsmiHGP, Me.ToolStripSeparator4, Me.tsmiHAbout})
        Me.cmsHelp.Name = "cms"
        Me.cmsHelp.Size = New System.Drawing.Size(245, 226)
        '
        'tsmiHHelp
        '
        Me.tsmiHHelp.Name = "tsmiHHelp"
        Me.tsmiHHelp.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHHelp.Text = "Online Help"
        '
        'tsmiHSupport
        '
        Me.tsmiHSupport.Name = "tsmiHSupport"
        Me.tsmiHSupport.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHSupport.Text = "Request Support"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(241, 6)
        '
        'tsmiHHome
        '
        Me.tsmiHHome.Name = "tsmiHHome"
        Me.tsmiHHome.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHHome.Text = "Home Page"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(241, 6)
        '
        'tsmiHLatest
        '
        Me.tsmiHLatest.Name = "tsmiHLatest"
        Me.tsmiHLatest.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHLatest.Text = "Check Latest Version"
        '
        'tsmiHRecommend
        '
        Me.tsmiHRecommend.Name = "tsmiHRecommend"
        Me.tsmiHRecommend.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHRecommend.Text = "Recommend to Friends"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(241, 6)
        '
        'tsmiHAbout
        '
        Me.tsmiHAbout.Name = "tsmiHAbout"
        Me.tsmiHAbout.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHAbout.Text = "About Time and Date Calculator"
        '
        'lProgress
        '
        Me.lProgress.AutoSize = True
        Me.lProgress.BackColor = System.Drawing.Color.Maroon
        Me.lProgress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lProgress.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProgress.ForeColor = System.Drawing.Color.Lime
        Me.lProgress.Location = New System.Drawing.Point(1000, 1000)
        Me.lProgress.Name = "lProgress"
        Me.lProgress.Size = New System.Drawing.Size(311, 35)
        Me.lProgress.TabIndex = 6000
        Me.lProgress.Text = "Testing, please wait..."
        Me.lProgress.Visible = False
        '
        'tsmiHFB
        '
        Me.tsmiHFB.Name = "tsmiHFB"
        Me.tsmiHFB.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHFB.Text = "Find Us on facebook"
        '
        'tsmiHTwitter
        '
        Me.tsmiHTwitter.Name = "tsmiHTwitter"
        Me.tsmiHTwitter.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHTwitter.Text = "Find Us on Twitter"
        '
        'tsmiHGP
        '
        Me.tsmiHGP.Name = "tsmiHGP"
        Me.tsmiHGP.Size = New System.Drawing.Size(244, 22)
        Me.tsmiHGP.Text = "Find Us on Google+"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(241, 6)
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(609, 288)
        Me.Controls.Add(Me.lProgress)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.pModules)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Time and Date Calculator"
        Me.pModules.ResumeLayout(False)
        Me.pModules.PerformLayout()
        Me.p1.ResumeLayout(False)
        Me.p1.PerformLayout()
        CType(Me.nud1S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1Mi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1Mo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud1Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p2.ResumeLayout(False)
        Me.p2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.p3.ResumeLayout(False)
        Me.p3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
