<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParc
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = MDIDGI
		MDIDGI.Show()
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
	Public WithEvents ccpper As System.Windows.Forms.TextBox
	Public WithEvents typvoie As System.Windows.Forms.TextBox
	Public WithEvents gpdl As System.Windows.Forms.TextBox
	Public WithEvents gparbat As System.Windows.Forms.CheckBox
	Public WithEvents _Frame1_0 As System.Windows.Forms.Panel
	Public WithEvents gpafpd As System.Windows.Forms.TextBox
	Public WithEvents ccovoi As System.Windows.Forms.TextBox
	Public WithEvents dnupla As System.Windows.Forms.TextBox
	Public WithEvents ccopre As System.Windows.Forms.TextBox
	Public WithEvents ccosec As System.Windows.Forms.TextBox
	Public WithEvents OptionPDL0 As System.Windows.Forms.RadioButton
	Public WithEvents gparnf As System.Windows.Forms.CheckBox
	Public WithEvents ccoarp As System.Windows.Forms.TextBox
	Public WithEvents dreflf As System.Windows.Forms.TextBox
	Public WithEvents dsrpar As System.Windows.Forms.TextBox
	Public WithEvents ccocif As System.Windows.Forms.TextBox
	Public WithEvents dparpi As System.Windows.Forms.TextBox
	Public WithEvents gurbpa As System.Windows.Forms.TextBox
	Public WithEvents dnupldl As System.Windows.Forms.TextBox
	Public WithEvents ccosecr As System.Windows.Forms.TextBox
	Public WithEvents cprsecr As System.Windows.Forms.TextBox
	Public WithEvents jdatat As System.Windows.Forms.TextBox
	Public WithEvents dnuplar As System.Windows.Forms.TextBox
	Public WithEvents dcntpa As System.Windows.Forms.TextBox
	Public WithEvents Libelle As System.Windows.Forms.TextBox
	Public WithEvents dnvoiri As System.Windows.Forms.TextBox
	Public WithEvents dindic As System.Windows.Forms.TextBox
	Public WithEvents ccoriv As System.Windows.Forms.TextBox
	Public WithEvents ccodir As System.Windows.Forms.TextBox
	Public WithEvents dnupro As System.Windows.Forms.TextBox
	Public WithEvents _Label7_10 As System.Windows.Forms.Label
	Public WithEvents _Label7_9 As System.Windows.Forms.Label
	Public WithEvents _Label7_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label7_2 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents label As System.Windows.Forms.Label
	Public WithEvents _Label7_0 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents _Label5_0 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents lbl_ccocif As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents _Label7_7 As System.Windows.Forms.Label
	Public WithEvents _Label7_1 As System.Windows.Forms.Label
	Public WithEvents _Label7_3 As System.Windows.Forms.Label
	Public WithEvents _Label7_6 As System.Windows.Forms.Label
	Public WithEvents _Label7_4 As System.Windows.Forms.Label
	Public WithEvents _Label7_5 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me.ccpper = New System.Windows.Forms.TextBox()
		Me.typvoie = New System.Windows.Forms.TextBox()
		Me.gpdl = New System.Windows.Forms.TextBox()
		Me._Frame1_0 = New System.Windows.Forms.Panel()
		Me.gparbat = New System.Windows.Forms.CheckBox()
		Me.gpafpd = New System.Windows.Forms.TextBox()
		Me.ccovoi = New System.Windows.Forms.TextBox()
		Me.dnupla = New System.Windows.Forms.TextBox()
		Me.ccopre = New System.Windows.Forms.TextBox()
		Me.ccosec = New System.Windows.Forms.TextBox()
		Me.OptionPDL0 = New System.Windows.Forms.RadioButton()
		Me.gparnf = New System.Windows.Forms.CheckBox()
		Me.ccoarp = New System.Windows.Forms.TextBox()
		Me.dreflf = New System.Windows.Forms.TextBox()
		Me.dsrpar = New System.Windows.Forms.TextBox()
		Me.ccocif = New System.Windows.Forms.TextBox()
		Me.dparpi = New System.Windows.Forms.TextBox()
		Me.gurbpa = New System.Windows.Forms.TextBox()
		Me.dnupldl = New System.Windows.Forms.TextBox()
		Me.ccosecr = New System.Windows.Forms.TextBox()
		Me.cprsecr = New System.Windows.Forms.TextBox()
		Me.jdatat = New System.Windows.Forms.TextBox()
		Me.dnuplar = New System.Windows.Forms.TextBox()
		Me.dcntpa = New System.Windows.Forms.TextBox()
		Me.Libelle = New System.Windows.Forms.TextBox()
		Me.dnvoiri = New System.Windows.Forms.TextBox()
		Me.dindic = New System.Windows.Forms.TextBox()
		Me.ccoriv = New System.Windows.Forms.TextBox()
		Me.ccodir = New System.Windows.Forms.TextBox()
		Me.dnupro = New System.Windows.Forms.TextBox()
		Me._Label7_10 = New System.Windows.Forms.Label()
		Me._Label7_9 = New System.Windows.Forms.Label()
		Me._Label7_8 = New System.Windows.Forms.Label()
		Me._Label3_2 = New System.Windows.Forms.Label()
		Me._Label3_1 = New System.Windows.Forms.Label()
		Me._Label3_0 = New System.Windows.Forms.Label()
		Me._Label7_2 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.label = New System.Windows.Forms.Label()
		Me._Label7_0 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me._Label5_0 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.lbl_ccocif = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me._Label7_7 = New System.Windows.Forms.Label()
		Me._Label7_1 = New System.Windows.Forms.Label()
		Me._Label7_3 = New System.Windows.Forms.Label()
		Me._Label7_6 = New System.Windows.Forms.Label()
		Me._Label7_4 = New System.Windows.Forms.Label()
		Me._Label7_5 = New System.Windows.Forms.Label()
		Me.lblTitre = New System.Windows.Forms.Label()
		Me.Frame1 = New Microsoft.VisualBasic.Compatibility.VB6.PanelArray(Me.components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		Me._Frame1_0.SuspendLayout()
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1, Me._Surface_2, Me._Surface_3})
		Me.ShapeContainer1.Size = New System.Drawing.Size(1049, 582)
		Me.ShapeContainer1.TabIndex = 53
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, 0)
		Me._Surface_0.Location = New System.Drawing.Point(2, 22)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(627, 101)
		'
		'_Surface_1
		'
		Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_1.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_1, 1)
		Me._Surface_1.Location = New System.Drawing.Point(2, 128)
		Me._Surface_1.Name = "_Surface_1"
		Me._Surface_1.Size = New System.Drawing.Size(627, 96)
		'
		'_Surface_2
		'
		Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_2.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_2, 2)
		Me._Surface_2.Location = New System.Drawing.Point(3, 232)
		Me._Surface_2.Name = "_Surface_2"
		Me._Surface_2.Size = New System.Drawing.Size(277, 117)
		'
		'_Surface_3
		'
		Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_3.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_3, 3)
		Me._Surface_3.Location = New System.Drawing.Point(287, 232)
		Me._Surface_3.Name = "_Surface_3"
		Me._Surface_3.Size = New System.Drawing.Size(341, 117)
		'
		'ccpper
		'
		Me.ccpper.AcceptsReturn = True
		Me.ccpper.BackColor = System.Drawing.SystemColors.Window
		Me.ccpper.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccpper.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccpper.Location = New System.Drawing.Point(266, 92)
		Me.ccpper.MaxLength = 0
		Me.ccpper.Name = "ccpper"
		Me.ccpper.ReadOnly = True
		Me.ccpper.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccpper.Size = New System.Drawing.Size(59, 20)
		Me.ccpper.TabIndex = 52
		'
		'typvoie
		'
		Me.typvoie.AcceptsReturn = True
		Me.typvoie.BackColor = System.Drawing.SystemColors.Window
		Me.typvoie.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.typvoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.typvoie.Location = New System.Drawing.Point(148, 152)
		Me.typvoie.MaxLength = 0
		Me.typvoie.Name = "typvoie"
		Me.typvoie.ReadOnly = True
		Me.typvoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.typvoie.Size = New System.Drawing.Size(93, 20)
		Me.typvoie.TabIndex = 50
		'
		'gpdl
		'
		Me.gpdl.AcceptsReturn = True
		Me.gpdl.BackColor = System.Drawing.SystemColors.Window
		Me.gpdl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gpdl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gpdl.Location = New System.Drawing.Point(345, 316)
		Me.gpdl.MaxLength = 0
		Me.gpdl.Name = "gpdl"
		Me.gpdl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gpdl.Size = New System.Drawing.Size(268, 20)
		Me.gpdl.TabIndex = 49
		'
		'_Frame1_0
		'
		Me._Frame1_0.BackColor = System.Drawing.SystemColors.Window
		Me._Frame1_0.Controls.Add(Me.gparbat)
		Me._Frame1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Frame1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame1.SetIndex(Me._Frame1_0, CType(0, Short))
		Me._Frame1_0.Location = New System.Drawing.Point(9, 288)
		Me._Frame1_0.Name = "_Frame1_0"
		Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_0.Size = New System.Drawing.Size(258, 27)
		Me._Frame1_0.TabIndex = 47
		'
		'gparbat
		'
		Me.gparbat.BackColor = System.Drawing.SystemColors.Control
		Me.gparbat.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.gparbat.Cursor = System.Windows.Forms.Cursors.Default
		Me.gparbat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.gparbat.Location = New System.Drawing.Point(5, 6)
		Me.gparbat.Name = "gparbat"
		Me.gparbat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gparbat.Size = New System.Drawing.Size(246, 15)
		Me.gparbat.TabIndex = 48
		Me.gparbat.TabStop = False
		Me.gparbat.Text = "Parcelle référençant un bâtiment "
		Me.gparbat.UseVisualStyleBackColor = False
		'
		'gpafpd
		'
		Me.gpafpd.AcceptsReturn = True
		Me.gpafpd.BackColor = System.Drawing.SystemColors.Window
		Me.gpafpd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gpafpd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gpafpd.Location = New System.Drawing.Point(62, 320)
		Me.gpafpd.MaxLength = 0
		Me.gpafpd.Name = "gpafpd"
		Me.gpafpd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gpafpd.Size = New System.Drawing.Size(205, 20)
		Me.gpafpd.TabIndex = 45
		'
		'ccovoi
		'
		Me.ccovoi.AcceptsReturn = True
		Me.ccovoi.BackColor = System.Drawing.SystemColors.Window
		Me.ccovoi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccovoi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccovoi.Location = New System.Drawing.Point(147, 198)
		Me.ccovoi.MaxLength = 0
		Me.ccovoi.Name = "ccovoi"
		Me.ccovoi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccovoi.Size = New System.Drawing.Size(93, 20)
		Me.ccovoi.TabIndex = 43
		'
		'dnupla
		'
		Me.dnupla.AcceptsReturn = True
		Me.dnupla.BackColor = System.Drawing.SystemColors.Window
		Me.dnupla.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dnupla.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dnupla.Location = New System.Drawing.Point(145, 92)
		Me.dnupla.MaxLength = 0
		Me.dnupla.Name = "dnupla"
		Me.dnupla.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dnupla.Size = New System.Drawing.Size(63, 20)
		Me.dnupla.TabIndex = 39
		'
		'ccopre
		'
		Me.ccopre.AcceptsReturn = True
		Me.ccopre.BackColor = System.Drawing.SystemColors.Window
		Me.ccopre.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccopre.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccopre.Location = New System.Drawing.Point(9, 92)
		Me.ccopre.MaxLength = 0
		Me.ccopre.Name = "ccopre"
		Me.ccopre.ReadOnly = True
		Me.ccopre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccopre.Size = New System.Drawing.Size(56, 20)
		Me.ccopre.TabIndex = 38
		'
		'ccosec
		'
		Me.ccosec.AcceptsReturn = True
		Me.ccosec.BackColor = System.Drawing.SystemColors.Window
		Me.ccosec.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccosec.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccosec.Location = New System.Drawing.Point(79, 92)
		Me.ccosec.MaxLength = 0
		Me.ccosec.Name = "ccosec"
		Me.ccosec.ReadOnly = True
		Me.ccosec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccosec.Size = New System.Drawing.Size(46, 20)
		Me.ccosec.TabIndex = 37
		'
		'OptionPDL0
		'
		Me.OptionPDL0.BackColor = System.Drawing.SystemColors.Control
		Me.OptionPDL0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.OptionPDL0.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionPDL0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionPDL0.Location = New System.Drawing.Point(789, 240)
		Me.OptionPDL0.Name = "OptionPDL0"
		Me.OptionPDL0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionPDL0.Size = New System.Drawing.Size(219, 31)
		Me.OptionPDL0.TabIndex = 36
		Me.OptionPDL0.Text = "La parcelle n'appartient pas à une PDL"
		Me.OptionPDL0.UseVisualStyleBackColor = False
		'
		'gparnf
		'
		Me.gparnf.BackColor = System.Drawing.SystemColors.Control
		Me.gparnf.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.gparnf.Cursor = System.Windows.Forms.Cursors.Default
		Me.gparnf.ForeColor = System.Drawing.SystemColors.ControlText
		Me.gparnf.Location = New System.Drawing.Point(817, 351)
		Me.gparnf.Name = "gparnf"
		Me.gparnf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gparnf.Size = New System.Drawing.Size(177, 40)
		Me.gparnf.TabIndex = 34
		Me.gparnf.TabStop = False
		Me.gparnf.Text = "Parcelle non figurée au plan "
		Me.gparnf.UseVisualStyleBackColor = False
		'
		'ccoarp
		'
		Me.ccoarp.AcceptsReturn = True
		Me.ccoarp.BackColor = System.Drawing.SystemColors.Window
		Me.ccoarp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccoarp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccoarp.Location = New System.Drawing.Point(143, 268)
		Me.ccoarp.MaxLength = 0
		Me.ccoarp.Name = "ccoarp"
		Me.ccoarp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccoarp.Size = New System.Drawing.Size(33, 20)
		Me.ccoarp.TabIndex = 33
		Me.ccoarp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'dreflf
		'
		Me.dreflf.AcceptsReturn = True
		Me.dreflf.BackColor = System.Drawing.SystemColors.Window
		Me.dreflf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dreflf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dreflf.Location = New System.Drawing.Point(525, 28)
		Me.dreflf.MaxLength = 0
		Me.dreflf.Name = "dreflf"
		Me.dreflf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dreflf.Size = New System.Drawing.Size(88, 20)
		Me.dreflf.TabIndex = 24
		'
		'dsrpar
		'
		Me.dsrpar.AcceptsReturn = True
		Me.dsrpar.BackColor = System.Drawing.SystemColors.Window
		Me.dsrpar.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dsrpar.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dsrpar.Location = New System.Drawing.Point(933, 440)
		Me.dsrpar.MaxLength = 0
		Me.dsrpar.Name = "dsrpar"
		Me.dsrpar.ReadOnly = True
		Me.dsrpar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dsrpar.Size = New System.Drawing.Size(33, 20)
		Me.dsrpar.TabIndex = 23
		'
		'ccocif
		'
		Me.ccocif.AcceptsReturn = True
		Me.ccocif.BackColor = System.Drawing.SystemColors.Window
		Me.ccocif.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccocif.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccocif.Location = New System.Drawing.Point(525, 59)
		Me.ccocif.MaxLength = 0
		Me.ccocif.Name = "ccocif"
		Me.ccocif.ReadOnly = True
		Me.ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccocif.Size = New System.Drawing.Size(88, 20)
		Me.ccocif.TabIndex = 22
		Me.ccocif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ccocif.Visible = False
		'
		'dparpi
		'
		Me.dparpi.AcceptsReturn = True
		Me.dparpi.BackColor = System.Drawing.SystemColors.Window
		Me.dparpi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dparpi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dparpi.Location = New System.Drawing.Point(494, 198)
		Me.dparpi.MaxLength = 0
		Me.dparpi.Name = "dparpi"
		Me.dparpi.ReadOnly = True
		Me.dparpi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dparpi.Size = New System.Drawing.Size(80, 20)
		Me.dparpi.TabIndex = 21
		'
		'gurbpa
		'
		Me.gurbpa.AcceptsReturn = True
		Me.gurbpa.BackColor = System.Drawing.SystemColors.Window
		Me.gurbpa.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gurbpa.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gurbpa.Location = New System.Drawing.Point(929, 291)
		Me.gurbpa.MaxLength = 0
		Me.gurbpa.Name = "gurbpa"
		Me.gurbpa.ReadOnly = True
		Me.gurbpa.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gurbpa.Size = New System.Drawing.Size(26, 20)
		Me.gurbpa.TabIndex = 20
		'
		'dnupldl
		'
		Me.dnupldl.AcceptsReturn = True
		Me.dnupldl.BackColor = System.Drawing.SystemColors.Window
		Me.dnupldl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dnupldl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dnupldl.Location = New System.Drawing.Point(479, 269)
		Me.dnupldl.MaxLength = 0
		Me.dnupldl.Name = "dnupldl"
		Me.dnupldl.ReadOnly = True
		Me.dnupldl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dnupldl.Size = New System.Drawing.Size(52, 20)
		Me.dnupldl.TabIndex = 19
		Me.dnupldl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ccosecr
		'
		Me.ccosecr.AcceptsReturn = True
		Me.ccosecr.BackColor = System.Drawing.SystemColors.Window
		Me.ccosecr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccosecr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccosecr.Location = New System.Drawing.Point(515, 238)
		Me.ccosecr.MaxLength = 0
		Me.ccosecr.Name = "ccosecr"
		Me.ccosecr.ReadOnly = True
		Me.ccosecr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccosecr.Size = New System.Drawing.Size(42, 20)
		Me.ccosecr.TabIndex = 18
		'
		'cprsecr
		'
		Me.cprsecr.AcceptsReturn = True
		Me.cprsecr.BackColor = System.Drawing.SystemColors.Window
		Me.cprsecr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cprsecr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cprsecr.Location = New System.Drawing.Point(463, 238)
		Me.cprsecr.MaxLength = 0
		Me.cprsecr.Name = "cprsecr"
		Me.cprsecr.ReadOnly = True
		Me.cprsecr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cprsecr.Size = New System.Drawing.Size(46, 20)
		Me.cprsecr.TabIndex = 17
		'
		'jdatat
		'
		Me.jdatat.AcceptsReturn = True
		Me.jdatat.BackColor = System.Drawing.SystemColors.Window
		Me.jdatat.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.jdatat.ForeColor = System.Drawing.SystemColors.WindowText
		Me.jdatat.Location = New System.Drawing.Point(525, 92)
		Me.jdatat.MaxLength = 0
		Me.jdatat.Name = "jdatat"
		Me.jdatat.ReadOnly = True
		Me.jdatat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.jdatat.Size = New System.Drawing.Size(88, 20)
		Me.jdatat.TabIndex = 16
		'
		'dnuplar
		'
		Me.dnuplar.AcceptsReturn = True
		Me.dnuplar.BackColor = System.Drawing.SystemColors.Window
		Me.dnuplar.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dnuplar.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dnuplar.Location = New System.Drawing.Point(558, 238)
		Me.dnuplar.MaxLength = 0
		Me.dnuplar.Name = "dnuplar"
		Me.dnuplar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dnuplar.Size = New System.Drawing.Size(55, 20)
		Me.dnuplar.TabIndex = 15
		'
		'dcntpa
		'
		Me.dcntpa.AcceptsReturn = True
		Me.dcntpa.BackColor = System.Drawing.SystemColors.Window
		Me.dcntpa.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dcntpa.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dcntpa.Location = New System.Drawing.Point(146, 238)
		Me.dcntpa.MaxLength = 0
		Me.dcntpa.Name = "dcntpa"
		Me.dcntpa.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dcntpa.Size = New System.Drawing.Size(95, 20)
		Me.dcntpa.TabIndex = 13
		Me.dcntpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Libelle
		'
		Me.Libelle.AcceptsReturn = True
		Me.Libelle.BackColor = System.Drawing.SystemColors.Window
		Me.Libelle.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Libelle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Libelle.Location = New System.Drawing.Point(246, 152)
		Me.Libelle.MaxLength = 0
		Me.Libelle.Name = "Libelle"
		Me.Libelle.ReadOnly = True
		Me.Libelle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Libelle.Size = New System.Drawing.Size(367, 20)
		Me.Libelle.TabIndex = 11
		'
		'dnvoiri
		'
		Me.dnvoiri.AcceptsReturn = True
		Me.dnvoiri.BackColor = System.Drawing.SystemColors.Window
		Me.dnvoiri.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dnvoiri.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dnvoiri.Location = New System.Drawing.Point(10, 152)
		Me.dnvoiri.MaxLength = 0
		Me.dnvoiri.Name = "dnvoiri"
		Me.dnvoiri.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dnvoiri.Size = New System.Drawing.Size(63, 20)
		Me.dnvoiri.TabIndex = 8
		'
		'dindic
		'
		Me.dindic.AcceptsReturn = True
		Me.dindic.BackColor = System.Drawing.SystemColors.Window
		Me.dindic.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dindic.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dindic.Location = New System.Drawing.Point(79, 152)
		Me.dindic.MaxLength = 0
		Me.dindic.Name = "dindic"
		Me.dindic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dindic.Size = New System.Drawing.Size(63, 20)
		Me.dindic.TabIndex = 7
		'
		'ccoriv
		'
		Me.ccoriv.AcceptsReturn = True
		Me.ccoriv.BackColor = System.Drawing.SystemColors.Window
		Me.ccoriv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccoriv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccoriv.Location = New System.Drawing.Point(12, 198)
		Me.ccoriv.MaxLength = 0
		Me.ccoriv.Name = "ccoriv"
		Me.ccoriv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccoriv.Size = New System.Drawing.Size(93, 20)
		Me.ccoriv.TabIndex = 5
		'
		'ccodir
		'
		Me.ccodir.AcceptsReturn = True
		Me.ccodir.BackColor = System.Drawing.SystemColors.Window
		Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccodir.Location = New System.Drawing.Point(897, 40)
		Me.ccodir.MaxLength = 0
		Me.ccodir.Name = "ccodir"
		Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccodir.Size = New System.Drawing.Size(63, 20)
		Me.ccodir.TabIndex = 3
		Me.ccodir.Visible = False
		'
		'dnupro
		'
		Me.dnupro.AcceptsReturn = True
		Me.dnupro.BackColor = System.Drawing.SystemColors.Window
		Me.dnupro.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dnupro.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dnupro.Location = New System.Drawing.Point(94, 28)
		Me.dnupro.MaxLength = 0
		Me.dnupro.Name = "dnupro"
		Me.dnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dnupro.Size = New System.Drawing.Size(130, 20)
		Me.dnupro.TabIndex = 1
		'
		'_Label7_10
		'
		Me._Label7_10.BackColor = System.Drawing.Color.Transparent
		Me._Label7_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_10, CType(10, Short))
		Me._Label7_10.Location = New System.Drawing.Point(152, 135)
		Me._Label7_10.Name = "_Label7_10"
		Me._Label7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_10.Size = New System.Drawing.Size(63, 17)
		Me._Label7_10.TabIndex = 51
		Me._Label7_10.Text = "Nature"
		'
		'_Label7_9
		'
		Me._Label7_9.BackColor = System.Drawing.Color.Transparent
		Me._Label7_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_9, CType(9, Short))
		Me._Label7_9.Location = New System.Drawing.Point(14, 323)
		Me._Label7_9.Name = "_Label7_9"
		Me._Label7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_9.Size = New System.Drawing.Size(122, 17)
		Me._Label7_9.TabIndex = 46
		Me._Label7_9.Text = "FP/DP"
		'
		'_Label7_8
		'
		Me._Label7_8.BackColor = System.Drawing.Color.Transparent
		Me._Label7_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_8, CType(8, Short))
		Me._Label7_8.Location = New System.Drawing.Point(148, 181)
		Me._Label7_8.Name = "_Label7_8"
		Me._Label7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_8.Size = New System.Drawing.Size(84, 17)
		Me._Label7_8.TabIndex = 44
		Me._Label7_8.Text = "Code voie"
		'
		'_Label3_2
		'
		Me._Label3_2.BackColor = System.Drawing.Color.Transparent
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(145, 73)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(44, 17)
		Me._Label3_2.TabIndex = 42
		Me._Label3_2.Text = "N° plan"
		'
		'_Label3_1
		'
		Me._Label3_1.BackColor = System.Drawing.Color.Transparent
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(79, 71)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(44, 17)
		Me._Label3_1.TabIndex = 41
		Me._Label3_1.Text = "Section"
		'
		'_Label3_0
		'
		Me._Label3_0.BackColor = System.Drawing.Color.Transparent
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(10, 71)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(44, 17)
		Me._Label3_0.TabIndex = 40
		Me._Label3_0.Text = "Préfixe"
		'
		'_Label7_2
		'
		Me._Label7_2.BackColor = System.Drawing.Color.Transparent
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
		Me._Label7_2.Location = New System.Drawing.Point(15, 272)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(122, 17)
		Me._Label7_2.TabIndex = 35
		Me._Label7_2.Text = "Indice d'arpentage"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(379, 30)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(161, 17)
		Me.Label13.TabIndex = 32
		Me.Label13.Text = "Référence livre foncier"
		'
		'label
		'
		Me.label.BackColor = System.Drawing.Color.Transparent
		Me.label.Cursor = System.Windows.Forms.Cursors.Default
		Me.label.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label.Location = New System.Drawing.Point(263, 75)
		Me.label.Name = "label"
		Me.label.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label.Size = New System.Drawing.Size(109, 17)
		Me.label.TabIndex = 31
		Me.label.Text = "Code trésorerie"
		'
		'_Label7_0
		'
		Me._Label7_0.BackColor = System.Drawing.Color.Transparent
		Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
		Me._Label7_0.Location = New System.Drawing.Point(491, 182)
		Me._Label7_0.Name = "_Label7_0"
		Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_0.Size = New System.Drawing.Size(122, 17)
		Me._Label7_0.TabIndex = 30
		Me._Label7_0.Text = "N° parcelle primitive"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(794, 293)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(106, 17)
		Me.Label6.TabIndex = 29
		Me.Label6.Text = "Caractère urbain"
		'
		'_Label5_0
		'
		Me._Label5_0.BackColor = System.Drawing.Color.Transparent
		Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
		Me._Label5_0.Location = New System.Drawing.Point(337, 271)
		Me._Label5_0.Name = "_Label5_0"
		Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_0.Size = New System.Drawing.Size(130, 17)
		Me._Label5_0.TabIndex = 28
		Me._Label5_0.Text = "N° d'ordre de la PDL"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(334, 241)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(135, 17)
		Me.Label4.TabIndex = 27
		Me.Label4.Text = "Parcelle de référence"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(379, 90)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(90, 17)
		Me.Label2.TabIndex = 26
		Me.Label2.Text = "Date de l'acte"
		'
		'lbl_ccocif
		'
		Me.lbl_ccocif.BackColor = System.Drawing.Color.Transparent
		Me.lbl_ccocif.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_ccocif.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_ccocif.Location = New System.Drawing.Point(379, 61)
		Me.lbl_ccocif.Name = "lbl_ccocif"
		Me.lbl_ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_ccocif.Size = New System.Drawing.Size(195, 17)
		Me.lbl_ccocif.TabIndex = 25
		Me.lbl_ccocif.Text = "Service de rattachement (SAGES)"
		Me.lbl_ccocif.Visible = False
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(10, 240)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(103, 17)
		Me.Label11.TabIndex = 14
		Me.Label11.Text = "Surface (ha/a/ca)"
		'
		'_Label7_7
		'
		Me._Label7_7.BackColor = System.Drawing.Color.Transparent
		Me._Label7_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_7, CType(7, Short))
		Me._Label7_7.Location = New System.Drawing.Point(247, 135)
		Me._Label7_7.Name = "_Label7_7"
		Me._Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_7.Size = New System.Drawing.Size(111, 17)
		Me._Label7_7.TabIndex = 12
		Me._Label7_7.Text = "Nom de la voie"
		'
		'_Label7_1
		'
		Me._Label7_1.BackColor = System.Drawing.Color.Transparent
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
		Me._Label7_1.Location = New System.Drawing.Point(80, 135)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(59, 17)
		Me._Label7_1.TabIndex = 10
		Me._Label7_1.Text = "B/T/Q"
		'
		'_Label7_3
		'
		Me._Label7_3.BackColor = System.Drawing.Color.Transparent
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
		Me._Label7_3.Location = New System.Drawing.Point(10, 135)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(57, 17)
		Me._Label7_3.TabIndex = 9
		Me._Label7_3.Text = "Numéro"
		'
		'_Label7_6
		'
		Me._Label7_6.BackColor = System.Drawing.Color.Transparent
		Me._Label7_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
		Me._Label7_6.Location = New System.Drawing.Point(12, 182)
		Me._Label7_6.Name = "_Label7_6"
		Me._Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_6.Size = New System.Drawing.Size(84, 17)
		Me._Label7_6.TabIndex = 6
		Me._Label7_6.Text = "Code Rivoli"
		'
		'_Label7_4
		'
		Me._Label7_4.BackColor = System.Drawing.Color.Transparent
		Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
		Me._Label7_4.Location = New System.Drawing.Point(898, 27)
		Me._Label7_4.Name = "_Label7_4"
		Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_4.Size = New System.Drawing.Size(122, 17)
		Me._Label7_4.TabIndex = 4
		Me._Label7_4.Text = "Code direction"
		Me._Label7_4.Visible = False
		'
		'_Label7_5
		'
		Me._Label7_5.BackColor = System.Drawing.Color.Transparent
		Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
		Me._Label7_5.Location = New System.Drawing.Point(9, 30)
		Me._Label7_5.Name = "_Label7_5"
		Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_5.Size = New System.Drawing.Size(110, 17)
		Me._Label7_5.TabIndex = 2
		Me._Label7_5.Text = "N° Compte"
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(0, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(629, 19)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = "                                                                    PARCELLE"
		'
		'frmParc
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1049, 582)
		Me.Controls.Add(Me.ccpper)
		Me.Controls.Add(Me.typvoie)
		Me.Controls.Add(Me.gpdl)
		Me.Controls.Add(Me._Frame1_0)
		Me.Controls.Add(Me.gpafpd)
		Me.Controls.Add(Me.ccovoi)
		Me.Controls.Add(Me.dnupla)
		Me.Controls.Add(Me.ccopre)
		Me.Controls.Add(Me.ccosec)
		Me.Controls.Add(Me.OptionPDL0)
		Me.Controls.Add(Me.gparnf)
		Me.Controls.Add(Me.ccoarp)
		Me.Controls.Add(Me.dreflf)
		Me.Controls.Add(Me.dsrpar)
		Me.Controls.Add(Me.ccocif)
		Me.Controls.Add(Me.dparpi)
		Me.Controls.Add(Me.gurbpa)
		Me.Controls.Add(Me.dnupldl)
		Me.Controls.Add(Me.ccosecr)
		Me.Controls.Add(Me.cprsecr)
		Me.Controls.Add(Me.jdatat)
		Me.Controls.Add(Me.dnuplar)
		Me.Controls.Add(Me.dcntpa)
		Me.Controls.Add(Me.Libelle)
		Me.Controls.Add(Me.dnvoiri)
		Me.Controls.Add(Me.dindic)
		Me.Controls.Add(Me.ccoriv)
		Me.Controls.Add(Me.ccodir)
		Me.Controls.Add(Me.dnupro)
		Me.Controls.Add(Me._Label7_10)
		Me.Controls.Add(Me._Label7_9)
		Me.Controls.Add(Me._Label7_8)
		Me.Controls.Add(Me._Label3_2)
		Me.Controls.Add(Me._Label3_1)
		Me.Controls.Add(Me._Label3_0)
		Me.Controls.Add(Me._Label7_2)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.label)
		Me.Controls.Add(Me._Label7_0)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me._Label5_0)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.lbl_ccocif)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me._Label7_7)
		Me.Controls.Add(Me._Label7_1)
		Me.Controls.Add(Me._Label7_3)
		Me.Controls.Add(Me._Label7_6)
		Me.Controls.Add(Me._Label7_4)
		Me.Controls.Add(Me._Label7_5)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmParc"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "ParcellePréfixe"
		Me._Frame1_0.ResumeLayout(False)
		CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
