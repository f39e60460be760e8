Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form3
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents _Label11_24 As System.Windows.Forms.Label
	Public WithEvents _Label11_25 As System.Windows.Forms.Label
	Public WithEvents _Label11_26 As System.Windows.Forms.Label
	Public WithEvents _Label11_27 As System.Windows.Forms.Label
	Public WithEvents _Label11_28 As System.Windows.Forms.Label
	Public WithEvents _Label11_29 As System.Windows.Forms.Label
	Public WithEvents _Label11_30 As System.Windows.Forms.Label
	Public WithEvents _Label11_31 As System.Windows.Forms.Label
	Public WithEvents _Label11_32 As System.Windows.Forms.Label
	Public WithEvents _Label11_33 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label48 As System.Windows.Forms.Label
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label51 As System.Windows.Forms.Label
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents Label53 As System.Windows.Forms.Label
	Public WithEvents Label54 As System.Windows.Forms.Label
	Public WithEvents Label55 As System.Windows.Forms.Label
	Public WithEvents Label56 As System.Windows.Forms.Label
	Public WithEvents Label57 As System.Windows.Forms.Label
	Public WithEvents Label58 As System.Windows.Forms.Label
	Public WithEvents Label59 As System.Windows.Forms.Label
	Public WithEvents Label60 As System.Windows.Forms.Label
	Public WithEvents Label61 As System.Windows.Forms.Label
	Public WithEvents Label62 As System.Windows.Forms.Label
	Public WithEvents Label11 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form3))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button
		Me.Label28 = New System.Windows.Forms.Label
		Me._Label11_24 = New System.Windows.Forms.Label
		Me._Label11_25 = New System.Windows.Forms.Label
		Me._Label11_26 = New System.Windows.Forms.Label
		Me._Label11_27 = New System.Windows.Forms.Label
		Me._Label11_28 = New System.Windows.Forms.Label
		Me._Label11_29 = New System.Windows.Forms.Label
		Me._Label11_30 = New System.Windows.Forms.Label
		Me._Label11_31 = New System.Windows.Forms.Label
		Me._Label11_32 = New System.Windows.Forms.Label
		Me._Label11_33 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label55 = New System.Windows.Forms.Label
		Me.Label56 = New System.Windows.Forms.Label
		Me.Label57 = New System.Windows.Forms.Label
		Me.Label58 = New System.Windows.Forms.Label
		Me.Label59 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label11 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Text = "Dignités et Débilités des Planètes"
		Me.ClientSize = New System.Drawing.Size(296, 246)
		Me.Location = New System.Drawing.Point(8, 27)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "Form3"
		Me.Command1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Command1.Text = "Fermer"
		Me.Command1.Size = New System.Drawing.Size(73, 17)
		Me.Command1.Location = New System.Drawing.Point(216, 224)
		Me.Command1.TabIndex = 45
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.CausesValidation = True
		Me.Command1.Enabled = True
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.TabStop = True
		Me.Command1.Name = "Command1"
		Me.Label28.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label28.Text = "  Dignités et Débilités des Planètes"
		Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label28.Size = New System.Drawing.Size(281, 17)
		Me.Label28.Location = New System.Drawing.Point(8, 8)
		Me.Label28.TabIndex = 44
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label28.Enabled = True
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.UseMnemonic = True
		Me.Label28.Visible = True
		Me.Label28.AutoSize = False
		Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label28.Name = "Label28"
		Me._Label11_24.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_24.Text = "P"
		Me._Label11_24.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_24.Size = New System.Drawing.Size(17, 17)
		Me._Label11_24.Location = New System.Drawing.Point(16, 200)
		Me._Label11_24.TabIndex = 43
		Me._Label11_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_24.Enabled = True
		Me._Label11_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_24.UseMnemonic = True
		Me._Label11_24.Visible = True
		Me._Label11_24.AutoSize = False
		Me._Label11_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_24.Name = "_Label11_24"
		Me._Label11_25.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_25.Text = "O"
		Me._Label11_25.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_25.Size = New System.Drawing.Size(17, 17)
		Me._Label11_25.Location = New System.Drawing.Point(16, 184)
		Me._Label11_25.TabIndex = 42
		Me._Label11_25.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_25.Enabled = True
		Me._Label11_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_25.UseMnemonic = True
		Me._Label11_25.Visible = True
		Me._Label11_25.AutoSize = False
		Me._Label11_25.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_25.Name = "_Label11_25"
		Me._Label11_26.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_26.Text = "I"
		Me._Label11_26.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_26.Size = New System.Drawing.Size(17, 17)
		Me._Label11_26.Location = New System.Drawing.Point(16, 168)
		Me._Label11_26.TabIndex = 41
		Me._Label11_26.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_26.Enabled = True
		Me._Label11_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_26.UseMnemonic = True
		Me._Label11_26.Visible = True
		Me._Label11_26.AutoSize = False
		Me._Label11_26.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_26.Name = "_Label11_26"
		Me._Label11_27.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_27.Text = "U"
		Me._Label11_27.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_27.Size = New System.Drawing.Size(17, 17)
		Me._Label11_27.Location = New System.Drawing.Point(16, 152)
		Me._Label11_27.TabIndex = 40
		Me._Label11_27.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_27.Enabled = True
		Me._Label11_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_27.UseMnemonic = True
		Me._Label11_27.Visible = True
		Me._Label11_27.AutoSize = False
		Me._Label11_27.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_27.Name = "_Label11_27"
		Me._Label11_28.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_28.Text = "Y"
		Me._Label11_28.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_28.Size = New System.Drawing.Size(17, 17)
		Me._Label11_28.Location = New System.Drawing.Point(16, 136)
		Me._Label11_28.TabIndex = 39
		Me._Label11_28.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_28.Enabled = True
		Me._Label11_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_28.UseMnemonic = True
		Me._Label11_28.Visible = True
		Me._Label11_28.AutoSize = False
		Me._Label11_28.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_28.Name = "_Label11_28"
		Me._Label11_29.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_29.Text = "T"
		Me._Label11_29.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_29.Size = New System.Drawing.Size(17, 17)
		Me._Label11_29.Location = New System.Drawing.Point(16, 120)
		Me._Label11_29.TabIndex = 38
		Me._Label11_29.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_29.Enabled = True
		Me._Label11_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_29.UseMnemonic = True
		Me._Label11_29.Visible = True
		Me._Label11_29.AutoSize = False
		Me._Label11_29.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_29.Name = "_Label11_29"
		Me._Label11_30.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_30.Text = "R"
		Me._Label11_30.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_30.Size = New System.Drawing.Size(17, 17)
		Me._Label11_30.Location = New System.Drawing.Point(16, 104)
		Me._Label11_30.TabIndex = 37
		Me._Label11_30.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_30.Enabled = True
		Me._Label11_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_30.UseMnemonic = True
		Me._Label11_30.Visible = True
		Me._Label11_30.AutoSize = False
		Me._Label11_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_30.Name = "_Label11_30"
		Me._Label11_31.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_31.Text = "E"
		Me._Label11_31.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_31.Size = New System.Drawing.Size(17, 17)
		Me._Label11_31.Location = New System.Drawing.Point(16, 88)
		Me._Label11_31.TabIndex = 36
		Me._Label11_31.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_31.Enabled = True
		Me._Label11_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_31.UseMnemonic = True
		Me._Label11_31.Visible = True
		Me._Label11_31.AutoSize = False
		Me._Label11_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_31.Name = "_Label11_31"
		Me._Label11_32.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_32.Text = "W"
		Me._Label11_32.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_32.Size = New System.Drawing.Size(17, 17)
		Me._Label11_32.Location = New System.Drawing.Point(16, 72)
		Me._Label11_32.TabIndex = 35
		Me._Label11_32.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_32.Enabled = True
		Me._Label11_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_32.UseMnemonic = True
		Me._Label11_32.Visible = True
		Me._Label11_32.AutoSize = False
		Me._Label11_32.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_32.Name = "_Label11_32"
		Me._Label11_33.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._Label11_33.Text = "Q"
		Me._Label11_33.Font = New System.Drawing.Font("HamburgSymbols", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label11_33.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label11_33.Size = New System.Drawing.Size(17, 17)
		Me._Label11_33.Location = New System.Drawing.Point(16, 56)
		Me._Label11_33.TabIndex = 34
		Me._Label11_33.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label11_33.Enabled = True
		Me._Label11_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label11_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label11_33.UseMnemonic = True
		Me._Label11_33.Visible = True
		Me._Label11_33.AutoSize = False
		Me._Label11_33.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label11_33.Name = "_Label11_33"
		Me.Label29.BackColor = System.Drawing.Color.FromArgb(225, 213, 181)
		Me.Label29.Text = " Exaltation"
		Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label29.Size = New System.Drawing.Size(73, 17)
		Me.Label29.Location = New System.Drawing.Point(40, 32)
		Me.Label29.TabIndex = 33
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label29.Enabled = True
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.UseMnemonic = True
		Me.Label29.Visible = True
		Me.Label29.AutoSize = False
		Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label29.Name = "Label29"
		Me.Label30.BackColor = System.Drawing.Color.FromArgb(225, 213, 181)
		Me.Label30.Text = " Exil"
		Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label30.Size = New System.Drawing.Size(73, 17)
		Me.Label30.Location = New System.Drawing.Point(128, 32)
		Me.Label30.TabIndex = 32
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label30.Enabled = True
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.UseMnemonic = True
		Me.Label30.Visible = True
		Me.Label30.AutoSize = False
		Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label30.Name = "Label30"
		Me.Label31.BackColor = System.Drawing.Color.FromArgb(225, 213, 181)
		Me.Label31.Text = " Chute"
		Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label31.Size = New System.Drawing.Size(73, 17)
		Me.Label31.Location = New System.Drawing.Point(216, 32)
		Me.Label31.TabIndex = 31
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label31.Enabled = True
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.UseMnemonic = True
		Me.Label31.Visible = True
		Me.Label31.AutoSize = False
		Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label31.Name = "Label31"
		Me.Label32.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label32.Text = " Bélier"
		Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label32.Size = New System.Drawing.Size(73, 17)
		Me.Label32.Location = New System.Drawing.Point(40, 56)
		Me.Label32.TabIndex = 30
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label32.Enabled = True
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.UseMnemonic = True
		Me.Label32.Visible = True
		Me.Label32.AutoSize = False
		Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label32.Name = "Label32"
		Me.Label33.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label33.Text = " Taureau"
		Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label33.Size = New System.Drawing.Size(73, 17)
		Me.Label33.Location = New System.Drawing.Point(40, 72)
		Me.Label33.TabIndex = 29
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label33.Enabled = True
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.UseMnemonic = True
		Me.Label33.Visible = True
		Me.Label33.AutoSize = False
		Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label33.Name = "Label33"
		Me.Label34.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label34.Text = " Vierge"
		Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label34.Size = New System.Drawing.Size(73, 17)
		Me.Label34.Location = New System.Drawing.Point(40, 88)
		Me.Label34.TabIndex = 28
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label34.Enabled = True
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.UseMnemonic = True
		Me.Label34.Visible = True
		Me.Label34.AutoSize = False
		Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label34.Name = "Label34"
		Me.Label35.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label35.Text = " Poissons"
		Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label35.Size = New System.Drawing.Size(73, 17)
		Me.Label35.Location = New System.Drawing.Point(40, 104)
		Me.Label35.TabIndex = 27
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label35.Enabled = True
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.UseMnemonic = True
		Me.Label35.Visible = True
		Me.Label35.AutoSize = False
		Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label35.Name = "Label35"
		Me.Label36.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label36.Text = " Capricorne"
		Me.Label36.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label36.Size = New System.Drawing.Size(73, 17)
		Me.Label36.Location = New System.Drawing.Point(40, 120)
		Me.Label36.TabIndex = 26
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label36.Enabled = True
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.UseMnemonic = True
		Me.Label36.Visible = True
		Me.Label36.AutoSize = False
		Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label36.Name = "Label36"
		Me.Label37.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label37.Text = " Cancer"
		Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label37.Size = New System.Drawing.Size(73, 17)
		Me.Label37.Location = New System.Drawing.Point(40, 136)
		Me.Label37.TabIndex = 25
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label37.Enabled = True
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.UseMnemonic = True
		Me.Label37.Visible = True
		Me.Label37.AutoSize = False
		Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label37.Name = "Label37"
		Me.Label38.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label38.Text = " Balance"
		Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label38.Size = New System.Drawing.Size(73, 17)
		Me.Label38.Location = New System.Drawing.Point(40, 152)
		Me.Label38.TabIndex = 24
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label38.Enabled = True
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.UseMnemonic = True
		Me.Label38.Visible = True
		Me.Label38.AutoSize = False
		Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label38.Name = "Label38"
		Me.Label39.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label39.Text = " Scorpion"
		Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label39.Size = New System.Drawing.Size(73, 17)
		Me.Label39.Location = New System.Drawing.Point(40, 168)
		Me.Label39.TabIndex = 23
		Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label39.Enabled = True
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.UseMnemonic = True
		Me.Label39.Visible = True
		Me.Label39.AutoSize = False
		Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label39.Name = "Label39"
		Me.Label40.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label40.Text = " Lion"
		Me.Label40.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label40.Size = New System.Drawing.Size(73, 17)
		Me.Label40.Location = New System.Drawing.Point(40, 184)
		Me.Label40.TabIndex = 22
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label40.Enabled = True
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.UseMnemonic = True
		Me.Label40.Visible = True
		Me.Label40.AutoSize = False
		Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label40.Name = "Label40"
		Me.Label41.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label41.Text = " Bélier"
		Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label41.Size = New System.Drawing.Size(73, 17)
		Me.Label41.Location = New System.Drawing.Point(40, 200)
		Me.Label41.TabIndex = 21
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label41.Enabled = True
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.UseMnemonic = True
		Me.Label41.Visible = True
		Me.Label41.AutoSize = False
		Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label41.Name = "Label41"
		Me.Label42.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label42.Text = " Verseau"
		Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label42.Size = New System.Drawing.Size(73, 17)
		Me.Label42.Location = New System.Drawing.Point(128, 56)
		Me.Label42.TabIndex = 20
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label42.Enabled = True
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.UseMnemonic = True
		Me.Label42.Visible = True
		Me.Label42.AutoSize = False
		Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label42.Name = "Label42"
		Me.Label43.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label43.Text = " Capriconre"
		Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label43.Size = New System.Drawing.Size(73, 17)
		Me.Label43.Location = New System.Drawing.Point(128, 72)
		Me.Label43.TabIndex = 19
		Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label43.Enabled = True
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.UseMnemonic = True
		Me.Label43.Visible = True
		Me.Label43.AutoSize = False
		Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label43.Name = "Label43"
		Me.Label44.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label44.Text = " Sagittaire"
		Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label44.Size = New System.Drawing.Size(73, 17)
		Me.Label44.Location = New System.Drawing.Point(128, 88)
		Me.Label44.TabIndex = 18
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label44.Enabled = True
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.UseMnemonic = True
		Me.Label44.Visible = True
		Me.Label44.AutoSize = False
		Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label44.Name = "Label44"
		Me.Label45.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label45.Text = " Scorpion"
		Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label45.Size = New System.Drawing.Size(73, 17)
		Me.Label45.Location = New System.Drawing.Point(128, 104)
		Me.Label45.TabIndex = 17
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label45.Enabled = True
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.UseMnemonic = True
		Me.Label45.Visible = True
		Me.Label45.AutoSize = False
		Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label45.Name = "Label45"
		Me.Label46.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label46.Text = " Balance"
		Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label46.Size = New System.Drawing.Size(73, 17)
		Me.Label46.Location = New System.Drawing.Point(128, 120)
		Me.Label46.TabIndex = 16
		Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label46.Enabled = True
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.UseMnemonic = True
		Me.Label46.Visible = True
		Me.Label46.AutoSize = False
		Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label46.Name = "Label46"
		Me.Label47.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label47.Text = " Gémeaux"
		Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label47.Size = New System.Drawing.Size(73, 17)
		Me.Label47.Location = New System.Drawing.Point(128, 136)
		Me.Label47.TabIndex = 15
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label47.Enabled = True
		Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.UseMnemonic = True
		Me.Label47.Visible = True
		Me.Label47.AutoSize = False
		Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label47.Name = "Label47"
		Me.Label48.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label48.Text = " Cancer"
		Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label48.Size = New System.Drawing.Size(73, 17)
		Me.Label48.Location = New System.Drawing.Point(128, 152)
		Me.Label48.TabIndex = 14
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label48.Enabled = True
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.UseMnemonic = True
		Me.Label48.Visible = True
		Me.Label48.AutoSize = False
		Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label48.Name = "Label48"
		Me.Label49.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label49.Text = " Lion"
		Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label49.Size = New System.Drawing.Size(73, 17)
		Me.Label49.Location = New System.Drawing.Point(128, 168)
		Me.Label49.TabIndex = 13
		Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label49.Enabled = True
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.UseMnemonic = True
		Me.Label49.Visible = True
		Me.Label49.AutoSize = False
		Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label49.Name = "Label49"
		Me.Label50.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label50.Text = " Vierge"
		Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label50.Size = New System.Drawing.Size(73, 17)
		Me.Label50.Location = New System.Drawing.Point(128, 184)
		Me.Label50.TabIndex = 12
		Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label50.Enabled = True
		Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label50.UseMnemonic = True
		Me.Label50.Visible = True
		Me.Label50.AutoSize = False
		Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label50.Name = "Label50"
		Me.Label51.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label51.Text = " Taureau"
		Me.Label51.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label51.Size = New System.Drawing.Size(73, 17)
		Me.Label51.Location = New System.Drawing.Point(128, 200)
		Me.Label51.TabIndex = 11
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label51.Enabled = True
		Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label51.UseMnemonic = True
		Me.Label51.Visible = True
		Me.Label51.AutoSize = False
		Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label51.Name = "Label51"
		Me.Label52.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label52.Text = " Balance"
		Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label52.Size = New System.Drawing.Size(73, 17)
		Me.Label52.Location = New System.Drawing.Point(216, 56)
		Me.Label52.TabIndex = 10
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label52.Enabled = True
		Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label52.UseMnemonic = True
		Me.Label52.Visible = True
		Me.Label52.AutoSize = False
		Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label52.Name = "Label52"
		Me.Label53.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label53.Text = " Scorpion"
		Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label53.Size = New System.Drawing.Size(73, 17)
		Me.Label53.Location = New System.Drawing.Point(216, 72)
		Me.Label53.TabIndex = 9
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label53.Enabled = True
		Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label53.UseMnemonic = True
		Me.Label53.Visible = True
		Me.Label53.AutoSize = False
		Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label53.Name = "Label53"
		Me.Label54.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label54.Text = " Poisson"
		Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label54.Size = New System.Drawing.Size(73, 17)
		Me.Label54.Location = New System.Drawing.Point(216, 88)
		Me.Label54.TabIndex = 8
		Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label54.Enabled = True
		Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label54.UseMnemonic = True
		Me.Label54.Visible = True
		Me.Label54.AutoSize = False
		Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label54.Name = "Label54"
		Me.Label55.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label55.Text = " Vierge"
		Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label55.Size = New System.Drawing.Size(73, 17)
		Me.Label55.Location = New System.Drawing.Point(216, 104)
		Me.Label55.TabIndex = 7
		Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label55.Enabled = True
		Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label55.UseMnemonic = True
		Me.Label55.Visible = True
		Me.Label55.AutoSize = False
		Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label55.Name = "Label55"
		Me.Label56.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label56.Text = " Cancer"
		Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label56.Size = New System.Drawing.Size(73, 17)
		Me.Label56.Location = New System.Drawing.Point(216, 120)
		Me.Label56.TabIndex = 6
		Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label56.Enabled = True
		Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label56.UseMnemonic = True
		Me.Label56.Visible = True
		Me.Label56.AutoSize = False
		Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label56.Name = "Label56"
		Me.Label57.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label57.Text = " Capricorne"
		Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label57.Size = New System.Drawing.Size(73, 17)
		Me.Label57.Location = New System.Drawing.Point(216, 136)
		Me.Label57.TabIndex = 5
		Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label57.Enabled = True
		Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.UseMnemonic = True
		Me.Label57.Visible = True
		Me.Label57.AutoSize = False
		Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label57.Name = "Label57"
		Me.Label58.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label58.Text = " Bélier"
		Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label58.Size = New System.Drawing.Size(73, 17)
		Me.Label58.Location = New System.Drawing.Point(216, 152)
		Me.Label58.TabIndex = 4
		Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label58.Enabled = True
		Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label58.UseMnemonic = True
		Me.Label58.Visible = True
		Me.Label58.AutoSize = False
		Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label58.Name = "Label58"
		Me.Label59.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label59.Text = " Taureau"
		Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label59.Size = New System.Drawing.Size(73, 17)
		Me.Label59.Location = New System.Drawing.Point(216, 168)
		Me.Label59.TabIndex = 3
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label59.Enabled = True
		Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.UseMnemonic = True
		Me.Label59.Visible = True
		Me.Label59.AutoSize = False
		Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label59.Name = "Label59"
		Me.Label60.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label60.Text = " Verseau"
		Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label60.Size = New System.Drawing.Size(73, 17)
		Me.Label60.Location = New System.Drawing.Point(216, 184)
		Me.Label60.TabIndex = 2
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label60.Enabled = True
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.UseMnemonic = True
		Me.Label60.Visible = True
		Me.Label60.AutoSize = False
		Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label60.Name = "Label60"
		Me.Label61.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label61.Text = " Balance"
		Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label61.Size = New System.Drawing.Size(73, 17)
		Me.Label61.Location = New System.Drawing.Point(216, 200)
		Me.Label61.TabIndex = 1
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label61.Enabled = True
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.UseMnemonic = True
		Me.Label61.Visible = True
		Me.Label61.AutoSize = False
		Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label61.Name = "Label61"
		Me.Label62.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label62.Size = New System.Drawing.Size(9, 193)
		Me.Label62.Location = New System.Drawing.Point(8, 24)
		Me.Label62.TabIndex = 0
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label62.Enabled = True
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.UseMnemonic = True
		Me.Label62.Visible = True
		Me.Label62.AutoSize = False
		Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label62.Name = "Label62"
		Me.Controls.Add(Command1)
		Me.Controls.Add(Label28)
		Me.Controls.Add(_Label11_24)
		Me.Controls.Add(_Label11_25)
		Me.Controls.Add(_Label11_26)
		Me.Controls.Add(_Label11_27)
		Me.Controls.Add(_Label11_28)
		Me.Controls.Add(_Label11_29)
		Me.Controls.Add(_Label11_30)
		Me.Controls.Add(_Label11_31)
		Me.Controls.Add(_Label11_32)
		Me.Controls.Add(_Label11_33)
		Me.Controls.Add(Label29)
		Me.Controls.Add(Label30)
		Me.Controls.Add(Label31)
		Me.Controls.Add(Label32)
		Me.Controls.Add(Label33)
		Me.Controls.Add(Label34)
		Me.Controls.Add(Label35)
		Me.Controls.Add(Label36)
		Me.Controls.Add(Label37)
		Me.Controls.Add(Label38)
		Me.Controls.Add(Label39)
		Me.Controls.Add(Label40)
		Me.Controls.Add(Label41)
		Me.Controls.Add(Label42)
		Me.Controls.Add(Label43)
		Me.Controls.Add(Label44)
		Me.Controls.Add(Label45)
		Me.Controls.Add(Label46)
		Me.Controls.Add(Label47)
		Me.Controls.Add(Label48)
		Me.Controls.Add(Label49)
		Me.Controls.Add(Label50)
		Me.Controls.Add(Label51)
		Me.Controls.Add(Label52)
		Me.Controls.Add(Label53)
		Me.Controls.Add(Label54)
		Me.Controls.Add(Label55)
		Me.Controls.Add(Label56)
		Me.Controls.Add(Label57)
		Me.Controls.Add(Label58)
		Me.Controls.Add(Label59)
		Me.Controls.Add(Label60)
		Me.Controls.Add(Label61)
		Me.Controls.Add(Label62)
		Me.Label11.SetIndex(_Label11_24, CType(24, Short))
		Me.Label11.SetIndex(_Label11_25, CType(25, Short))
		Me.Label11.SetIndex(_Label11_26, CType(26, Short))
		Me.Label11.SetIndex(_Label11_27, CType(27, Short))
		Me.Label11.SetIndex(_Label11_28, CType(28, Short))
		Me.Label11.SetIndex(_Label11_29, CType(29, Short))
		Me.Label11.SetIndex(_Label11_30, CType(30, Short))
		Me.Label11.SetIndex(_Label11_31, CType(31, Short))
		Me.Label11.SetIndex(_Label11_32, CType(32, Short))
		Me.Label11.SetIndex(_Label11_33, CType(33, Short))
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
