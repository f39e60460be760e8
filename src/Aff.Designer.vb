Partial Friend Class Aff
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aff))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command8 = New System.Windows.Forms.Button
        Me.Command7 = New System.Windows.Forms.Button
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.anpr = New System.Windows.Forms.TextBox
        Me.Command4 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.anrs = New System.Windows.Forms.TextBox
        Me.Dt = New System.Windows.Forms.Button
        Me.Command6 = New System.Windows.Forms.Button
        Me.geolatactu = New System.Windows.Forms.TextBox
        Me.geolonactu = New System.Windows.Forms.TextBox
        Me.geolat = New System.Windows.Forms.TextBox
        Me.geolon = New System.Windows.Forms.TextBox
        Me.minute_Renamed = New System.Windows.Forms.TextBox
        Me.hour_Renamed = New System.Windows.Forms.TextBox
        Me.Year_Renamed = New System.Windows.Forms.TextBox
        Me.Month_Renamed = New System.Windows.Forms.TextBox
        Me.Day_Renamed = New System.Windows.Forms.TextBox
        Me.EnregTxt = New System.Windows.Forms.Button
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.tt = New System.Windows.Forms.TextBox
        Me.Picture2 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me._Label11_12 = New System.Windows.Forms.Label
        Me._Label11_13 = New System.Windows.Forms.Label
        Me._Label11_14 = New System.Windows.Forms.Label
        Me._Label11_15 = New System.Windows.Forms.Label
        Me._Label11_16 = New System.Windows.Forms.Label
        Me._Label11_17 = New System.Windows.Forms.Label
        Me._Label11_18 = New System.Windows.Forms.Label
        Me._Label11_19 = New System.Windows.Forms.Label
        Me._Label11_20 = New System.Windows.Forms.Label
        Me._Label11_21 = New System.Windows.Forms.Label
        Me._Label11_22 = New System.Windows.Forms.Label
        Me._Label11_23 = New System.Windows.Forms.Label
        Me._Label13_12 = New System.Windows.Forms.Label
        Me._Label13_13 = New System.Windows.Forms.Label
        Me._Label13_14 = New System.Windows.Forms.Label
        Me._Label13_15 = New System.Windows.Forms.Label
        Me._Label13_17 = New System.Windows.Forms.Label
        Me._Label13_18 = New System.Windows.Forms.Label
        Me._Label13_19 = New System.Windows.Forms.Label
        Me._Label13_20 = New System.Windows.Forms.Label
        Me._Label13_21 = New System.Windows.Forms.Label
        Me._Label13_22 = New System.Windows.Forms.Label
        Me._Label13_23 = New System.Windows.Forms.Label
        Me._AffRecap_12 = New System.Windows.Forms.Label
        Me._AffRecap_13 = New System.Windows.Forms.Label
        Me._AffRecap_14 = New System.Windows.Forms.Label
        Me._AffRecap_15 = New System.Windows.Forms.Label
        Me._AffRecap_16 = New System.Windows.Forms.Label
        Me._AffRecap_17 = New System.Windows.Forms.Label
        Me._AffRecap_18 = New System.Windows.Forms.Label
        Me._AffRecap_19 = New System.Windows.Forms.Label
        Me._AffRecap_20 = New System.Windows.Forms.Label
        Me._AffRecap_21 = New System.Windows.Forms.Label
        Me._AffRecap_22 = New System.Windows.Forms.Label
        Me._AffRecap_23 = New System.Windows.Forms.Label
        Me._Label14_12 = New System.Windows.Forms.Label
        Me._Label14_13 = New System.Windows.Forms.Label
        Me._Label14_14 = New System.Windows.Forms.Label
        Me._Label14_15 = New System.Windows.Forms.Label
        Me._Label14_16 = New System.Windows.Forms.Label
        Me._Label14_17 = New System.Windows.Forms.Label
        Me._Label14_18 = New System.Windows.Forms.Label
        Me._Label14_19 = New System.Windows.Forms.Label
        Me._Label14_20 = New System.Windows.Forms.Label
        Me._Label14_21 = New System.Windows.Forms.Label
        Me._Label14_22 = New System.Windows.Forms.Label
        Me._Label14_23 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me._Label13_16 = New System.Windows.Forms.Label
        Me.TextProg4 = New System.Windows.Forms.TextBox
        Me.TextProg3 = New System.Windows.Forms.TextBox
        Me.TextProg2 = New System.Windows.Forms.TextBox
        Me.TextProg1 = New System.Windows.Forms.TextBox
        Me.TextProg = New System.Windows.Forms.TextBox
        Me.Picture3 = New System.Windows.Forms.PictureBox
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me._Label11_0 = New System.Windows.Forms.Label
        Me._Label11_1 = New System.Windows.Forms.Label
        Me._Label11_2 = New System.Windows.Forms.Label
        Me._Label11_3 = New System.Windows.Forms.Label
        Me._Label11_4 = New System.Windows.Forms.Label
        Me._Label11_5 = New System.Windows.Forms.Label
        Me._Label11_6 = New System.Windows.Forms.Label
        Me._Label11_7 = New System.Windows.Forms.Label
        Me._Label11_8 = New System.Windows.Forms.Label
        Me._Label11_9 = New System.Windows.Forms.Label
        Me._Label11_10 = New System.Windows.Forms.Label
        Me._Label11_11 = New System.Windows.Forms.Label
        Me._AffRecap_1 = New System.Windows.Forms.Label
        Me._AffRecap_3 = New System.Windows.Forms.Label
        Me._AffRecap_5 = New System.Windows.Forms.Label
        Me._AffRecap_7 = New System.Windows.Forms.Label
        Me._AffRecap_9 = New System.Windows.Forms.Label
        Me._AffRecap_11 = New System.Windows.Forms.Label
        Me._Label13_0 = New System.Windows.Forms.Label
        Me._Label13_1 = New System.Windows.Forms.Label
        Me._Label13_2 = New System.Windows.Forms.Label
        Me._Label13_3 = New System.Windows.Forms.Label
        Me._Label13_4 = New System.Windows.Forms.Label
        Me._Label13_5 = New System.Windows.Forms.Label
        Me._Label13_6 = New System.Windows.Forms.Label
        Me._Label13_7 = New System.Windows.Forms.Label
        Me._Label13_8 = New System.Windows.Forms.Label
        Me._Label13_9 = New System.Windows.Forms.Label
        Me._Label13_10 = New System.Windows.Forms.Label
        Me._Label13_11 = New System.Windows.Forms.Label
        Me._Label14_1 = New System.Windows.Forms.Label
        Me._Label14_3 = New System.Windows.Forms.Label
        Me._Label14_5 = New System.Windows.Forms.Label
        Me._Label14_7 = New System.Windows.Forms.Label
        Me._Label14_9 = New System.Windows.Forms.Label
        Me._Label14_11 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me._AffRecap_2 = New System.Windows.Forms.Label
        Me._AffRecap_4 = New System.Windows.Forms.Label
        Me._AffRecap_6 = New System.Windows.Forms.Label
        Me._AffRecap_8 = New System.Windows.Forms.Label
        Me._AffRecap_10 = New System.Windows.Forms.Label
        Me._Label14_0 = New System.Windows.Forms.Label
        Me._Label14_2 = New System.Windows.Forms.Label
        Me._Label14_4 = New System.Windows.Forms.Label
        Me._Label14_6 = New System.Windows.Forms.Label
        Me._Label14_8 = New System.Windows.Forms.Label
        Me._Label14_10 = New System.Windows.Forms.Label
        Me._AffRecap_0 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabEt = New System.Windows.Forms.Label
        Me.Labeltt = New System.Windows.Forms.Label
        Me.AffRecap = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label13 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Out = New System.Windows.Forms.PictureBox
        Me.Calend = New System.Windows.Forms.MonthCalendar
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Synast = New System.Windows.Forms.Button
        Me.Label32 = New System.Windows.Forms.Label
        Me.Picture2.SuspendLayout()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Picture1.SuspendLayout()
        CType(Me.AffRecap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Out, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.SystemColors.Control
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Command8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(1028, 9)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(65, 19)
        Me.Command8.TabIndex = 159
        Me.Command8.Text = "Dignités"
        Me.Command8.UseCompatibleTextRendering = True
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.SystemColors.Control
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Command7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(1099, 9)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(65, 19)
        Me.Command7.TabIndex = 158
        Me.Command7.Text = "A propos"
        Me.Command7.UseCompatibleTextRendering = True
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("HamburgSymbols", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text3.Location = New System.Drawing.Point(727, 411)
        Me.Text3.MaxLength = 0
        Me.Text3.Multiline = True
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text3.Size = New System.Drawing.Size(170, 169)
        Me.Text3.TabIndex = 155
        Me.Text3.Text = "Text3"
        Me.Text3.Visible = False
        '
        'anpr
        '
        Me.anpr.AcceptsReturn = True
        Me.anpr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.anpr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anpr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.anpr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anpr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.anpr.Location = New System.Drawing.Point(568, 9)
        Me.anpr.MaxLength = 0
        Me.anpr.Name = "anpr"
        Me.anpr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.anpr.Size = New System.Drawing.Size(49, 21)
        Me.anpr.TabIndex = 152
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Command4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(140, 10)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(65, 19)
        Me.Command4.TabIndex = 150
        Me.Command4.Text = "Quitter"
        Me.Command4.UseCompatibleTextRendering = True
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Command2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(284, 10)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(65, 19)
        Me.Command2.TabIndex = 148
        Me.Command2.Text = "Transits"
        Me.Command2.UseCompatibleTextRendering = True
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Command1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(212, 10)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(65, 19)
        Me.Command1.TabIndex = 147
        Me.Command1.Text = "Natal"
        Me.Command1.UseCompatibleTextRendering = True
        Me.Command1.UseVisualStyleBackColor = False
        '
        'anrs
        '
        Me.anrs.AcceptsReturn = True
        Me.anrs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.anrs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.anrs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.anrs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anrs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.anrs.Location = New System.Drawing.Point(427, 9)
        Me.anrs.MaxLength = 0
        Me.anrs.Name = "anrs"
        Me.anrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.anrs.Size = New System.Drawing.Size(49, 21)
        Me.anrs.TabIndex = 146
        '
        'Dt
        '
        Me.Dt.BackColor = System.Drawing.SystemColors.Control
        Me.Dt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dt.Enabled = False
        Me.Dt.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Dt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dt.Location = New System.Drawing.Point(630, 9)
        Me.Dt.Name = "Dt"
        Me.Dt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Dt.Size = New System.Drawing.Size(65, 19)
        Me.Dt.TabIndex = 145
        Me.Dt.Text = "Dates Tr."
        Me.Dt.UseCompatibleTextRendering = True
        Me.Dt.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.SystemColors.Control
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Command6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Command6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Location = New System.Drawing.Point(10, 10)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(121, 19)
        Me.Command6.TabIndex = 144
        Me.Command6.Text = "Saisie d'un Thème"
        Me.Command6.UseCompatibleTextRendering = True
        Me.Command6.UseVisualStyleBackColor = False
        '
        'geolatactu
        '
        Me.geolatactu.AcceptsReturn = True
        Me.geolatactu.BackColor = System.Drawing.Color.DimGray
        Me.geolatactu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.geolatactu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.geolatactu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.geolatactu.ForeColor = System.Drawing.Color.White
        Me.geolatactu.Location = New System.Drawing.Point(387, 55)
        Me.geolatactu.MaxLength = 0
        Me.geolatactu.Name = "geolatactu"
        Me.geolatactu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.geolatactu.Size = New System.Drawing.Size(41, 14)
        Me.geolatactu.TabIndex = 132
        '
        'geolonactu
        '
        Me.geolonactu.AcceptsReturn = True
        Me.geolonactu.BackColor = System.Drawing.Color.DimGray
        Me.geolonactu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.geolonactu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.geolonactu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.geolonactu.ForeColor = System.Drawing.Color.White
        Me.geolonactu.Location = New System.Drawing.Point(339, 55)
        Me.geolonactu.MaxLength = 0
        Me.geolonactu.Name = "geolonactu"
        Me.geolonactu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.geolonactu.Size = New System.Drawing.Size(41, 14)
        Me.geolonactu.TabIndex = 131
        '
        'geolat
        '
        Me.geolat.AcceptsReturn = True
        Me.geolat.BackColor = System.Drawing.Color.DimGray
        Me.geolat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.geolat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.geolat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.geolat.ForeColor = System.Drawing.Color.White
        Me.geolat.Location = New System.Drawing.Point(283, 55)
        Me.geolat.MaxLength = 0
        Me.geolat.Name = "geolat"
        Me.geolat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.geolat.Size = New System.Drawing.Size(41, 14)
        Me.geolat.TabIndex = 130
        '
        'geolon
        '
        Me.geolon.AcceptsReturn = True
        Me.geolon.BackColor = System.Drawing.Color.DimGray
        Me.geolon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.geolon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.geolon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.geolon.ForeColor = System.Drawing.Color.White
        Me.geolon.Location = New System.Drawing.Point(235, 55)
        Me.geolon.MaxLength = 0
        Me.geolon.Name = "geolon"
        Me.geolon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.geolon.Size = New System.Drawing.Size(41, 14)
        Me.geolon.TabIndex = 129
        '
        'minute_Renamed
        '
        Me.minute_Renamed.AcceptsReturn = True
        Me.minute_Renamed.BackColor = System.Drawing.Color.DimGray
        Me.minute_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.minute_Renamed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.minute_Renamed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minute_Renamed.ForeColor = System.Drawing.Color.White
        Me.minute_Renamed.Location = New System.Drawing.Point(195, 55)
        Me.minute_Renamed.MaxLength = 5
        Me.minute_Renamed.Name = "minute_Renamed"
        Me.minute_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.minute_Renamed.Size = New System.Drawing.Size(25, 14)
        Me.minute_Renamed.TabIndex = 128
        Me.minute_Renamed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hour_Renamed
        '
        Me.hour_Renamed.AcceptsReturn = True
        Me.hour_Renamed.BackColor = System.Drawing.Color.DimGray
        Me.hour_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hour_Renamed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.hour_Renamed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hour_Renamed.ForeColor = System.Drawing.Color.White
        Me.hour_Renamed.Location = New System.Drawing.Point(155, 55)
        Me.hour_Renamed.MaxLength = 2
        Me.hour_Renamed.Name = "hour_Renamed"
        Me.hour_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.hour_Renamed.Size = New System.Drawing.Size(25, 14)
        Me.hour_Renamed.TabIndex = 127
        Me.hour_Renamed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Year_Renamed
        '
        Me.Year_Renamed.AcceptsReturn = True
        Me.Year_Renamed.BackColor = System.Drawing.Color.DimGray
        Me.Year_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Year_Renamed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Year_Renamed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Year_Renamed.ForeColor = System.Drawing.Color.White
        Me.Year_Renamed.Location = New System.Drawing.Point(91, 55)
        Me.Year_Renamed.MaxLength = 0
        Me.Year_Renamed.Name = "Year_Renamed"
        Me.Year_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Year_Renamed.Size = New System.Drawing.Size(49, 14)
        Me.Year_Renamed.TabIndex = 126
        '
        'Month_Renamed
        '
        Me.Month_Renamed.AcceptsReturn = True
        Me.Month_Renamed.BackColor = System.Drawing.Color.DimGray
        Me.Month_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Month_Renamed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Month_Renamed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Month_Renamed.ForeColor = System.Drawing.Color.White
        Me.Month_Renamed.Location = New System.Drawing.Point(51, 55)
        Me.Month_Renamed.MaxLength = 0
        Me.Month_Renamed.Name = "Month_Renamed"
        Me.Month_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Month_Renamed.Size = New System.Drawing.Size(33, 14)
        Me.Month_Renamed.TabIndex = 125
        '
        'Day_Renamed
        '
        Me.Day_Renamed.AcceptsReturn = True
        Me.Day_Renamed.BackColor = System.Drawing.Color.DimGray
        Me.Day_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Day_Renamed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Day_Renamed.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Day_Renamed.ForeColor = System.Drawing.Color.White
        Me.Day_Renamed.Location = New System.Drawing.Point(11, 55)
        Me.Day_Renamed.MaxLength = 2
        Me.Day_Renamed.Name = "Day_Renamed"
        Me.Day_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Day_Renamed.Size = New System.Drawing.Size(33, 14)
        Me.Day_Renamed.TabIndex = 124
        '
        'EnregTxt
        '
        Me.EnregTxt.BackColor = System.Drawing.SystemColors.Control
        Me.EnregTxt.Cursor = System.Windows.Forms.Cursors.Default
        Me.EnregTxt.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.EnregTxt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EnregTxt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnregTxt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnregTxt.Location = New System.Drawing.Point(908, 58)
        Me.EnregTxt.Name = "EnregTxt"
        Me.EnregTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EnregTxt.Size = New System.Drawing.Size(257, 22)
        Me.EnregTxt.TabIndex = 112
        Me.EnregTxt.Text = "Enregistrer le texte d'Etude"
        Me.EnregTxt.UseCompatibleTextRendering = True
        Me.EnregTxt.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text1.Location = New System.Drawing.Point(907, 264)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.Size = New System.Drawing.Size(257, 316)
        Me.Text1.TabIndex = 111
        '
        'tt
        '
        Me.tt.AcceptsReturn = True
        Me.tt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tt.Font = New System.Drawing.Font("HamburgSymbols", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tt.Location = New System.Drawing.Point(726, 99)
        Me.tt.MaxLength = 0
        Me.tt.Multiline = True
        Me.tt.Name = "tt"
        Me.tt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tt.Size = New System.Drawing.Size(171, 166)
        Me.tt.TabIndex = 109
        Me.tt.Text = "Text1" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10)
        Me.tt.Visible = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Picture2.Controls.Add(Me.Label19)
        Me.Picture2.Controls.Add(Me.Label18)
        Me.Picture2.Controls.Add(Me._Label11_12)
        Me.Picture2.Controls.Add(Me._Label11_13)
        Me.Picture2.Controls.Add(Me._Label11_14)
        Me.Picture2.Controls.Add(Me._Label11_15)
        Me.Picture2.Controls.Add(Me._Label11_16)
        Me.Picture2.Controls.Add(Me._Label11_17)
        Me.Picture2.Controls.Add(Me._Label11_18)
        Me.Picture2.Controls.Add(Me._Label11_19)
        Me.Picture2.Controls.Add(Me._Label11_20)
        Me.Picture2.Controls.Add(Me._Label11_21)
        Me.Picture2.Controls.Add(Me._Label11_22)
        Me.Picture2.Controls.Add(Me._Label11_23)
        Me.Picture2.Controls.Add(Me._Label13_12)
        Me.Picture2.Controls.Add(Me._Label13_13)
        Me.Picture2.Controls.Add(Me._Label13_14)
        Me.Picture2.Controls.Add(Me._Label13_15)
        Me.Picture2.Controls.Add(Me._Label13_17)
        Me.Picture2.Controls.Add(Me._Label13_18)
        Me.Picture2.Controls.Add(Me._Label13_19)
        Me.Picture2.Controls.Add(Me._Label13_20)
        Me.Picture2.Controls.Add(Me._Label13_21)
        Me.Picture2.Controls.Add(Me._Label13_22)
        Me.Picture2.Controls.Add(Me._Label13_23)
        Me.Picture2.Controls.Add(Me._AffRecap_12)
        Me.Picture2.Controls.Add(Me._AffRecap_13)
        Me.Picture2.Controls.Add(Me._AffRecap_14)
        Me.Picture2.Controls.Add(Me._AffRecap_15)
        Me.Picture2.Controls.Add(Me._AffRecap_16)
        Me.Picture2.Controls.Add(Me._AffRecap_17)
        Me.Picture2.Controls.Add(Me._AffRecap_18)
        Me.Picture2.Controls.Add(Me._AffRecap_19)
        Me.Picture2.Controls.Add(Me._AffRecap_20)
        Me.Picture2.Controls.Add(Me._AffRecap_21)
        Me.Picture2.Controls.Add(Me._AffRecap_22)
        Me.Picture2.Controls.Add(Me._AffRecap_23)
        Me.Picture2.Controls.Add(Me._Label14_12)
        Me.Picture2.Controls.Add(Me._Label14_13)
        Me.Picture2.Controls.Add(Me._Label14_14)
        Me.Picture2.Controls.Add(Me._Label14_15)
        Me.Picture2.Controls.Add(Me._Label14_16)
        Me.Picture2.Controls.Add(Me._Label14_17)
        Me.Picture2.Controls.Add(Me._Label14_18)
        Me.Picture2.Controls.Add(Me._Label14_19)
        Me.Picture2.Controls.Add(Me._Label14_20)
        Me.Picture2.Controls.Add(Me._Label14_21)
        Me.Picture2.Controls.Add(Me._Label14_22)
        Me.Picture2.Controls.Add(Me._Label14_23)
        Me.Picture2.Controls.Add(Me.Label27)
        Me.Picture2.Controls.Add(Me._Label13_16)
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture2.Location = New System.Drawing.Point(605, 91)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(123, 489)
        Me.Picture2.TabIndex = 60
        Me.Picture2.TabStop = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(16, 272)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(97, 25)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "Maisons"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(16, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(105, 17)
        Me.Label18.TabIndex = 119
        Me.Label18.Text = "Planètes"
        '
        '_Label11_12
        '
        Me._Label11_12.BackColor = System.Drawing.Color.Transparent
        Me._Label11_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_12.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_12, CType(12, Short))
        Me._Label11_12.Location = New System.Drawing.Point(16, 248)
        Me._Label11_12.Name = "_Label11_12"
        Me._Label11_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_12.Size = New System.Drawing.Size(17, 17)
        Me._Label11_12.TabIndex = 108
        Me._Label11_12.Text = "C"
        '
        '_Label11_13
        '
        Me._Label11_13.BackColor = System.Drawing.Color.Transparent
        Me._Label11_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_13.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_13, CType(13, Short))
        Me._Label11_13.Location = New System.Drawing.Point(16, 232)
        Me._Label11_13.Name = "_Label11_13"
        Me._Label11_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_13.Size = New System.Drawing.Size(17, 17)
        Me._Label11_13.TabIndex = 107
        Me._Label11_13.Text = "‹"
        '
        '_Label11_14
        '
        Me._Label11_14.BackColor = System.Drawing.Color.Transparent
        Me._Label11_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_14.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_14, CType(14, Short))
        Me._Label11_14.Location = New System.Drawing.Point(16, 216)
        Me._Label11_14.Name = "_Label11_14"
        Me._Label11_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_14.Size = New System.Drawing.Size(17, 17)
        Me._Label11_14.TabIndex = 106
        Me._Label11_14.Text = "P"
        '
        '_Label11_15
        '
        Me._Label11_15.BackColor = System.Drawing.Color.Transparent
        Me._Label11_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_15.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_15, CType(15, Short))
        Me._Label11_15.Location = New System.Drawing.Point(16, 200)
        Me._Label11_15.Name = "_Label11_15"
        Me._Label11_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_15.Size = New System.Drawing.Size(17, 17)
        Me._Label11_15.TabIndex = 105
        Me._Label11_15.Text = "O"
        '
        '_Label11_16
        '
        Me._Label11_16.BackColor = System.Drawing.Color.Transparent
        Me._Label11_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_16.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_16, CType(16, Short))
        Me._Label11_16.Location = New System.Drawing.Point(16, 184)
        Me._Label11_16.Name = "_Label11_16"
        Me._Label11_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_16.Size = New System.Drawing.Size(17, 17)
        Me._Label11_16.TabIndex = 104
        Me._Label11_16.Text = "I"
        '
        '_Label11_17
        '
        Me._Label11_17.BackColor = System.Drawing.Color.Transparent
        Me._Label11_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_17.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_17, CType(17, Short))
        Me._Label11_17.Location = New System.Drawing.Point(16, 168)
        Me._Label11_17.Name = "_Label11_17"
        Me._Label11_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_17.Size = New System.Drawing.Size(17, 17)
        Me._Label11_17.TabIndex = 103
        Me._Label11_17.Text = "U"
        '
        '_Label11_18
        '
        Me._Label11_18.BackColor = System.Drawing.Color.Transparent
        Me._Label11_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_18.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_18, CType(18, Short))
        Me._Label11_18.Location = New System.Drawing.Point(16, 152)
        Me._Label11_18.Name = "_Label11_18"
        Me._Label11_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_18.Size = New System.Drawing.Size(17, 17)
        Me._Label11_18.TabIndex = 102
        Me._Label11_18.Text = "Y"
        '
        '_Label11_19
        '
        Me._Label11_19.BackColor = System.Drawing.Color.Transparent
        Me._Label11_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_19.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_19, CType(19, Short))
        Me._Label11_19.Location = New System.Drawing.Point(16, 136)
        Me._Label11_19.Name = "_Label11_19"
        Me._Label11_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_19.Size = New System.Drawing.Size(17, 17)
        Me._Label11_19.TabIndex = 101
        Me._Label11_19.Text = "T"
        '
        '_Label11_20
        '
        Me._Label11_20.BackColor = System.Drawing.Color.Transparent
        Me._Label11_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_20.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_20, CType(20, Short))
        Me._Label11_20.Location = New System.Drawing.Point(16, 120)
        Me._Label11_20.Name = "_Label11_20"
        Me._Label11_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_20.Size = New System.Drawing.Size(17, 17)
        Me._Label11_20.TabIndex = 100
        Me._Label11_20.Text = "R"
        '
        '_Label11_21
        '
        Me._Label11_21.BackColor = System.Drawing.Color.Transparent
        Me._Label11_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_21.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_21, CType(21, Short))
        Me._Label11_21.Location = New System.Drawing.Point(16, 104)
        Me._Label11_21.Name = "_Label11_21"
        Me._Label11_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_21.Size = New System.Drawing.Size(17, 17)
        Me._Label11_21.TabIndex = 99
        Me._Label11_21.Text = "E"
        '
        '_Label11_22
        '
        Me._Label11_22.BackColor = System.Drawing.Color.Transparent
        Me._Label11_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_22.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_22, CType(22, Short))
        Me._Label11_22.Location = New System.Drawing.Point(16, 88)
        Me._Label11_22.Name = "_Label11_22"
        Me._Label11_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_22.Size = New System.Drawing.Size(17, 17)
        Me._Label11_22.TabIndex = 98
        Me._Label11_22.Text = "W"
        '
        '_Label11_23
        '
        Me._Label11_23.BackColor = System.Drawing.Color.Transparent
        Me._Label11_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_23.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_23, CType(23, Short))
        Me._Label11_23.Location = New System.Drawing.Point(16, 72)
        Me._Label11_23.Name = "_Label11_23"
        Me._Label11_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_23.Size = New System.Drawing.Size(17, 17)
        Me._Label11_23.TabIndex = 97
        Me._Label11_23.Text = "Q"
        '
        '_Label13_12
        '
        Me._Label13_12.BackColor = System.Drawing.Color.Transparent
        Me._Label13_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_12.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_12, CType(12, Short))
        Me._Label13_12.Location = New System.Drawing.Point(16, 472)
        Me._Label13_12.Name = "_Label13_12"
        Me._Label13_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_12.Size = New System.Drawing.Size(33, 17)
        Me._Label13_12.TabIndex = 96
        Me._Label13_12.Text = "XII"
        '
        '_Label13_13
        '
        Me._Label13_13.BackColor = System.Drawing.Color.Transparent
        Me._Label13_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_13.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_13, CType(13, Short))
        Me._Label13_13.Location = New System.Drawing.Point(16, 456)
        Me._Label13_13.Name = "_Label13_13"
        Me._Label13_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_13.Size = New System.Drawing.Size(33, 17)
        Me._Label13_13.TabIndex = 95
        Me._Label13_13.Text = "XI"
        '
        '_Label13_14
        '
        Me._Label13_14.BackColor = System.Drawing.Color.Transparent
        Me._Label13_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_14.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_14, CType(14, Short))
        Me._Label13_14.Location = New System.Drawing.Point(16, 440)
        Me._Label13_14.Name = "_Label13_14"
        Me._Label13_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_14.Size = New System.Drawing.Size(25, 17)
        Me._Label13_14.TabIndex = 94
        Me._Label13_14.Text = "Mc"
        '
        '_Label13_15
        '
        Me._Label13_15.BackColor = System.Drawing.Color.Transparent
        Me._Label13_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_15.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_15, CType(15, Short))
        Me._Label13_15.Location = New System.Drawing.Point(16, 424)
        Me._Label13_15.Name = "_Label13_15"
        Me._Label13_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_15.Size = New System.Drawing.Size(25, 17)
        Me._Label13_15.TabIndex = 93
        Me._Label13_15.Text = "IX"
        '
        '_Label13_17
        '
        Me._Label13_17.BackColor = System.Drawing.Color.Transparent
        Me._Label13_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_17.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_17, CType(17, Short))
        Me._Label13_17.Location = New System.Drawing.Point(16, 392)
        Me._Label13_17.Name = "_Label13_17"
        Me._Label13_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_17.Size = New System.Drawing.Size(34, 17)
        Me._Label13_17.TabIndex = 91
        Me._Label13_17.Text = "Dsc"
        '
        '_Label13_18
        '
        Me._Label13_18.BackColor = System.Drawing.Color.Transparent
        Me._Label13_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_18.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_18, CType(18, Short))
        Me._Label13_18.Location = New System.Drawing.Point(16, 376)
        Me._Label13_18.Name = "_Label13_18"
        Me._Label13_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_18.Size = New System.Drawing.Size(25, 17)
        Me._Label13_18.TabIndex = 90
        Me._Label13_18.Text = "VI"
        '
        '_Label13_19
        '
        Me._Label13_19.BackColor = System.Drawing.Color.Transparent
        Me._Label13_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_19.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_19, CType(19, Short))
        Me._Label13_19.Location = New System.Drawing.Point(16, 360)
        Me._Label13_19.Name = "_Label13_19"
        Me._Label13_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_19.Size = New System.Drawing.Size(17, 17)
        Me._Label13_19.TabIndex = 89
        Me._Label13_19.Text = "V"
        '
        '_Label13_20
        '
        Me._Label13_20.BackColor = System.Drawing.Color.Transparent
        Me._Label13_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_20.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_20, CType(20, Short))
        Me._Label13_20.Location = New System.Drawing.Point(16, 344)
        Me._Label13_20.Name = "_Label13_20"
        Me._Label13_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_20.Size = New System.Drawing.Size(33, 17)
        Me._Label13_20.TabIndex = 88
        Me._Label13_20.Text = "Fc"
        '
        '_Label13_21
        '
        Me._Label13_21.BackColor = System.Drawing.Color.Transparent
        Me._Label13_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_21.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_21, CType(21, Short))
        Me._Label13_21.Location = New System.Drawing.Point(16, 328)
        Me._Label13_21.Name = "_Label13_21"
        Me._Label13_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_21.Size = New System.Drawing.Size(33, 17)
        Me._Label13_21.TabIndex = 87
        Me._Label13_21.Text = "III"
        '
        '_Label13_22
        '
        Me._Label13_22.BackColor = System.Drawing.Color.Transparent
        Me._Label13_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_22.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_22, CType(22, Short))
        Me._Label13_22.Location = New System.Drawing.Point(16, 312)
        Me._Label13_22.Name = "_Label13_22"
        Me._Label13_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_22.Size = New System.Drawing.Size(25, 17)
        Me._Label13_22.TabIndex = 86
        Me._Label13_22.Text = "II"
        '
        '_Label13_23
        '
        Me._Label13_23.BackColor = System.Drawing.Color.Transparent
        Me._Label13_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_23.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_23, CType(23, Short))
        Me._Label13_23.Location = New System.Drawing.Point(16, 296)
        Me._Label13_23.Name = "_Label13_23"
        Me._Label13_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_23.Size = New System.Drawing.Size(17, 17)
        Me._Label13_23.TabIndex = 85
        Me._Label13_23.Text = "I"
        '
        '_AffRecap_12
        '
        Me._AffRecap_12.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_12, CType(12, Short))
        Me._AffRecap_12.Location = New System.Drawing.Point(48, 248)
        Me._AffRecap_12.Name = "_AffRecap_12"
        Me._AffRecap_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_12.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_12.TabIndex = 84
        Me._AffRecap_12.Text = "Label12"
        '
        '_AffRecap_13
        '
        Me._AffRecap_13.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_13, CType(13, Short))
        Me._AffRecap_13.Location = New System.Drawing.Point(48, 232)
        Me._AffRecap_13.Name = "_AffRecap_13"
        Me._AffRecap_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_13.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_13.TabIndex = 83
        Me._AffRecap_13.Text = "Label12"
        '
        '_AffRecap_14
        '
        Me._AffRecap_14.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_14, CType(14, Short))
        Me._AffRecap_14.Location = New System.Drawing.Point(48, 216)
        Me._AffRecap_14.Name = "_AffRecap_14"
        Me._AffRecap_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_14.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_14.TabIndex = 82
        Me._AffRecap_14.Text = "Label12"
        '
        '_AffRecap_15
        '
        Me._AffRecap_15.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_15, CType(15, Short))
        Me._AffRecap_15.Location = New System.Drawing.Point(48, 200)
        Me._AffRecap_15.Name = "_AffRecap_15"
        Me._AffRecap_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_15.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_15.TabIndex = 81
        Me._AffRecap_15.Text = "Label12"
        '
        '_AffRecap_16
        '
        Me._AffRecap_16.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_16, CType(16, Short))
        Me._AffRecap_16.Location = New System.Drawing.Point(48, 184)
        Me._AffRecap_16.Name = "_AffRecap_16"
        Me._AffRecap_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_16.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_16.TabIndex = 80
        Me._AffRecap_16.Text = "Label12"
        '
        '_AffRecap_17
        '
        Me._AffRecap_17.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_17, CType(17, Short))
        Me._AffRecap_17.Location = New System.Drawing.Point(48, 168)
        Me._AffRecap_17.Name = "_AffRecap_17"
        Me._AffRecap_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_17.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_17.TabIndex = 79
        Me._AffRecap_17.Text = "Label12"
        '
        '_AffRecap_18
        '
        Me._AffRecap_18.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_18, CType(18, Short))
        Me._AffRecap_18.Location = New System.Drawing.Point(48, 152)
        Me._AffRecap_18.Name = "_AffRecap_18"
        Me._AffRecap_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_18.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_18.TabIndex = 78
        Me._AffRecap_18.Text = "Label12"
        '
        '_AffRecap_19
        '
        Me._AffRecap_19.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_19, CType(19, Short))
        Me._AffRecap_19.Location = New System.Drawing.Point(48, 136)
        Me._AffRecap_19.Name = "_AffRecap_19"
        Me._AffRecap_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_19.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_19.TabIndex = 77
        Me._AffRecap_19.Text = "Label12"
        '
        '_AffRecap_20
        '
        Me._AffRecap_20.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_20, CType(20, Short))
        Me._AffRecap_20.Location = New System.Drawing.Point(48, 120)
        Me._AffRecap_20.Name = "_AffRecap_20"
        Me._AffRecap_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_20.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_20.TabIndex = 76
        Me._AffRecap_20.Text = "Label12"
        '
        '_AffRecap_21
        '
        Me._AffRecap_21.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_21, CType(21, Short))
        Me._AffRecap_21.Location = New System.Drawing.Point(48, 104)
        Me._AffRecap_21.Name = "_AffRecap_21"
        Me._AffRecap_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_21.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_21.TabIndex = 75
        Me._AffRecap_21.Text = "Label12"
        '
        '_AffRecap_22
        '
        Me._AffRecap_22.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_22, CType(22, Short))
        Me._AffRecap_22.Location = New System.Drawing.Point(48, 88)
        Me._AffRecap_22.Name = "_AffRecap_22"
        Me._AffRecap_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_22.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_22.TabIndex = 74
        Me._AffRecap_22.Text = "Label12"
        '
        '_AffRecap_23
        '
        Me._AffRecap_23.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_23, CType(23, Short))
        Me._AffRecap_23.Location = New System.Drawing.Point(48, 72)
        Me._AffRecap_23.Name = "_AffRecap_23"
        Me._AffRecap_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_23.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_23.TabIndex = 73
        Me._AffRecap_23.Text = "Label12"
        '
        '_Label14_12
        '
        Me._Label14_12.BackColor = System.Drawing.Color.Transparent
        Me._Label14_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_12, CType(12, Short))
        Me._Label14_12.Location = New System.Drawing.Point(56, 472)
        Me._Label14_12.Name = "_Label14_12"
        Me._Label14_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_12.Size = New System.Drawing.Size(67, 17)
        Me._Label14_12.TabIndex = 72
        Me._Label14_12.Text = "Label14"
        '
        '_Label14_13
        '
        Me._Label14_13.BackColor = System.Drawing.Color.Transparent
        Me._Label14_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_13, CType(13, Short))
        Me._Label14_13.Location = New System.Drawing.Point(56, 456)
        Me._Label14_13.Name = "_Label14_13"
        Me._Label14_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_13.Size = New System.Drawing.Size(67, 17)
        Me._Label14_13.TabIndex = 71
        Me._Label14_13.Text = "Label14"
        '
        '_Label14_14
        '
        Me._Label14_14.BackColor = System.Drawing.Color.Transparent
        Me._Label14_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_14, CType(14, Short))
        Me._Label14_14.Location = New System.Drawing.Point(56, 440)
        Me._Label14_14.Name = "_Label14_14"
        Me._Label14_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_14.Size = New System.Drawing.Size(67, 17)
        Me._Label14_14.TabIndex = 70
        Me._Label14_14.Text = "Label14"
        '
        '_Label14_15
        '
        Me._Label14_15.BackColor = System.Drawing.Color.Transparent
        Me._Label14_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_15, CType(15, Short))
        Me._Label14_15.Location = New System.Drawing.Point(56, 424)
        Me._Label14_15.Name = "_Label14_15"
        Me._Label14_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_15.Size = New System.Drawing.Size(67, 17)
        Me._Label14_15.TabIndex = 69
        Me._Label14_15.Text = "Label14"
        '
        '_Label14_16
        '
        Me._Label14_16.BackColor = System.Drawing.Color.Transparent
        Me._Label14_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_16, CType(16, Short))
        Me._Label14_16.Location = New System.Drawing.Point(56, 408)
        Me._Label14_16.Name = "_Label14_16"
        Me._Label14_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_16.Size = New System.Drawing.Size(67, 17)
        Me._Label14_16.TabIndex = 68
        Me._Label14_16.Text = "Label14"
        '
        '_Label14_17
        '
        Me._Label14_17.BackColor = System.Drawing.Color.Transparent
        Me._Label14_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_17, CType(17, Short))
        Me._Label14_17.Location = New System.Drawing.Point(56, 392)
        Me._Label14_17.Name = "_Label14_17"
        Me._Label14_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_17.Size = New System.Drawing.Size(67, 17)
        Me._Label14_17.TabIndex = 67
        Me._Label14_17.Text = "Label14"
        '
        '_Label14_18
        '
        Me._Label14_18.BackColor = System.Drawing.Color.Transparent
        Me._Label14_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_18, CType(18, Short))
        Me._Label14_18.Location = New System.Drawing.Point(56, 376)
        Me._Label14_18.Name = "_Label14_18"
        Me._Label14_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_18.Size = New System.Drawing.Size(67, 17)
        Me._Label14_18.TabIndex = 66
        Me._Label14_18.Text = "Label14"
        '
        '_Label14_19
        '
        Me._Label14_19.BackColor = System.Drawing.Color.Transparent
        Me._Label14_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_19, CType(19, Short))
        Me._Label14_19.Location = New System.Drawing.Point(56, 360)
        Me._Label14_19.Name = "_Label14_19"
        Me._Label14_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_19.Size = New System.Drawing.Size(67, 17)
        Me._Label14_19.TabIndex = 65
        Me._Label14_19.Text = "Label14"
        '
        '_Label14_20
        '
        Me._Label14_20.BackColor = System.Drawing.Color.Transparent
        Me._Label14_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_20, CType(20, Short))
        Me._Label14_20.Location = New System.Drawing.Point(56, 344)
        Me._Label14_20.Name = "_Label14_20"
        Me._Label14_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_20.Size = New System.Drawing.Size(67, 17)
        Me._Label14_20.TabIndex = 64
        Me._Label14_20.Text = "Label14"
        '
        '_Label14_21
        '
        Me._Label14_21.BackColor = System.Drawing.Color.Transparent
        Me._Label14_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_21, CType(21, Short))
        Me._Label14_21.Location = New System.Drawing.Point(56, 328)
        Me._Label14_21.Name = "_Label14_21"
        Me._Label14_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_21.Size = New System.Drawing.Size(67, 17)
        Me._Label14_21.TabIndex = 63
        Me._Label14_21.Text = "Label14"
        '
        '_Label14_22
        '
        Me._Label14_22.BackColor = System.Drawing.Color.Transparent
        Me._Label14_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_22, CType(22, Short))
        Me._Label14_22.Location = New System.Drawing.Point(56, 312)
        Me._Label14_22.Name = "_Label14_22"
        Me._Label14_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_22.Size = New System.Drawing.Size(67, 17)
        Me._Label14_22.TabIndex = 62
        Me._Label14_22.Text = "Label14"
        '
        '_Label14_23
        '
        Me._Label14_23.BackColor = System.Drawing.Color.Transparent
        Me._Label14_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_23, CType(23, Short))
        Me._Label14_23.Location = New System.Drawing.Point(56, 296)
        Me._Label14_23.Name = "_Label14_23"
        Me._Label14_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_23.Size = New System.Drawing.Size(67, 17)
        Me._Label14_23.TabIndex = 61
        Me._Label14_23.Text = "Label14"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(16, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(105, 49)
        Me.Label27.TabIndex = 121
        Me.Label27.Text = "R.S. Transits"
        '
        '_Label13_16
        '
        Me._Label13_16.BackColor = System.Drawing.Color.Transparent
        Me._Label13_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_16.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_16, CType(16, Short))
        Me._Label13_16.Location = New System.Drawing.Point(16, 408)
        Me._Label13_16.Name = "_Label13_16"
        Me._Label13_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_16.Size = New System.Drawing.Size(47, 17)
        Me._Label13_16.TabIndex = 92
        Me._Label13_16.Text = "VIII"
        '
        'TextProg4
        '
        Me.TextProg4.AcceptsReturn = True
        Me.TextProg4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextProg4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextProg4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextProg4.Font = New System.Drawing.Font("HamburgSymbols", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProg4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextProg4.Location = New System.Drawing.Point(924, 515)
        Me.TextProg4.MaxLength = 0
        Me.TextProg4.Multiline = True
        Me.TextProg4.Name = "TextProg4"
        Me.TextProg4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextProg4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextProg4.Size = New System.Drawing.Size(241, 65)
        Me.TextProg4.TabIndex = 10
        Me.TextProg4.Text = "Text1"
        '
        'TextProg3
        '
        Me.TextProg3.AcceptsReturn = True
        Me.TextProg3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextProg3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextProg3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextProg3.Font = New System.Drawing.Font("HamburgSymbols", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProg3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextProg3.Location = New System.Drawing.Point(924, 411)
        Me.TextProg3.MaxLength = 0
        Me.TextProg3.Multiline = True
        Me.TextProg3.Name = "TextProg3"
        Me.TextProg3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextProg3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextProg3.Size = New System.Drawing.Size(241, 81)
        Me.TextProg3.TabIndex = 8
        Me.TextProg3.Text = "Text1"
        '
        'TextProg2
        '
        Me.TextProg2.AcceptsReturn = True
        Me.TextProg2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextProg2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextProg2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextProg2.Font = New System.Drawing.Font("HamburgSymbols", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProg2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextProg2.Location = New System.Drawing.Point(924, 315)
        Me.TextProg2.MaxLength = 0
        Me.TextProg2.Multiline = True
        Me.TextProg2.Name = "TextProg2"
        Me.TextProg2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextProg2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextProg2.Size = New System.Drawing.Size(241, 73)
        Me.TextProg2.TabIndex = 6
        Me.TextProg2.Text = "Text1"
        '
        'TextProg1
        '
        Me.TextProg1.AcceptsReturn = True
        Me.TextProg1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextProg1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextProg1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextProg1.Font = New System.Drawing.Font("HamburgSymbols", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProg1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextProg1.Location = New System.Drawing.Point(924, 227)
        Me.TextProg1.MaxLength = 0
        Me.TextProg1.Multiline = True
        Me.TextProg1.Name = "TextProg1"
        Me.TextProg1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextProg1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextProg1.Size = New System.Drawing.Size(241, 65)
        Me.TextProg1.TabIndex = 4
        Me.TextProg1.Text = "Text1"
        '
        'TextProg
        '
        Me.TextProg.AcceptsReturn = True
        Me.TextProg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextProg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextProg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextProg.Font = New System.Drawing.Font("HamburgSymbols", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextProg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextProg.Location = New System.Drawing.Point(924, 99)
        Me.TextProg.MaxLength = 0
        Me.TextProg.Multiline = True
        Me.TextProg.Name = "TextProg"
        Me.TextProg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextProg.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextProg.Size = New System.Drawing.Size(241, 105)
        Me.TextProg.TabIndex = 1
        Me.TextProg.Text = "Text1"
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.Color.Tan
        Me.Picture3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture3.Location = New System.Drawing.Point(10, 35)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(1157, 2)
        Me.Picture3.TabIndex = 143
        Me.Picture3.TabStop = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Picture1.Controls.Add(Me.Label17)
        Me.Picture1.Controls.Add(Me.Label16)
        Me.Picture1.Controls.Add(Me.Label15)
        Me.Picture1.Controls.Add(Me._Label11_0)
        Me.Picture1.Controls.Add(Me._Label11_1)
        Me.Picture1.Controls.Add(Me._Label11_2)
        Me.Picture1.Controls.Add(Me._Label11_3)
        Me.Picture1.Controls.Add(Me._Label11_4)
        Me.Picture1.Controls.Add(Me._Label11_5)
        Me.Picture1.Controls.Add(Me._Label11_6)
        Me.Picture1.Controls.Add(Me._Label11_7)
        Me.Picture1.Controls.Add(Me._Label11_8)
        Me.Picture1.Controls.Add(Me._Label11_9)
        Me.Picture1.Controls.Add(Me._Label11_10)
        Me.Picture1.Controls.Add(Me._Label11_11)
        Me.Picture1.Controls.Add(Me._AffRecap_1)
        Me.Picture1.Controls.Add(Me._AffRecap_3)
        Me.Picture1.Controls.Add(Me._AffRecap_5)
        Me.Picture1.Controls.Add(Me._AffRecap_7)
        Me.Picture1.Controls.Add(Me._AffRecap_9)
        Me.Picture1.Controls.Add(Me._AffRecap_11)
        Me.Picture1.Controls.Add(Me._Label13_0)
        Me.Picture1.Controls.Add(Me._Label13_1)
        Me.Picture1.Controls.Add(Me._Label13_2)
        Me.Picture1.Controls.Add(Me._Label13_3)
        Me.Picture1.Controls.Add(Me._Label13_4)
        Me.Picture1.Controls.Add(Me._Label13_5)
        Me.Picture1.Controls.Add(Me._Label13_6)
        Me.Picture1.Controls.Add(Me._Label13_7)
        Me.Picture1.Controls.Add(Me._Label13_8)
        Me.Picture1.Controls.Add(Me._Label13_9)
        Me.Picture1.Controls.Add(Me._Label13_10)
        Me.Picture1.Controls.Add(Me._Label13_11)
        Me.Picture1.Controls.Add(Me._Label14_1)
        Me.Picture1.Controls.Add(Me._Label14_3)
        Me.Picture1.Controls.Add(Me._Label14_5)
        Me.Picture1.Controls.Add(Me._Label14_7)
        Me.Picture1.Controls.Add(Me._Label14_9)
        Me.Picture1.Controls.Add(Me._Label14_11)
        Me.Picture1.Controls.Add(Me.Label29)
        Me.Picture1.Controls.Add(Me.Label36)
        Me.Picture1.Controls.Add(Me.Label35)
        Me.Picture1.Controls.Add(Me.Label33)
        Me.Picture1.Controls.Add(Me.Label30)
        Me.Picture1.Controls.Add(Me._AffRecap_2)
        Me.Picture1.Controls.Add(Me._AffRecap_4)
        Me.Picture1.Controls.Add(Me._AffRecap_6)
        Me.Picture1.Controls.Add(Me._AffRecap_8)
        Me.Picture1.Controls.Add(Me._AffRecap_10)
        Me.Picture1.Controls.Add(Me._Label14_0)
        Me.Picture1.Controls.Add(Me._Label14_2)
        Me.Picture1.Controls.Add(Me._Label14_4)
        Me.Picture1.Controls.Add(Me._Label14_6)
        Me.Picture1.Controls.Add(Me._Label14_8)
        Me.Picture1.Controls.Add(Me._Label14_10)
        Me.Picture1.Controls.Add(Me._AffRecap_0)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(0, 91)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(113, 489)
        Me.Picture1.TabIndex = 11
        Me.Picture1.TabStop = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(8, 272)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(97, 25)
        Me.Label17.TabIndex = 118
        Me.Label17.Text = "Maisons"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(8, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(105, 17)
        Me.Label16.TabIndex = 117
        Me.Label16.Text = "Planètes"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(8, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(73, 49)
        Me.Label15.TabIndex = 116
        Me.Label15.Text = "Carte Natale"
        '
        '_Label11_0
        '
        Me._Label11_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label11_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_0.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_0, CType(0, Short))
        Me._Label11_0.Location = New System.Drawing.Point(8, 72)
        Me._Label11_0.Name = "_Label11_0"
        Me._Label11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_0.Size = New System.Drawing.Size(17, 17)
        Me._Label11_0.TabIndex = 59
        Me._Label11_0.Text = "Q"
        '
        '_Label11_1
        '
        Me._Label11_1.BackColor = System.Drawing.Color.Transparent
        Me._Label11_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_1.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_1, CType(1, Short))
        Me._Label11_1.Location = New System.Drawing.Point(8, 88)
        Me._Label11_1.Name = "_Label11_1"
        Me._Label11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_1.Size = New System.Drawing.Size(17, 17)
        Me._Label11_1.TabIndex = 58
        Me._Label11_1.Text = "W"
        '
        '_Label11_2
        '
        Me._Label11_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label11_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_2.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_2, CType(2, Short))
        Me._Label11_2.Location = New System.Drawing.Point(8, 104)
        Me._Label11_2.Name = "_Label11_2"
        Me._Label11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_2.Size = New System.Drawing.Size(17, 17)
        Me._Label11_2.TabIndex = 57
        Me._Label11_2.Text = "E"
        '
        '_Label11_3
        '
        Me._Label11_3.BackColor = System.Drawing.Color.Transparent
        Me._Label11_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_3.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_3, CType(3, Short))
        Me._Label11_3.Location = New System.Drawing.Point(8, 120)
        Me._Label11_3.Name = "_Label11_3"
        Me._Label11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_3.Size = New System.Drawing.Size(17, 17)
        Me._Label11_3.TabIndex = 56
        Me._Label11_3.Text = "R"
        '
        '_Label11_4
        '
        Me._Label11_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_4.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_4, CType(4, Short))
        Me._Label11_4.Location = New System.Drawing.Point(8, 136)
        Me._Label11_4.Name = "_Label11_4"
        Me._Label11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_4.Size = New System.Drawing.Size(17, 17)
        Me._Label11_4.TabIndex = 55
        Me._Label11_4.Text = "T"
        '
        '_Label11_5
        '
        Me._Label11_5.BackColor = System.Drawing.Color.Transparent
        Me._Label11_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_5.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_5, CType(5, Short))
        Me._Label11_5.Location = New System.Drawing.Point(8, 152)
        Me._Label11_5.Name = "_Label11_5"
        Me._Label11_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_5.Size = New System.Drawing.Size(17, 17)
        Me._Label11_5.TabIndex = 54
        Me._Label11_5.Text = "Y"
        '
        '_Label11_6
        '
        Me._Label11_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label11_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_6.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_6, CType(6, Short))
        Me._Label11_6.Location = New System.Drawing.Point(8, 168)
        Me._Label11_6.Name = "_Label11_6"
        Me._Label11_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_6.Size = New System.Drawing.Size(17, 17)
        Me._Label11_6.TabIndex = 53
        Me._Label11_6.Text = "U"
        '
        '_Label11_7
        '
        Me._Label11_7.BackColor = System.Drawing.Color.Transparent
        Me._Label11_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_7.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_7, CType(7, Short))
        Me._Label11_7.Location = New System.Drawing.Point(8, 184)
        Me._Label11_7.Name = "_Label11_7"
        Me._Label11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_7.Size = New System.Drawing.Size(17, 17)
        Me._Label11_7.TabIndex = 52
        Me._Label11_7.Text = "I"
        '
        '_Label11_8
        '
        Me._Label11_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label11_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_8.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_8, CType(8, Short))
        Me._Label11_8.Location = New System.Drawing.Point(8, 200)
        Me._Label11_8.Name = "_Label11_8"
        Me._Label11_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_8.Size = New System.Drawing.Size(17, 17)
        Me._Label11_8.TabIndex = 51
        Me._Label11_8.Text = "O"
        '
        '_Label11_9
        '
        Me._Label11_9.BackColor = System.Drawing.Color.Transparent
        Me._Label11_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_9.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_9, CType(9, Short))
        Me._Label11_9.Location = New System.Drawing.Point(8, 216)
        Me._Label11_9.Name = "_Label11_9"
        Me._Label11_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_9.Size = New System.Drawing.Size(17, 17)
        Me._Label11_9.TabIndex = 50
        Me._Label11_9.Text = "P"
        '
        '_Label11_10
        '
        Me._Label11_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label11_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_10.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_10, CType(10, Short))
        Me._Label11_10.Location = New System.Drawing.Point(8, 232)
        Me._Label11_10.Name = "_Label11_10"
        Me._Label11_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_10.Size = New System.Drawing.Size(17, 17)
        Me._Label11_10.TabIndex = 49
        Me._Label11_10.Text = "‹"
        '
        '_Label11_11
        '
        Me._Label11_11.BackColor = System.Drawing.Color.Transparent
        Me._Label11_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label11_11.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label11_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.SetIndex(Me._Label11_11, CType(11, Short))
        Me._Label11_11.Location = New System.Drawing.Point(8, 248)
        Me._Label11_11.Name = "_Label11_11"
        Me._Label11_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label11_11.Size = New System.Drawing.Size(17, 17)
        Me._Label11_11.TabIndex = 48
        Me._Label11_11.Text = "C"
        '
        '_AffRecap_1
        '
        Me._AffRecap_1.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_1, CType(1, Short))
        Me._AffRecap_1.Location = New System.Drawing.Point(40, 88)
        Me._AffRecap_1.Name = "_AffRecap_1"
        Me._AffRecap_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_1.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_1.TabIndex = 46
        Me._AffRecap_1.Text = "Label12"
        '
        '_AffRecap_3
        '
        Me._AffRecap_3.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_3, CType(3, Short))
        Me._AffRecap_3.Location = New System.Drawing.Point(40, 120)
        Me._AffRecap_3.Name = "_AffRecap_3"
        Me._AffRecap_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_3.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_3.TabIndex = 44
        Me._AffRecap_3.Text = "Label12"
        '
        '_AffRecap_5
        '
        Me._AffRecap_5.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_5, CType(5, Short))
        Me._AffRecap_5.Location = New System.Drawing.Point(40, 152)
        Me._AffRecap_5.Name = "_AffRecap_5"
        Me._AffRecap_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_5.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_5.TabIndex = 42
        Me._AffRecap_5.Text = "Label12"
        '
        '_AffRecap_7
        '
        Me._AffRecap_7.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_7, CType(7, Short))
        Me._AffRecap_7.Location = New System.Drawing.Point(40, 184)
        Me._AffRecap_7.Name = "_AffRecap_7"
        Me._AffRecap_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_7.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_7.TabIndex = 40
        Me._AffRecap_7.Text = "Label12"
        '
        '_AffRecap_9
        '
        Me._AffRecap_9.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_9, CType(9, Short))
        Me._AffRecap_9.Location = New System.Drawing.Point(40, 216)
        Me._AffRecap_9.Name = "_AffRecap_9"
        Me._AffRecap_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_9.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_9.TabIndex = 38
        Me._AffRecap_9.Text = "Label12"
        '
        '_AffRecap_11
        '
        Me._AffRecap_11.BackColor = System.Drawing.Color.Transparent
        Me._AffRecap_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_11, CType(11, Short))
        Me._AffRecap_11.Location = New System.Drawing.Point(40, 248)
        Me._AffRecap_11.Name = "_AffRecap_11"
        Me._AffRecap_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_11.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_11.TabIndex = 36
        Me._AffRecap_11.Text = "Label12"
        '
        '_Label13_0
        '
        Me._Label13_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_0.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        Me._Label13_0.Location = New System.Drawing.Point(8, 296)
        Me._Label13_0.Name = "_Label13_0"
        Me._Label13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_0.Size = New System.Drawing.Size(17, 17)
        Me._Label13_0.TabIndex = 35
        Me._Label13_0.Text = "I"
        '
        '_Label13_1
        '
        Me._Label13_1.BackColor = System.Drawing.Color.Transparent
        Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
        Me._Label13_1.Location = New System.Drawing.Point(8, 312)
        Me._Label13_1.Name = "_Label13_1"
        Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_1.Size = New System.Drawing.Size(25, 17)
        Me._Label13_1.TabIndex = 34
        Me._Label13_1.Text = "II"
        '
        '_Label13_2
        '
        Me._Label13_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label13_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_2, CType(2, Short))
        Me._Label13_2.Location = New System.Drawing.Point(8, 328)
        Me._Label13_2.Name = "_Label13_2"
        Me._Label13_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_2.Size = New System.Drawing.Size(34, 17)
        Me._Label13_2.TabIndex = 33
        Me._Label13_2.Text = "III"
        '
        '_Label13_3
        '
        Me._Label13_3.BackColor = System.Drawing.Color.Transparent
        Me._Label13_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_3.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_3, CType(3, Short))
        Me._Label13_3.Location = New System.Drawing.Point(8, 344)
        Me._Label13_3.Name = "_Label13_3"
        Me._Label13_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_3.Size = New System.Drawing.Size(33, 17)
        Me._Label13_3.TabIndex = 32
        Me._Label13_3.Text = "Fc"
        '
        '_Label13_4
        '
        Me._Label13_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label13_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_4, CType(4, Short))
        Me._Label13_4.Location = New System.Drawing.Point(8, 360)
        Me._Label13_4.Name = "_Label13_4"
        Me._Label13_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_4.Size = New System.Drawing.Size(17, 17)
        Me._Label13_4.TabIndex = 31
        Me._Label13_4.Text = "V"
        '
        '_Label13_5
        '
        Me._Label13_5.BackColor = System.Drawing.Color.Transparent
        Me._Label13_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_5.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_5, CType(5, Short))
        Me._Label13_5.Location = New System.Drawing.Point(8, 376)
        Me._Label13_5.Name = "_Label13_5"
        Me._Label13_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_5.Size = New System.Drawing.Size(33, 17)
        Me._Label13_5.TabIndex = 30
        Me._Label13_5.Text = "VI"
        '
        '_Label13_6
        '
        Me._Label13_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label13_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_6.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_6, CType(6, Short))
        Me._Label13_6.Location = New System.Drawing.Point(8, 392)
        Me._Label13_6.Name = "_Label13_6"
        Me._Label13_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_6.Size = New System.Drawing.Size(34, 17)
        Me._Label13_6.TabIndex = 29
        Me._Label13_6.Text = "Dsc"
        '
        '_Label13_7
        '
        Me._Label13_7.BackColor = System.Drawing.Color.Transparent
        Me._Label13_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_7.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_7, CType(7, Short))
        Me._Label13_7.Location = New System.Drawing.Point(9, 408)
        Me._Label13_7.Name = "_Label13_7"
        Me._Label13_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_7.Size = New System.Drawing.Size(41, 17)
        Me._Label13_7.TabIndex = 28
        Me._Label13_7.Text = "VIII"
        '
        '_Label13_8
        '
        Me._Label13_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label13_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_8.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_8, CType(8, Short))
        Me._Label13_8.Location = New System.Drawing.Point(8, 424)
        Me._Label13_8.Name = "_Label13_8"
        Me._Label13_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_8.Size = New System.Drawing.Size(33, 17)
        Me._Label13_8.TabIndex = 27
        Me._Label13_8.Text = "IX"
        '
        '_Label13_9
        '
        Me._Label13_9.BackColor = System.Drawing.Color.Transparent
        Me._Label13_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_9.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_9, CType(9, Short))
        Me._Label13_9.Location = New System.Drawing.Point(8, 440)
        Me._Label13_9.Name = "_Label13_9"
        Me._Label13_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_9.Size = New System.Drawing.Size(33, 17)
        Me._Label13_9.TabIndex = 26
        Me._Label13_9.Text = "Mc"
        '
        '_Label13_10
        '
        Me._Label13_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label13_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_10.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_10, CType(10, Short))
        Me._Label13_10.Location = New System.Drawing.Point(8, 456)
        Me._Label13_10.Name = "_Label13_10"
        Me._Label13_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_10.Size = New System.Drawing.Size(25, 17)
        Me._Label13_10.TabIndex = 25
        Me._Label13_10.Text = "XI"
        '
        '_Label13_11
        '
        Me._Label13_11.BackColor = System.Drawing.Color.Transparent
        Me._Label13_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_11.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.SetIndex(Me._Label13_11, CType(11, Short))
        Me._Label13_11.Location = New System.Drawing.Point(8, 472)
        Me._Label13_11.Name = "_Label13_11"
        Me._Label13_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_11.Size = New System.Drawing.Size(33, 17)
        Me._Label13_11.TabIndex = 24
        Me._Label13_11.Text = "XII"
        '
        '_Label14_1
        '
        Me._Label14_1.BackColor = System.Drawing.Color.Transparent
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(50, 311)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(63, 17)
        Me._Label14_1.TabIndex = 22
        Me._Label14_1.Text = "Label14"
        '
        '_Label14_3
        '
        Me._Label14_3.BackColor = System.Drawing.Color.Transparent
        Me._Label14_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_3, CType(3, Short))
        Me._Label14_3.Location = New System.Drawing.Point(48, 344)
        Me._Label14_3.Name = "_Label14_3"
        Me._Label14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_3.Size = New System.Drawing.Size(65, 17)
        Me._Label14_3.TabIndex = 20
        Me._Label14_3.Text = "Label14"
        '
        '_Label14_5
        '
        Me._Label14_5.BackColor = System.Drawing.Color.Transparent
        Me._Label14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_5, CType(5, Short))
        Me._Label14_5.Location = New System.Drawing.Point(48, 376)
        Me._Label14_5.Name = "_Label14_5"
        Me._Label14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_5.Size = New System.Drawing.Size(65, 17)
        Me._Label14_5.TabIndex = 18
        Me._Label14_5.Text = "Label14"
        '
        '_Label14_7
        '
        Me._Label14_7.BackColor = System.Drawing.Color.Transparent
        Me._Label14_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_7, CType(7, Short))
        Me._Label14_7.Location = New System.Drawing.Point(48, 408)
        Me._Label14_7.Name = "_Label14_7"
        Me._Label14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_7.Size = New System.Drawing.Size(65, 17)
        Me._Label14_7.TabIndex = 16
        Me._Label14_7.Text = "Label14"
        '
        '_Label14_9
        '
        Me._Label14_9.BackColor = System.Drawing.Color.Transparent
        Me._Label14_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_9, CType(9, Short))
        Me._Label14_9.Location = New System.Drawing.Point(48, 440)
        Me._Label14_9.Name = "_Label14_9"
        Me._Label14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_9.Size = New System.Drawing.Size(65, 17)
        Me._Label14_9.TabIndex = 14
        Me._Label14_9.Text = "Label14"
        '
        '_Label14_11
        '
        Me._Label14_11.BackColor = System.Drawing.Color.Transparent
        Me._Label14_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_11, CType(11, Short))
        Me._Label14_11.Location = New System.Drawing.Point(48, 472)
        Me._Label14_11.Name = "_Label14_11"
        Me._Label14_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_11.Size = New System.Drawing.Size(65, 17)
        Me._Label14_11.TabIndex = 12
        Me._Label14_11.Text = "Label14"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(13, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(12, 17)
        Me.Label29.TabIndex = 119
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(14, 232)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 17)
        Me.Label36.TabIndex = 124
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(16, 200)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(28, 17)
        Me.Label35.TabIndex = 123
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(16, 168)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(25, 17)
        Me.Label33.TabIndex = 122
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(16, 105)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 17)
        Me.Label30.TabIndex = 120
        '
        '_AffRecap_2
        '
        Me._AffRecap_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._AffRecap_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_2, CType(2, Short))
        Me._AffRecap_2.Location = New System.Drawing.Point(40, 104)
        Me._AffRecap_2.Name = "_AffRecap_2"
        Me._AffRecap_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_2.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_2.TabIndex = 45
        Me._AffRecap_2.Text = "Label12"
        '
        '_AffRecap_4
        '
        Me._AffRecap_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._AffRecap_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_4, CType(4, Short))
        Me._AffRecap_4.Location = New System.Drawing.Point(40, 136)
        Me._AffRecap_4.Name = "_AffRecap_4"
        Me._AffRecap_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_4.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_4.TabIndex = 43
        Me._AffRecap_4.Text = "Label12"
        '
        '_AffRecap_6
        '
        Me._AffRecap_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._AffRecap_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_6, CType(6, Short))
        Me._AffRecap_6.Location = New System.Drawing.Point(40, 168)
        Me._AffRecap_6.Name = "_AffRecap_6"
        Me._AffRecap_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_6.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_6.TabIndex = 41
        Me._AffRecap_6.Text = "Label12"
        '
        '_AffRecap_8
        '
        Me._AffRecap_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._AffRecap_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_8, CType(8, Short))
        Me._AffRecap_8.Location = New System.Drawing.Point(40, 200)
        Me._AffRecap_8.Name = "_AffRecap_8"
        Me._AffRecap_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_8.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_8.TabIndex = 39
        Me._AffRecap_8.Text = "Label12"
        '
        '_AffRecap_10
        '
        Me._AffRecap_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._AffRecap_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_10, CType(10, Short))
        Me._AffRecap_10.Location = New System.Drawing.Point(40, 232)
        Me._AffRecap_10.Name = "_AffRecap_10"
        Me._AffRecap_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_10.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_10.TabIndex = 37
        Me._AffRecap_10.Text = "Label12"
        '
        '_Label14_0
        '
        Me._Label14_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(48, 296)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(65, 17)
        Me._Label14_0.TabIndex = 23
        Me._Label14_0.Text = "Label14"
        '
        '_Label14_2
        '
        Me._Label14_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label14_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_2, CType(2, Short))
        Me._Label14_2.Location = New System.Drawing.Point(48, 328)
        Me._Label14_2.Name = "_Label14_2"
        Me._Label14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_2.Size = New System.Drawing.Size(65, 17)
        Me._Label14_2.TabIndex = 21
        Me._Label14_2.Text = "Label14"
        '
        '_Label14_4
        '
        Me._Label14_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label14_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_4, CType(4, Short))
        Me._Label14_4.Location = New System.Drawing.Point(48, 360)
        Me._Label14_4.Name = "_Label14_4"
        Me._Label14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_4.Size = New System.Drawing.Size(65, 17)
        Me._Label14_4.TabIndex = 19
        Me._Label14_4.Text = "Label14"
        '
        '_Label14_6
        '
        Me._Label14_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label14_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_6, CType(6, Short))
        Me._Label14_6.Location = New System.Drawing.Point(48, 392)
        Me._Label14_6.Name = "_Label14_6"
        Me._Label14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_6.Size = New System.Drawing.Size(65, 17)
        Me._Label14_6.TabIndex = 17
        Me._Label14_6.Text = "Label14"
        '
        '_Label14_8
        '
        Me._Label14_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label14_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_8, CType(8, Short))
        Me._Label14_8.Location = New System.Drawing.Point(48, 424)
        Me._Label14_8.Name = "_Label14_8"
        Me._Label14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_8.Size = New System.Drawing.Size(65, 17)
        Me._Label14_8.TabIndex = 15
        Me._Label14_8.Text = "Label14"
        '
        '_Label14_10
        '
        Me._Label14_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._Label14_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label14_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.SetIndex(Me._Label14_10, CType(10, Short))
        Me._Label14_10.Location = New System.Drawing.Point(48, 456)
        Me._Label14_10.Name = "_Label14_10"
        Me._Label14_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_10.Size = New System.Drawing.Size(65, 17)
        Me._Label14_10.TabIndex = 13
        Me._Label14_10.Text = "Label14"
        '
        '_AffRecap_0
        '
        Me._AffRecap_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me._AffRecap_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._AffRecap_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AffRecap_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AffRecap.SetIndex(Me._AffRecap_0, CType(0, Short))
        Me._AffRecap_0.Location = New System.Drawing.Point(40, 72)
        Me._AffRecap_0.Name = "_AffRecap_0"
        Me._AffRecap_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AffRecap_0.Size = New System.Drawing.Size(65, 17)
        Me._AffRecap_0.TabIndex = 47
        Me._AffRecap_0.Text = "Label12"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.Location = New System.Drawing.Point(443, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(459, 21)
        Me.Label31.TabIndex = 163
        Me.Label31.Text = "Label31"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label28.Location = New System.Drawing.Point(442, 57)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(460, 21)
        Me.Label28.TabIndex = 160
        Me.Label28.Text = "Label28"
        Me.Label28.Visible = False
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(723, 395)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(174, 17)
        Me.Label65.TabIndex = 156
        Me.Label65.Text = "Aspects de la R.S."
        Me.Label65.Visible = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(494, 13)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(70, 17)
        Me.Label21.TabIndex = 154
        Me.Label21.Text = "Année Progr"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(362, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(59, 17)
        Me.Label20.TabIndex = 153
        Me.Label20.Text = "Année RS"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(386, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 141
        Me.Label10.Text = "LatActu"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(336, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(42, 17)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "LonActu"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(283, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 17)
        Me.Label8.TabIndex = 139
        Me.Label8.Text = "Lat"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(235, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(41, 17)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "Lon"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(195, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(25, 17)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "Min."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(152, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(32, 17)
        Me.Label4.TabIndex = 136
        Me.Label4.Text = "Hour"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(90, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(39, 17)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "Year"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(50, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(37, 17)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "Month"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(10, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(34, 17)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Day"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(924, 499)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(233, 17)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Lune Prog - Maisons Prog"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(924, 395)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(233, 17)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Maisons Prog - Maisons Natales"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(924, 299)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(241, 17)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "Maisons Prog - Planètes Natales"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(924, 211)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(241, 17)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Planètes Prog - Maisons Natales"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(924, 83)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(241, 17)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Planètes Prog - Planètes Natales"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Location = New System.Drawing.Point(0, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(1106, 43)
        Me.Label6.TabIndex = 142
        '
        'LabEt
        '
        Me.LabEt.BackColor = System.Drawing.Color.Transparent
        Me.LabEt.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabEt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabEt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabEt.Location = New System.Drawing.Point(908, 248)
        Me.LabEt.Name = "LabEt"
        Me.LabEt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabEt.Size = New System.Drawing.Size(249, 17)
        Me.LabEt.TabIndex = 113
        Me.LabEt.Text = "Etude :"
        '
        'Labeltt
        '
        Me.Labeltt.BackColor = System.Drawing.Color.Transparent
        Me.Labeltt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labeltt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Labeltt.Location = New System.Drawing.Point(724, 83)
        Me.Labeltt.Name = "Labeltt"
        Me.Labeltt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labeltt.Size = New System.Drawing.Size(173, 17)
        Me.Labeltt.TabIndex = 110
        Me.Labeltt.Text = "Dates des Transits :"
        Me.Labeltt.Visible = False
        '
        'Out
        '
        Me.Out.BackColor = System.Drawing.SystemColors.Control
        Me.Out.Location = New System.Drawing.Point(119, 91)
        Me.Out.Name = "Out"
        Me.Out.Size = New System.Drawing.Size(480, 480)
        Me.Out.TabIndex = 169
        Me.Out.TabStop = False
        '
        'Calend
        '
        Me.Calend.BackColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(160, Byte), Integer))
        Me.Calend.Location = New System.Drawing.Point(924, 85)
        Me.Calend.Name = "Calend"
        Me.Calend.ShowToday = False
        Me.Calend.TabIndex = 170
        Me.Calend.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Tan
        Me.PictureBox1.Location = New System.Drawing.Point(354, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 31)
        Me.PictureBox1.TabIndex = 171
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Tan
        Me.PictureBox3.Location = New System.Drawing.Point(482, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1, 31)
        Me.PictureBox3.TabIndex = 173
        Me.PictureBox3.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(724, 268)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(103, 13)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "Degrés Symboliques"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(726, 286)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(171, 106)
        Me.TextBox1.TabIndex = 175
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(9, 72)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(99, 13)
        Me.Label34.TabIndex = 176
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Tan
        Me.PictureBox4.Location = New System.Drawing.Point(623, 5)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 31)
        Me.PictureBox4.TabIndex = 177
        Me.PictureBox4.TabStop = False
        '
        'Synast
        '
        Me.Synast.BackColor = System.Drawing.SystemColors.Control
        Me.Synast.Cursor = System.Windows.Forms.Cursors.Default
        Me.Synast.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Synast.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Synast.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Synast.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Synast.Location = New System.Drawing.Point(701, 9)
        Me.Synast.Name = "Synast"
        Me.Synast.Size = New System.Drawing.Size(65, 19)
        Me.Synast.TabIndex = 178
        Me.Synast.Text = "Synastrie"
        Me.Synast.UseCompatibleTextRendering = True
        Me.Synast.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Teal
        Me.Label32.Location = New System.Drawing.Point(2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(5, 597)
        Me.Label32.TabIndex = 179
        '
        'Aff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1176, 586)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Synast)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Calend)
        Me.Controls.Add(Me.Out)
        Me.Controls.Add(Me.Command8)
        Me.Controls.Add(Me.Command7)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.anpr)
        Me.Controls.Add(Me.Command4)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.anrs)
        Me.Controls.Add(Me.Dt)
        Me.Controls.Add(Me.Command6)
        Me.Controls.Add(Me.geolatactu)
        Me.Controls.Add(Me.geolonactu)
        Me.Controls.Add(Me.geolat)
        Me.Controls.Add(Me.geolon)
        Me.Controls.Add(Me.minute_Renamed)
        Me.Controls.Add(Me.hour_Renamed)
        Me.Controls.Add(Me.Year_Renamed)
        Me.Controls.Add(Me.Month_Renamed)
        Me.Controls.Add(Me.Day_Renamed)
        Me.Controls.Add(Me.EnregTxt)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.tt)
        Me.Controls.Add(Me.Picture2)
        Me.Controls.Add(Me.TextProg4)
        Me.Controls.Add(Me.TextProg3)
        Me.Controls.Add(Me.TextProg2)
        Me.Controls.Add(Me.TextProg1)
        Me.Controls.Add(Me.TextProg)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabEt)
        Me.Controls.Add(Me.Labeltt)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(7, -8)
        Me.MaximizeBox = False
        Me.Name = "Aff"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "U-Land"
        Me.Picture2.ResumeLayout(False)
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Picture1.ResumeLayout(False)
        CType(Me.AffRecap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Out, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Out As System.Windows.Forms.PictureBox
	Public WithEvents Calend As System.Windows.Forms.MonthCalendar
	Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Public WithEvents PictureBox4 As System.Windows.Forms.PictureBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Synast As System.Windows.Forms.Button
#End Region 
End Class
