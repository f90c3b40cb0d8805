<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSUF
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
	Public WithEvents postel As System.Windows.Forms.TextBox
	Public WithEvents topja As System.Windows.Forms.TextBox
	Public WithEvents dcmjor As System.Windows.Forms.TextBox
	Public WithEvents gnidom As System.Windows.Forms.CheckBox
	Public WithEvents drcsuba As System.Windows.Forms.TextBox
	Public WithEvents drcsub As System.Windows.Forms.TextBox
	Public WithEvents gnexps As System.Windows.Forms.TextBox
	Public WithEvents dnulot As System.Windows.Forms.TextBox
	Public WithEvents ccosecl As System.Windows.Forms.TextBox
	Public WithEvents ccoprel As System.Windows.Forms.TextBox
	Public WithEvents dsgrpf As System.Windows.Forms.TextBox
	Public WithEvents dclssf As System.Windows.Forms.TextBox
	Public WithEvents ccostn As System.Windows.Forms.TextBox
	Public WithEvents drgpos As System.Windows.Forms.TextBox
	Public WithEvents dcntsf As System.Windows.Forms.TextBox
	Public WithEvents ccosub As System.Windows.Forms.TextBox
	Public WithEvents dnuplal As System.Windows.Forms.TextBox
	Public WithEvents dnupdl As System.Windows.Forms.TextBox
	Public WithEvents dnupro As System.Windows.Forms.TextBox
	Public WithEvents rclsi As System.Windows.Forms.TextBox
	Public WithEvents cnatsp As System.Windows.Forms.TextBox
	Public WithEvents crgnum As System.Windows.Forms.TextBox
	Public WithEvents datja As System.Windows.Forms.TextBox
	Public WithEvents lbl_postel As System.Windows.Forms.Label
	Public WithEvents lbl_topja As System.Windows.Forms.Label
	Public WithEvents _Label27_1 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents _Label27_0 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents lbl_datja As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label27 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.postel = New System.Windows.Forms.TextBox
        Me.topja = New System.Windows.Forms.TextBox
        Me.dcmjor = New System.Windows.Forms.TextBox
        Me.gnidom = New System.Windows.Forms.CheckBox
        Me.drcsuba = New System.Windows.Forms.TextBox
        Me.drcsub = New System.Windows.Forms.TextBox
        Me.gnexps = New System.Windows.Forms.TextBox
        Me.dnulot = New System.Windows.Forms.TextBox
        Me.ccosecl = New System.Windows.Forms.TextBox
        Me.ccoprel = New System.Windows.Forms.TextBox
        Me.dsgrpf = New System.Windows.Forms.TextBox
        Me.dclssf = New System.Windows.Forms.TextBox
        Me.ccostn = New System.Windows.Forms.TextBox
        Me.drgpos = New System.Windows.Forms.TextBox
        Me.dcntsf = New System.Windows.Forms.TextBox
        Me.ccosub = New System.Windows.Forms.TextBox
        Me.dnuplal = New System.Windows.Forms.TextBox
        Me.dnupdl = New System.Windows.Forms.TextBox
        Me.dnupro = New System.Windows.Forms.TextBox
        Me.rclsi = New System.Windows.Forms.TextBox
        Me.cnatsp = New System.Windows.Forms.TextBox
        Me.crgnum = New System.Windows.Forms.TextBox
        Me.datja = New System.Windows.Forms.TextBox
        Me.lbl_postel = New System.Windows.Forms.Label
        Me.lbl_topja = New System.Windows.Forms.Label
        Me._Label27_1 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label27_0 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lbl_datja = New System.Windows.Forms.Label
        Me.Label27 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1, Me._Surface_2, Me._Surface_3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(635, 527)
        Me.ShapeContainer1.TabIndex = 44
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(3, 23)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(627, 57)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(2, 83)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(627, 130)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(2, 219)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(627, 57)
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
        Me._Surface_3.Location = New System.Drawing.Point(2, 282)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(627, 74)
        '
        'postel
        '
        Me.postel.AcceptsReturn = True
        Me.postel.BackColor = System.Drawing.SystemColors.Window
        Me.postel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.postel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.postel.Location = New System.Drawing.Point(209, 187)
        Me.postel.MaxLength = 0
        Me.postel.Name = "postel"
        Me.postel.ReadOnly = True
        Me.postel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.postel.Size = New System.Drawing.Size(52, 19)
        Me.postel.TabIndex = 42
        Me.postel.TabStop = False
        '
        'topja
        '
        Me.topja.AcceptsReturn = True
        Me.topja.BackColor = System.Drawing.SystemColors.Window
        Me.topja.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.topja.ForeColor = System.Drawing.SystemColors.WindowText
        Me.topja.Location = New System.Drawing.Point(249, 161)
        Me.topja.MaxLength = 0
        Me.topja.Name = "topja"
        Me.topja.ReadOnly = True
        Me.topja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.topja.Size = New System.Drawing.Size(38, 19)
        Me.topja.TabIndex = 40
        Me.topja.TabStop = False
        '
        'dcmjor
        '
        Me.dcmjor.AcceptsReturn = True
        Me.dcmjor.BackColor = System.Drawing.SystemColors.Window
        Me.dcmjor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcmjor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcmjor.Location = New System.Drawing.Point(88, 160)
        Me.dcmjor.MaxLength = 0
        Me.dcmjor.Name = "dcmjor"
        Me.dcmjor.ReadOnly = True
        Me.dcmjor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcmjor.Size = New System.Drawing.Size(38, 19)
        Me.dcmjor.TabIndex = 38
        Me.dcmjor.TabStop = False
        Me.dcmjor.Visible = False
        '
        'gnidom
        '
        Me.gnidom.BackColor = System.Drawing.SystemColors.Control
        Me.gnidom.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gnidom.Cursor = System.Windows.Forms.Cursors.Default
        Me.gnidom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gnidom.Location = New System.Drawing.Point(685, 164)
        Me.gnidom.Name = "gnidom"
        Me.gnidom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gnidom.Size = New System.Drawing.Size(113, 13)
        Me.gnidom.TabIndex = 37
        Me.gnidom.TabStop = False
        Me.gnidom.Text = "SUF non imposable"
        Me.gnidom.UseVisualStyleBackColor = False
        '
        'drcsuba
        '
        Me.drcsuba.AcceptsReturn = True
        Me.drcsuba.BackColor = System.Drawing.SystemColors.Window
        Me.drcsuba.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.drcsuba.ForeColor = System.Drawing.SystemColors.WindowText
        Me.drcsuba.Location = New System.Drawing.Point(274, 250)
        Me.drcsuba.MaxLength = 0
        Me.drcsuba.Name = "drcsuba"
        Me.drcsuba.ReadOnly = True
        Me.drcsuba.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.drcsuba.Size = New System.Drawing.Size(83, 19)
        Me.drcsuba.TabIndex = 34
        Me.drcsuba.TabStop = False
        Me.drcsuba.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'drcsub
        '
        Me.drcsub.AcceptsReturn = True
        Me.drcsub.BackColor = System.Drawing.SystemColors.Window
        Me.drcsub.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.drcsub.ForeColor = System.Drawing.SystemColors.WindowText
        Me.drcsub.Location = New System.Drawing.Point(275, 224)
        Me.drcsub.MaxLength = 0
        Me.drcsub.Name = "drcsub"
        Me.drcsub.ReadOnly = True
        Me.drcsub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.drcsub.Size = New System.Drawing.Size(79, 19)
        Me.drcsub.TabIndex = 33
        Me.drcsub.TabStop = False
        Me.drcsub.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gnexps
        '
        Me.gnexps.AcceptsReturn = True
        Me.gnexps.BackColor = System.Drawing.SystemColors.Window
        Me.gnexps.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gnexps.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gnexps.Location = New System.Drawing.Point(391, 28)
        Me.gnexps.MaxLength = 0
        Me.gnexps.Name = "gnexps"
        Me.gnexps.ReadOnly = True
        Me.gnexps.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gnexps.Size = New System.Drawing.Size(232, 19)
        Me.gnexps.TabIndex = 31
        Me.gnexps.TabStop = False
        '
        'dnulot
        '
        Me.dnulot.AcceptsReturn = True
        Me.dnulot.BackColor = System.Drawing.SystemColors.Window
        Me.dnulot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnulot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnulot.Location = New System.Drawing.Point(284, 325)
        Me.dnulot.MaxLength = 0
        Me.dnulot.Name = "dnulot"
        Me.dnulot.ReadOnly = True
        Me.dnulot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnulot.Size = New System.Drawing.Size(56, 19)
        Me.dnulot.TabIndex = 28
        Me.dnulot.TabStop = False
        Me.dnulot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccosecl
        '
        Me.ccosecl.AcceptsReturn = True
        Me.ccosecl.BackColor = System.Drawing.SystemColors.Window
        Me.ccosecl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccosecl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccosecl.Location = New System.Drawing.Point(208, 290)
        Me.ccosecl.MaxLength = 0
        Me.ccosecl.Name = "ccosecl"
        Me.ccosecl.ReadOnly = True
        Me.ccosecl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccosecl.Size = New System.Drawing.Size(43, 19)
        Me.ccosecl.TabIndex = 27
        Me.ccosecl.TabStop = False
        '
        'ccoprel
        '
        Me.ccoprel.AcceptsReturn = True
        Me.ccoprel.BackColor = System.Drawing.SystemColors.Window
        Me.ccoprel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoprel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoprel.Location = New System.Drawing.Point(154, 290)
        Me.ccoprel.MaxLength = 0
        Me.ccoprel.Name = "ccoprel"
        Me.ccoprel.ReadOnly = True
        Me.ccoprel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoprel.Size = New System.Drawing.Size(43, 19)
        Me.ccoprel.TabIndex = 26
        Me.ccoprel.TabStop = False
        '
        'dsgrpf
        '
        Me.dsgrpf.AcceptsReturn = True
        Me.dsgrpf.BackColor = System.Drawing.SystemColors.Window
        Me.dsgrpf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsgrpf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsgrpf.Location = New System.Drawing.Point(510, 92)
        Me.dsgrpf.MaxLength = 0
        Me.dsgrpf.Name = "dsgrpf"
        Me.dsgrpf.ReadOnly = True
        Me.dsgrpf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsgrpf.Size = New System.Drawing.Size(113, 19)
        Me.dsgrpf.TabIndex = 22
        Me.dsgrpf.TabStop = False
        '
        'dclssf
        '
        Me.dclssf.AcceptsReturn = True
        Me.dclssf.BackColor = System.Drawing.SystemColors.Window
        Me.dclssf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dclssf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dclssf.Location = New System.Drawing.Point(66, 125)
        Me.dclssf.MaxLength = 0
        Me.dclssf.Name = "dclssf"
        Me.dclssf.ReadOnly = True
        Me.dclssf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dclssf.Size = New System.Drawing.Size(97, 19)
        Me.dclssf.TabIndex = 21
        Me.dclssf.TabStop = False
        '
        'ccostn
        '
        Me.ccostn.AcceptsReturn = True
        Me.ccostn.BackColor = System.Drawing.SystemColors.Window
        Me.ccostn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccostn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccostn.Location = New System.Drawing.Point(63, 92)
        Me.ccostn.MaxLength = 0
        Me.ccostn.Name = "ccostn"
        Me.ccostn.ReadOnly = True
        Me.ccostn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccostn.Size = New System.Drawing.Size(40, 19)
        Me.ccostn.TabIndex = 20
        Me.ccostn.TabStop = False
        '
        'drgpos
        '
        Me.drgpos.AcceptsReturn = True
        Me.drgpos.BackColor = System.Drawing.SystemColors.Window
        Me.drgpos.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.drgpos.ForeColor = System.Drawing.SystemColors.WindowText
        Me.drgpos.Location = New System.Drawing.Point(765, 114)
        Me.drgpos.MaxLength = 0
        Me.drgpos.Name = "drgpos"
        Me.drgpos.ReadOnly = True
        Me.drgpos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.drgpos.Size = New System.Drawing.Size(38, 19)
        Me.drgpos.TabIndex = 15
        Me.drgpos.TabStop = False
        '
        'dcntsf
        '
        Me.dcntsf.AcceptsReturn = True
        Me.dcntsf.BackColor = System.Drawing.SystemColors.Window
        Me.dcntsf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcntsf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcntsf.Location = New System.Drawing.Point(391, 54)
        Me.dcntsf.MaxLength = 0
        Me.dcntsf.Name = "dcntsf"
        Me.dcntsf.ReadOnly = True
        Me.dcntsf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcntsf.Size = New System.Drawing.Size(99, 19)
        Me.dcntsf.TabIndex = 14
        Me.dcntsf.TabStop = False
        Me.dcntsf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccosub
        '
        Me.ccosub.AcceptsReturn = True
        Me.ccosub.BackColor = System.Drawing.SystemColors.Window
        Me.ccosub.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccosub.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccosub.Location = New System.Drawing.Point(135, 56)
        Me.ccosub.MaxLength = 0
        Me.ccosub.Name = "ccosub"
        Me.ccosub.ReadOnly = True
        Me.ccosub.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccosub.Size = New System.Drawing.Size(65, 19)
        Me.ccosub.TabIndex = 13
        Me.ccosub.TabStop = False
        '
        'dnuplal
        '
        Me.dnuplal.AcceptsReturn = True
        Me.dnuplal.BackColor = System.Drawing.SystemColors.Window
        Me.dnuplal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnuplal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnuplal.Location = New System.Drawing.Point(262, 290)
        Me.dnuplal.MaxLength = 0
        Me.dnuplal.Name = "dnuplal"
        Me.dnuplal.ReadOnly = True
        Me.dnuplal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnuplal.Size = New System.Drawing.Size(97, 19)
        Me.dnuplal.TabIndex = 12
        Me.dnuplal.TabStop = False
        '
        'dnupdl
        '
        Me.dnupdl.AcceptsReturn = True
        Me.dnupdl.BackColor = System.Drawing.SystemColors.Window
        Me.dnupdl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupdl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupdl.Location = New System.Drawing.Point(117, 324)
        Me.dnupdl.MaxLength = 0
        Me.dnupdl.Name = "dnupdl"
        Me.dnupdl.ReadOnly = True
        Me.dnupdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupdl.Size = New System.Drawing.Size(57, 19)
        Me.dnupdl.TabIndex = 11
        Me.dnupdl.TabStop = False
        Me.dnupdl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnupro
        '
        Me.dnupro.AcceptsReturn = True
        Me.dnupro.BackColor = System.Drawing.SystemColors.Window
        Me.dnupro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupro.Location = New System.Drawing.Point(135, 29)
        Me.dnupro.MaxLength = 0
        Me.dnupro.Name = "dnupro"
        Me.dnupro.ReadOnly = True
        Me.dnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupro.Size = New System.Drawing.Size(93, 19)
        Me.dnupro.TabIndex = 9
        Me.dnupro.TabStop = False
        '
        'rclsi
        '
        Me.rclsi.AcceptsReturn = True
        Me.rclsi.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.rclsi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rclsi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rclsi.Location = New System.Drawing.Point(686, 81)
        Me.rclsi.MaxLength = 0
        Me.rclsi.Multiline = True
        Me.rclsi.Name = "rclsi"
        Me.rclsi.ReadOnly = True
        Me.rclsi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rclsi.Size = New System.Drawing.Size(132, 20)
        Me.rclsi.TabIndex = 3
        Me.rclsi.TabStop = False
        Me.rclsi.Visible = False
        '
        'cnatsp
        '
        Me.cnatsp.AcceptsReturn = True
        Me.cnatsp.BackColor = System.Drawing.SystemColors.Window
        Me.cnatsp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cnatsp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cnatsp.Location = New System.Drawing.Point(249, 125)
        Me.cnatsp.MaxLength = 0
        Me.cnatsp.Name = "cnatsp"
        Me.cnatsp.ReadOnly = True
        Me.cnatsp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cnatsp.Size = New System.Drawing.Size(187, 19)
        Me.cnatsp.TabIndex = 2
        Me.cnatsp.TabStop = False
        '
        'crgnum
        '
        Me.crgnum.AcceptsReturn = True
        Me.crgnum.BackColor = System.Drawing.SystemColors.Window
        Me.crgnum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.crgnum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.crgnum.Location = New System.Drawing.Point(248, 89)
        Me.crgnum.MaxLength = 0
        Me.crgnum.Name = "crgnum"
        Me.crgnum.ReadOnly = True
        Me.crgnum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.crgnum.Size = New System.Drawing.Size(187, 19)
        Me.crgnum.TabIndex = 1
        Me.crgnum.TabStop = False
        '
        'datja
        '
        Me.datja.AcceptsReturn = True
        Me.datja.BackColor = System.Drawing.SystemColors.Window
        Me.datja.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.datja.ForeColor = System.Drawing.SystemColors.WindowText
        Me.datja.Location = New System.Drawing.Point(511, 161)
        Me.datja.MaxLength = 0
        Me.datja.Name = "datja"
        Me.datja.ReadOnly = True
        Me.datja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.datja.Size = New System.Drawing.Size(73, 19)
        Me.datja.TabIndex = 0
        Me.datja.TabStop = False
        '
        'lbl_postel
        '
        Me.lbl_postel.BackColor = System.Drawing.Color.Transparent
        Me.lbl_postel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_postel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_postel.Location = New System.Drawing.Point(10, 189)
        Me.lbl_postel.Name = "lbl_postel"
        Me.lbl_postel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_postel.Size = New System.Drawing.Size(195, 16)
        Me.lbl_postel.TabIndex = 43
        Me.lbl_postel.Text = "Appartient à la Poste et occupé par elle"
        '
        'lbl_topja
        '
        Me.lbl_topja.BackColor = System.Drawing.Color.Transparent
        Me.lbl_topja.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_topja.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_topja.Location = New System.Drawing.Point(150, 161)
        Me.lbl_topja.Name = "lbl_topja"
        Me.lbl_topja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_topja.Size = New System.Drawing.Size(98, 16)
        Me.lbl_topja.TabIndex = 41
        Me.lbl_topja.Text = "Jeune agriculteur"
        '
        '_Label27_1
        '
        Me._Label27_1.BackColor = System.Drawing.Color.Transparent
        Me._Label27_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_1, CType(1, Short))
        Me._Label27_1.Location = New System.Drawing.Point(8, 161)
        Me._Label27_1.Name = "_Label27_1"
        Me._Label27_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_1.Size = New System.Drawing.Size(75, 16)
        Me._Label27_1.TabIndex = 39
        Me._Label27_1.Text = "Majoration TC"
        Me._Label27_1.Visible = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(8, 252)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(266, 15)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "Revenu cadastral revalorisé (valeur de l'année)"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(9, 225)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(232, 21)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "Revenu cadastral actualisé (réf 1980)"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(230, 30)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(129, 17)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "Exonération permanente"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(227, 326)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(56, 17)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "N° du lot"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(11, 291)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(122, 17)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "Parcelle identifiant le lot"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(440, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(75, 16)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Sous-groupe"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(7, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(55, 15)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Classe"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Série tarif"
        '
        '_Label27_0
        '
        Me._Label27_0.BackColor = System.Drawing.Color.Transparent
        Me._Label27_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label27_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.SetIndex(Me._Label27_0, CType(0, Short))
        Me._Label27_0.Location = New System.Drawing.Point(680, 115)
        Me._Label27_0.Name = "_Label27_0"
        Me._Label27_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label27_0.Size = New System.Drawing.Size(70, 16)
        Me._Label27_0.TabIndex = 19
        Me._Label27_0.Text = "Régime POS"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(231, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(167, 19)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Contenance de la SUF (ha/a/ca)"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(6, 58)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(134, 27)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Lettres indicatives de SUF"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(12, 324)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(85, 16)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "N° de PDL"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(138, 18)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "N° compte propriétaire"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(0, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(629, 19)
        Me.lblTitre.TabIndex = 8
        Me.lblTitre.Text = " SUBDIVISION FISCALE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(684, 67)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(155, 17)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Données classement révisé"
        Me.Label22.Visible = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(168, 126)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(91, 17)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Culture spéciale"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(178, 92)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(45, 17)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "Groupe"
        '
        'lbl_datja
        '
        Me.lbl_datja.BackColor = System.Drawing.Color.Transparent
        Me.lbl_datja.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_datja.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_datja.Location = New System.Drawing.Point(432, 162)
        Me.lbl_datja.Name = "lbl_datja"
        Me.lbl_datja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_datja.Size = New System.Drawing.Size(80, 17)
        Me.lbl_datja.TabIndex = 4
        Me.lbl_datja.Text = "Date installation"
        '
        'frmSUF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(635, 527)
        Me.Controls.Add(Me.postel)
        Me.Controls.Add(Me.topja)
        Me.Controls.Add(Me.dcmjor)
        Me.Controls.Add(Me.gnidom)
        Me.Controls.Add(Me.drcsuba)
        Me.Controls.Add(Me.drcsub)
        Me.Controls.Add(Me.gnexps)
        Me.Controls.Add(Me.dnulot)
        Me.Controls.Add(Me.ccosecl)
        Me.Controls.Add(Me.ccoprel)
        Me.Controls.Add(Me.dsgrpf)
        Me.Controls.Add(Me.dclssf)
        Me.Controls.Add(Me.ccostn)
        Me.Controls.Add(Me.drgpos)
        Me.Controls.Add(Me.dcntsf)
        Me.Controls.Add(Me.ccosub)
        Me.Controls.Add(Me.dnuplal)
        Me.Controls.Add(Me.dnupdl)
        Me.Controls.Add(Me.dnupro)
        Me.Controls.Add(Me.rclsi)
        Me.Controls.Add(Me.cnatsp)
        Me.Controls.Add(Me.crgnum)
        Me.Controls.Add(Me.datja)
        Me.Controls.Add(Me.lbl_postel)
        Me.Controls.Add(Me.lbl_topja)
        Me.Controls.Add(Me._Label27_1)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._Label27_0)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.lbl_datja)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSUF"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
