<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExoPEV
#Region "Code généré par le Concepteur Windows Form "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'Cet appel est requis par le Concepteur Windows Form.
		InitializeComponent()
		MdiParent = ZalmeTra.MDIDGI
		ZalmeTra.MDIDGI.Show
	End Sub
	'La méthode substituée Dispose est utilisée pour nettoyer la liste des composants.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Requise par le Concepteur Windows Form.
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents valplaf As System.Windows.Forms.TextBox
	Public WithEvents rcexba272 As System.Windows.Forms.TextBox
	Public WithEvents dvldif272 As System.Windows.Forms.TextBox
	Public WithEvents dvldif2a72 As System.Windows.Forms.TextBox
	Public WithEvents fcexb272 As System.Windows.Forms.TextBox
	Public WithEvents fcexba272 As System.Windows.Forms.TextBox
	Public WithEvents toprev As System.Windows.Forms.TextBox
	Public WithEvents gnexpl As System.Windows.Forms.TextBox
	Public WithEvents fcexba As System.Windows.Forms.TextBox
	Public WithEvents vecdifa As System.Windows.Forms.TextBox
	Public WithEvents fcexb As System.Windows.Forms.TextBox
	Public WithEvents rcexba As System.Windows.Forms.TextBox
	Public WithEvents vecdif As System.Windows.Forms.TextBox
	Public WithEvents fcexba2 As System.Windows.Forms.TextBox
	Public WithEvents fcexb2 As System.Windows.Forms.TextBox
	Public WithEvents dvldif2a As System.Windows.Forms.TextBox
	Public WithEvents dvldif2 As System.Windows.Forms.TextBox
	Public WithEvents jandeb As System.Windows.Forms.TextBox
	Public WithEvents pexb As System.Windows.Forms.TextBox
	Public WithEvents rcexba2 As System.Windows.Forms.TextBox
	Public WithEvents janbil As System.Windows.Forms.TextBox
	Public WithEvents janimp As System.Windows.Forms.TextBox
	Public WithEvents ccolloc As System.Windows.Forms.TextBox
	Public WithEvents gnextl As System.Windows.Forms.TextBox
	Public WithEvents dnuexb As System.Windows.Forms.TextBox
	Public WithEvents rcexba2_gc As System.Windows.Forms.TextBox
	Public WithEvents rcexba2_c As System.Windows.Forms.TextBox
	Public WithEvents rcexba2_tse As System.Windows.Forms.TextBox
	Public WithEvents rcexba2_d As System.Windows.Forms.TextBox
	Public WithEvents fcexba2_exo As System.Windows.Forms.TextBox
	Public WithEvents _Label2_13 As System.Windows.Forms.Label
	Public WithEvents _Label2_12 As System.Windows.Forms.Label
	Public WithEvents _Label2_11 As System.Windows.Forms.Label
	Public WithEvents _Label2_7 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_10 As System.Windows.Forms.Label
	Public WithEvents _Label2_47 As System.Windows.Forms.Label
	Public WithEvents _Label2_64 As System.Windows.Forms.Label
	Public WithEvents _Label2_63 As System.Windows.Forms.Label
	Public WithEvents _Label2_62 As System.Windows.Forms.Label
	Public WithEvents _Label2_61 As System.Windows.Forms.Label
	Public WithEvents _Label2_60 As System.Windows.Forms.Label
	Public WithEvents _Label2_68 As System.Windows.Forms.Label
	Public WithEvents _Label2_67 As System.Windows.Forms.Label
	Public WithEvents _Label2_65 As System.Windows.Forms.Label
	Public WithEvents _Label2_66 As System.Windows.Forms.Label
	Public WithEvents _Label2_57 As System.Windows.Forms.Label
	Public WithEvents _Label2_56 As System.Windows.Forms.Label
	Public WithEvents _Label2_55 As System.Windows.Forms.Label
	Public WithEvents _Label2_58 As System.Windows.Forms.Label
	Public WithEvents _Label2_59 As System.Windows.Forms.Label
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Label2_9 As System.Windows.Forms.Label
	Public WithEvents _Label2_8 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_6 As System.Windows.Forms.Label
	Public WithEvents _Surface_4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.  Ne la modifiez pas à l'aide de l'éditeur de code.
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me.valplaf = New System.Windows.Forms.TextBox()
		Me.rcexba272 = New System.Windows.Forms.TextBox()
		Me.dvldif272 = New System.Windows.Forms.TextBox()
		Me.dvldif2a72 = New System.Windows.Forms.TextBox()
		Me.fcexb272 = New System.Windows.Forms.TextBox()
		Me.fcexba272 = New System.Windows.Forms.TextBox()
		Me.toprev = New System.Windows.Forms.TextBox()
		Me.gnexpl = New System.Windows.Forms.TextBox()
		Me.fcexba = New System.Windows.Forms.TextBox()
		Me.vecdifa = New System.Windows.Forms.TextBox()
		Me.fcexb = New System.Windows.Forms.TextBox()
		Me.rcexba = New System.Windows.Forms.TextBox()
		Me.vecdif = New System.Windows.Forms.TextBox()
		Me.fcexba2 = New System.Windows.Forms.TextBox()
		Me.fcexb2 = New System.Windows.Forms.TextBox()
		Me.dvldif2a = New System.Windows.Forms.TextBox()
		Me.dvldif2 = New System.Windows.Forms.TextBox()
		Me.jandeb = New System.Windows.Forms.TextBox()
		Me.pexb = New System.Windows.Forms.TextBox()
		Me.rcexba2 = New System.Windows.Forms.TextBox()
		Me.janbil = New System.Windows.Forms.TextBox()
		Me.janimp = New System.Windows.Forms.TextBox()
		Me.ccolloc = New System.Windows.Forms.TextBox()
		Me.gnextl = New System.Windows.Forms.TextBox()
		Me.dnuexb = New System.Windows.Forms.TextBox()
		Me.rcexba2_gc = New System.Windows.Forms.TextBox()
		Me.rcexba2_c = New System.Windows.Forms.TextBox()
		Me.rcexba2_tse = New System.Windows.Forms.TextBox()
		Me.rcexba2_d = New System.Windows.Forms.TextBox()
		Me.fcexba2_exo = New System.Windows.Forms.TextBox()
		Me._Label2_13 = New System.Windows.Forms.Label()
		Me._Label2_12 = New System.Windows.Forms.Label()
		Me._Label2_11 = New System.Windows.Forms.Label()
		Me._Label2_7 = New System.Windows.Forms.Label()
		Me._Label2_0 = New System.Windows.Forms.Label()
		Me._Label2_10 = New System.Windows.Forms.Label()
		Me._Label2_47 = New System.Windows.Forms.Label()
		Me._Label2_64 = New System.Windows.Forms.Label()
		Me._Label2_63 = New System.Windows.Forms.Label()
		Me._Label2_62 = New System.Windows.Forms.Label()
		Me._Label2_61 = New System.Windows.Forms.Label()
		Me._Label2_60 = New System.Windows.Forms.Label()
		Me._Label2_68 = New System.Windows.Forms.Label()
		Me._Label2_67 = New System.Windows.Forms.Label()
		Me._Label2_65 = New System.Windows.Forms.Label()
		Me._Label2_66 = New System.Windows.Forms.Label()
		Me._Label2_57 = New System.Windows.Forms.Label()
		Me._Label2_56 = New System.Windows.Forms.Label()
		Me._Label2_55 = New System.Windows.Forms.Label()
		Me._Label2_58 = New System.Windows.Forms.Label()
		Me._Label2_59 = New System.Windows.Forms.Label()
		Me._Label2_5 = New System.Windows.Forms.Label()
		Me._Label2_2 = New System.Windows.Forms.Label()
		Me.lblTitre = New System.Windows.Forms.Label()
		Me._Label2_4 = New System.Windows.Forms.Label()
		Me._Label2_9 = New System.Windows.Forms.Label()
		Me._Label2_8 = New System.Windows.Forms.Label()
		Me._Label2_3 = New System.Windows.Forms.Label()
		Me._Label2_1 = New System.Windows.Forms.Label()
		Me._Label2_6 = New System.Windows.Forms.Label()
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_2, Me._Surface_3, Me._Surface_0, Me._Surface_4})
		Me.ShapeContainer1.Size = New System.Drawing.Size(1041, 669)
		Me.ShapeContainer1.TabIndex = 60
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_1
		'
		Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_1.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
		Me._Surface_1.Location = New System.Drawing.Point(3, 20)
		Me._Surface_1.Name = "_Surface_1"
		Me._Surface_1.Size = New System.Drawing.Size(628, 100)
		'
		'_Surface_2
		'
		Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_2.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
		Me._Surface_2.Location = New System.Drawing.Point(4, 177)
		Me._Surface_2.Name = "_Surface_2"
		Me._Surface_2.Size = New System.Drawing.Size(628, 139)
		'
		'_Surface_3
		'
		Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_3.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
		Me._Surface_3.Location = New System.Drawing.Point(668, 129)
		Me._Surface_3.Name = "_Surface_3"
		Me._Surface_3.Size = New System.Drawing.Size(270, 114)
		Me._Surface_3.Visible = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		Me._Surface_0.Location = New System.Drawing.Point(3, 124)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(628, 51)
		'
		'_Surface_4
		'
		Me._Surface_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_4.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_4.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_4, CType(4, Short))
		Me._Surface_4.Location = New System.Drawing.Point(28, 528)
		Me._Surface_4.Name = "_Surface_4"
		Me._Surface_4.Size = New System.Drawing.Size(628, 79)
		Me._Surface_4.Visible = False
		'
		'valplaf
		'
		Me.valplaf.AcceptsReturn = True
		Me.valplaf.BackColor = System.Drawing.SystemColors.Window
		Me.valplaf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.valplaf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.valplaf.Location = New System.Drawing.Point(244, 272)
		Me.valplaf.MaxLength = 0
		Me.valplaf.Name = "valplaf"
		Me.valplaf.ReadOnly = True
		Me.valplaf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.valplaf.Size = New System.Drawing.Size(99, 21)
		Me.valplaf.TabIndex = 59
		Me.valplaf.TabStop = False
		Me.valplaf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'rcexba272
		'
		Me.rcexba272.AcceptsReturn = True
		Me.rcexba272.BackColor = System.Drawing.SystemColors.Window
		Me.rcexba272.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexba272.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexba272.Location = New System.Drawing.Point(820, 420)
		Me.rcexba272.MaxLength = 0
		Me.rcexba272.Name = "rcexba272"
		Me.rcexba272.ReadOnly = True
		Me.rcexba272.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexba272.Size = New System.Drawing.Size(99, 21)
		Me.rcexba272.TabIndex = 56
		Me.rcexba272.TabStop = False
		Me.rcexba272.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.rcexba272.Visible = False
		'
		'dvldif272
		'
		Me.dvldif272.AcceptsReturn = True
		Me.dvldif272.BackColor = System.Drawing.SystemColors.Window
		Me.dvldif272.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dvldif272.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dvldif272.Location = New System.Drawing.Point(704, 392)
		Me.dvldif272.MaxLength = 0
		Me.dvldif272.Name = "dvldif272"
		Me.dvldif272.ReadOnly = True
		Me.dvldif272.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dvldif272.Size = New System.Drawing.Size(112, 21)
		Me.dvldif272.TabIndex = 55
		Me.dvldif272.TabStop = False
		Me.dvldif272.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.dvldif272.Visible = False
		'
		'dvldif2a72
		'
		Me.dvldif2a72.AcceptsReturn = True
		Me.dvldif2a72.BackColor = System.Drawing.SystemColors.Window
		Me.dvldif2a72.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dvldif2a72.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dvldif2a72.Location = New System.Drawing.Point(819, 392)
		Me.dvldif2a72.MaxLength = 0
		Me.dvldif2a72.Name = "dvldif2a72"
		Me.dvldif2a72.ReadOnly = True
		Me.dvldif2a72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dvldif2a72.Size = New System.Drawing.Size(112, 21)
		Me.dvldif2a72.TabIndex = 54
		Me.dvldif2a72.TabStop = False
		Me.dvldif2a72.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.dvldif2a72.Visible = False
		'
		'fcexb272
		'
		Me.fcexb272.AcceptsReturn = True
		Me.fcexb272.BackColor = System.Drawing.SystemColors.Window
		Me.fcexb272.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexb272.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexb272.Location = New System.Drawing.Point(704, 368)
		Me.fcexb272.MaxLength = 0
		Me.fcexb272.Name = "fcexb272"
		Me.fcexb272.ReadOnly = True
		Me.fcexb272.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexb272.Size = New System.Drawing.Size(112, 21)
		Me.fcexb272.TabIndex = 53
		Me.fcexb272.TabStop = False
		Me.fcexb272.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.fcexb272.Visible = False
		'
		'fcexba272
		'
		Me.fcexba272.AcceptsReturn = True
		Me.fcexba272.BackColor = System.Drawing.SystemColors.Window
		Me.fcexba272.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexba272.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexba272.Location = New System.Drawing.Point(819, 368)
		Me.fcexba272.MaxLength = 0
		Me.fcexba272.Name = "fcexba272"
		Me.fcexba272.ReadOnly = True
		Me.fcexba272.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexba272.Size = New System.Drawing.Size(112, 21)
		Me.fcexba272.TabIndex = 52
		Me.fcexba272.TabStop = False
		Me.fcexba272.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.fcexba272.Visible = False
		'
		'toprev
		'
		Me.toprev.AcceptsReturn = True
		Me.toprev.BackColor = System.Drawing.SystemColors.Window
		Me.toprev.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.toprev.ForeColor = System.Drawing.SystemColors.WindowText
		Me.toprev.Location = New System.Drawing.Point(752, 456)
		Me.toprev.MaxLength = 0
		Me.toprev.Name = "toprev"
		Me.toprev.ReadOnly = True
		Me.toprev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.toprev.Size = New System.Drawing.Size(34, 19)
		Me.toprev.TabIndex = 37
		Me.toprev.TabStop = False
		Me.toprev.Visible = False
		'
		'gnexpl
		'
		Me.gnexpl.AcceptsReturn = True
		Me.gnexpl.BackColor = System.Drawing.SystemColors.Window
		Me.gnexpl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gnexpl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gnexpl.Location = New System.Drawing.Point(178, 31)
		Me.gnexpl.MaxLength = 0
		Me.gnexpl.Name = "gnexpl"
		Me.gnexpl.ReadOnly = True
		Me.gnexpl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gnexpl.Size = New System.Drawing.Size(445, 21)
		Me.gnexpl.TabIndex = 35
		Me.gnexpl.TabStop = False
		'
		'fcexba
		'
		Me.fcexba.AcceptsReturn = True
		Me.fcexba.BackColor = System.Drawing.SystemColors.Menu
		Me.fcexba.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexba.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexba.Location = New System.Drawing.Point(857, 216)
		Me.fcexba.MaxLength = 0
		Me.fcexba.Name = "fcexba"
		Me.fcexba.ReadOnly = True
		Me.fcexba.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexba.Size = New System.Drawing.Size(59, 21)
		Me.fcexba.TabIndex = 29
		Me.fcexba.TabStop = False
		Me.fcexba.Visible = False
		'
		'vecdifa
		'
		Me.vecdifa.AcceptsReturn = True
		Me.vecdifa.BackColor = System.Drawing.SystemColors.Menu
		Me.vecdifa.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vecdifa.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vecdifa.Location = New System.Drawing.Point(762, 217)
		Me.vecdifa.MaxLength = 0
		Me.vecdifa.Name = "vecdifa"
		Me.vecdifa.ReadOnly = True
		Me.vecdifa.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vecdifa.Size = New System.Drawing.Size(59, 21)
		Me.vecdifa.TabIndex = 28
		Me.vecdifa.TabStop = False
		Me.vecdifa.Visible = False
		'
		'fcexb
		'
		Me.fcexb.AcceptsReturn = True
		Me.fcexb.BackColor = System.Drawing.SystemColors.Menu
		Me.fcexb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexb.Location = New System.Drawing.Point(677, 217)
		Me.fcexb.MaxLength = 0
		Me.fcexb.Name = "fcexb"
		Me.fcexb.ReadOnly = True
		Me.fcexb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexb.Size = New System.Drawing.Size(59, 21)
		Me.fcexb.TabIndex = 27
		Me.fcexb.TabStop = False
		Me.fcexb.Visible = False
		'
		'rcexba
		'
		Me.rcexba.AcceptsReturn = True
		Me.rcexba.BackColor = System.Drawing.SystemColors.Menu
		Me.rcexba.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexba.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexba.Location = New System.Drawing.Point(821, 161)
		Me.rcexba.MaxLength = 0
		Me.rcexba.Name = "rcexba"
		Me.rcexba.ReadOnly = True
		Me.rcexba.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexba.Size = New System.Drawing.Size(59, 21)
		Me.rcexba.TabIndex = 26
		Me.rcexba.TabStop = False
		Me.rcexba.Visible = False
		'
		'vecdif
		'
		Me.vecdif.AcceptsReturn = True
		Me.vecdif.BackColor = System.Drawing.SystemColors.Menu
		Me.vecdif.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vecdif.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vecdif.Location = New System.Drawing.Point(678, 161)
		Me.vecdif.MaxLength = 0
		Me.vecdif.Name = "vecdif"
		Me.vecdif.ReadOnly = True
		Me.vecdif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vecdif.Size = New System.Drawing.Size(59, 21)
		Me.vecdif.TabIndex = 25
		Me.vecdif.TabStop = False
		Me.vecdif.Visible = False
		'
		'fcexba2
		'
		Me.fcexba2.AcceptsReturn = True
		Me.fcexba2.BackColor = System.Drawing.SystemColors.Window
		Me.fcexba2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexba2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexba2.Location = New System.Drawing.Point(243, 196)
		Me.fcexba2.MaxLength = 0
		Me.fcexba2.Name = "fcexba2"
		Me.fcexba2.ReadOnly = True
		Me.fcexba2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexba2.Size = New System.Drawing.Size(112, 21)
		Me.fcexba2.TabIndex = 24
		Me.fcexba2.TabStop = False
		Me.fcexba2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'fcexb2
		'
		Me.fcexb2.AcceptsReturn = True
		Me.fcexb2.BackColor = System.Drawing.SystemColors.Window
		Me.fcexb2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexb2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexb2.Location = New System.Drawing.Point(128, 196)
		Me.fcexb2.MaxLength = 0
		Me.fcexb2.Name = "fcexb2"
		Me.fcexb2.ReadOnly = True
		Me.fcexb2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexb2.Size = New System.Drawing.Size(112, 21)
		Me.fcexb2.TabIndex = 23
		Me.fcexb2.TabStop = False
		Me.fcexb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'dvldif2a
		'
		Me.dvldif2a.AcceptsReturn = True
		Me.dvldif2a.BackColor = System.Drawing.SystemColors.Window
		Me.dvldif2a.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dvldif2a.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dvldif2a.Location = New System.Drawing.Point(243, 220)
		Me.dvldif2a.MaxLength = 0
		Me.dvldif2a.Name = "dvldif2a"
		Me.dvldif2a.ReadOnly = True
		Me.dvldif2a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dvldif2a.Size = New System.Drawing.Size(112, 21)
		Me.dvldif2a.TabIndex = 22
		Me.dvldif2a.TabStop = False
		Me.dvldif2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'dvldif2
		'
		Me.dvldif2.AcceptsReturn = True
		Me.dvldif2.BackColor = System.Drawing.SystemColors.Window
		Me.dvldif2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dvldif2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dvldif2.Location = New System.Drawing.Point(128, 220)
		Me.dvldif2.MaxLength = 0
		Me.dvldif2.Name = "dvldif2"
		Me.dvldif2.ReadOnly = True
		Me.dvldif2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dvldif2.Size = New System.Drawing.Size(112, 21)
		Me.dvldif2.TabIndex = 21
		Me.dvldif2.TabStop = False
		Me.dvldif2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'jandeb
		'
		Me.jandeb.AcceptsReturn = True
		Me.jandeb.BackColor = System.Drawing.SystemColors.Window
		Me.jandeb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.jandeb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.jandeb.Location = New System.Drawing.Point(208, 144)
		Me.jandeb.MaxLength = 0
		Me.jandeb.Name = "jandeb"
		Me.jandeb.ReadOnly = True
		Me.jandeb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.jandeb.Size = New System.Drawing.Size(61, 21)
		Me.jandeb.TabIndex = 15
		Me.jandeb.TabStop = False
		'
		'pexb
		'
		Me.pexb.AcceptsReturn = True
		Me.pexb.BackColor = System.Drawing.SystemColors.Window
		Me.pexb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.pexb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pexb.Location = New System.Drawing.Point(40, 144)
		Me.pexb.MaxLength = 0
		Me.pexb.Name = "pexb"
		Me.pexb.ReadOnly = True
		Me.pexb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pexb.Size = New System.Drawing.Size(74, 21)
		Me.pexb.TabIndex = 13
		Me.pexb.TabStop = False
		'
		'rcexba2
		'
		Me.rcexba2.AcceptsReturn = True
		Me.rcexba2.BackColor = System.Drawing.SystemColors.Window
		Me.rcexba2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexba2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexba2.Location = New System.Drawing.Point(244, 248)
		Me.rcexba2.MaxLength = 0
		Me.rcexba2.Name = "rcexba2"
		Me.rcexba2.ReadOnly = True
		Me.rcexba2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexba2.Size = New System.Drawing.Size(99, 21)
		Me.rcexba2.TabIndex = 11
		Me.rcexba2.TabStop = False
		Me.rcexba2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'janbil
		'
		Me.janbil.AcceptsReturn = True
		Me.janbil.BackColor = System.Drawing.SystemColors.Window
		Me.janbil.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.janbil.ForeColor = System.Drawing.SystemColors.WindowText
		Me.janbil.Location = New System.Drawing.Point(888, 262)
		Me.janbil.MaxLength = 0
		Me.janbil.Name = "janbil"
		Me.janbil.ReadOnly = True
		Me.janbil.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.janbil.Size = New System.Drawing.Size(59, 21)
		Me.janbil.TabIndex = 8
		Me.janbil.TabStop = False
		Me.janbil.Visible = False
		'
		'janimp
		'
		Me.janimp.AcceptsReturn = True
		Me.janimp.BackColor = System.Drawing.SystemColors.Window
		Me.janimp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.janimp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.janimp.Location = New System.Drawing.Point(392, 144)
		Me.janimp.MaxLength = 0
		Me.janimp.Name = "janimp"
		Me.janimp.ReadOnly = True
		Me.janimp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.janimp.Size = New System.Drawing.Size(59, 21)
		Me.janimp.TabIndex = 7
		Me.janimp.TabStop = False
		'
		'ccolloc
		'
		Me.ccolloc.AcceptsReturn = True
		Me.ccolloc.BackColor = System.Drawing.SystemColors.Window
		Me.ccolloc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccolloc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccolloc.Location = New System.Drawing.Point(178, 90)
		Me.ccolloc.MaxLength = 0
		Me.ccolloc.Name = "ccolloc"
		Me.ccolloc.ReadOnly = True
		Me.ccolloc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccolloc.Size = New System.Drawing.Size(268, 21)
		Me.ccolloc.TabIndex = 5
		Me.ccolloc.TabStop = False
		'
		'gnextl
		'
		Me.gnextl.AcceptsReturn = True
		Me.gnextl.BackColor = System.Drawing.SystemColors.Window
		Me.gnextl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gnextl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gnextl.Location = New System.Drawing.Point(178, 61)
		Me.gnextl.MaxLength = 0
		Me.gnextl.Name = "gnextl"
		Me.gnextl.ReadOnly = True
		Me.gnextl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gnextl.Size = New System.Drawing.Size(445, 21)
		Me.gnextl.TabIndex = 3
		Me.gnextl.TabStop = False
		'
		'dnuexb
		'
		Me.dnuexb.AcceptsReturn = True
		Me.dnuexb.BackColor = System.Drawing.SystemColors.Window
		Me.dnuexb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dnuexb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dnuexb.Location = New System.Drawing.Point(668, 65)
		Me.dnuexb.MaxLength = 0
		Me.dnuexb.Name = "dnuexb"
		Me.dnuexb.ReadOnly = True
		Me.dnuexb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dnuexb.Size = New System.Drawing.Size(53, 21)
		Me.dnuexb.TabIndex = 0
		Me.dnuexb.TabStop = False
		Me.dnuexb.Visible = False
		'
		'rcexba2_gc
		'
		Me.rcexba2_gc.AcceptsReturn = True
		Me.rcexba2_gc.BackColor = System.Drawing.SystemColors.Window
		Me.rcexba2_gc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexba2_gc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexba2_gc.Location = New System.Drawing.Point(271, 580)
		Me.rcexba2_gc.MaxLength = 0
		Me.rcexba2_gc.Name = "rcexba2_gc"
		Me.rcexba2_gc.ReadOnly = True
		Me.rcexba2_gc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexba2_gc.Size = New System.Drawing.Size(112, 21)
		Me.rcexba2_gc.TabIndex = 40
		Me.rcexba2_gc.TabStop = False
		Me.rcexba2_gc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.rcexba2_gc.Visible = False
		'
		'rcexba2_c
		'
		Me.rcexba2_c.AcceptsReturn = True
		Me.rcexba2_c.BackColor = System.Drawing.SystemColors.Window
		Me.rcexba2_c.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexba2_c.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexba2_c.Location = New System.Drawing.Point(156, 580)
		Me.rcexba2_c.MaxLength = 0
		Me.rcexba2_c.Name = "rcexba2_c"
		Me.rcexba2_c.ReadOnly = True
		Me.rcexba2_c.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexba2_c.Size = New System.Drawing.Size(112, 21)
		Me.rcexba2_c.TabIndex = 41
		Me.rcexba2_c.TabStop = False
		Me.rcexba2_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.rcexba2_c.Visible = False
		'
		'rcexba2_tse
		'
		Me.rcexba2_tse.AcceptsReturn = True
		Me.rcexba2_tse.BackColor = System.Drawing.SystemColors.Window
		Me.rcexba2_tse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexba2_tse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexba2_tse.Location = New System.Drawing.Point(501, 580)
		Me.rcexba2_tse.MaxLength = 0
		Me.rcexba2_tse.Name = "rcexba2_tse"
		Me.rcexba2_tse.ReadOnly = True
		Me.rcexba2_tse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexba2_tse.Size = New System.Drawing.Size(112, 21)
		Me.rcexba2_tse.TabIndex = 42
		Me.rcexba2_tse.TabStop = False
		Me.rcexba2_tse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.rcexba2_tse.Visible = False
		'
		'rcexba2_d
		'
		Me.rcexba2_d.AcceptsReturn = True
		Me.rcexba2_d.BackColor = System.Drawing.SystemColors.Window
		Me.rcexba2_d.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexba2_d.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexba2_d.Location = New System.Drawing.Point(386, 580)
		Me.rcexba2_d.MaxLength = 0
		Me.rcexba2_d.Name = "rcexba2_d"
		Me.rcexba2_d.ReadOnly = True
		Me.rcexba2_d.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexba2_d.Size = New System.Drawing.Size(112, 21)
		Me.rcexba2_d.TabIndex = 43
		Me.rcexba2_d.TabStop = False
		Me.rcexba2_d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.rcexba2_d.Visible = False
		'
		'fcexba2_exo
		'
		Me.fcexba2_exo.AcceptsReturn = True
		Me.fcexba2_exo.BackColor = System.Drawing.SystemColors.Window
		Me.fcexba2_exo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexba2_exo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexba2_exo.Location = New System.Drawing.Point(448, 530)
		Me.fcexba2_exo.MaxLength = 0
		Me.fcexba2_exo.Name = "fcexba2_exo"
		Me.fcexba2_exo.ReadOnly = True
		Me.fcexba2_exo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexba2_exo.Size = New System.Drawing.Size(99, 21)
		Me.fcexba2_exo.TabIndex = 44
		Me.fcexba2_exo.TabStop = False
		Me.fcexba2_exo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.fcexba2_exo.Visible = False
		'
		'_Label2_13
		'
		Me._Label2_13.BackColor = System.Drawing.Color.Transparent
		Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_13, CType(13, Short))
		Me._Label2_13.Location = New System.Drawing.Point(7, 274)
		Me._Label2_13.Name = "_Label2_13"
		Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_13.Size = New System.Drawing.Size(250, 20)
		Me._Label2_13.TabIndex = 58
		Me._Label2_13.Text = "Montant planchonnement exonéré (local révisé)"
		'
		'_Label2_12
		'
		Me._Label2_12.BackColor = System.Drawing.Color.Transparent
		Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_12, CType(12, Short))
		Me._Label2_12.Location = New System.Drawing.Point(696, 344)
		Me._Label2_12.Name = "_Label2_12"
		Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_12.Size = New System.Drawing.Size(253, 17)
		Me._Label2_12.TabIndex = 57
		Me._Label2_12.Text = "Champs pour cas TOPREV 0 ou 1"
		Me._Label2_12.Visible = False
		'
		'_Label2_11
		'
		Me._Label2_11.BackColor = System.Drawing.Color.Transparent
		Me._Label2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_11, CType(11, Short))
		Me._Label2_11.Location = New System.Drawing.Point(384, 552)
		Me._Label2_11.Name = "_Label2_11"
		Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_11.Size = New System.Drawing.Size(116, 55)
		Me._Label2_11.TabIndex = 51
		Me._Label2_11.Text = "Département"
		Me._Label2_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_11.Visible = False
		'
		'_Label2_7
		'
		Me._Label2_7.BackColor = System.Drawing.Color.Transparent
		Me._Label2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
		Me._Label2_7.Location = New System.Drawing.Point(499, 552)
		Me._Label2_7.Name = "_Label2_7"
		Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_7.Size = New System.Drawing.Size(116, 55)
		Me._Label2_7.TabIndex = 50
		Me._Label2_7.Text = "Taxe spéciale d'équipement"
		Me._Label2_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_7.Visible = False
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.Color.Transparent
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
		Me._Label2_0.Location = New System.Drawing.Point(8, 177)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(147, 21)
		Me._Label2_0.TabIndex = 39
		'
		'_Label2_10
		'
		Me._Label2_10.BackColor = System.Drawing.Color.Transparent
		Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
		Me._Label2_10.Location = New System.Drawing.Point(744, 432)
		Me._Label2_10.Name = "_Label2_10"
		Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_10.Size = New System.Drawing.Size(67, 17)
		Me._Label2_10.TabIndex = 38
		Me._Label2_10.Text = "TopRev"
		Me._Label2_10.Visible = False
		'
		'_Label2_47
		'
		Me._Label2_47.BackColor = System.Drawing.Color.Transparent
		Me._Label2_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_47, CType(47, Short))
		Me._Label2_47.Location = New System.Drawing.Point(9, 33)
		Me._Label2_47.Name = "_Label2_47"
		Me._Label2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_47.Size = New System.Drawing.Size(159, 15)
		Me._Label2_47.TabIndex = 36
		Me._Label2_47.Text = "Nature d'exonération permanente"
		'
		'_Label2_64
		'
		Me._Label2_64.BackColor = System.Drawing.Color.Transparent
		Me._Label2_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_64, CType(64, Short))
		Me._Label2_64.Location = New System.Drawing.Point(857, 186)
		Me._Label2_64.Name = "_Label2_64"
		Me._Label2_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_64.Size = New System.Drawing.Size(77, 29)
		Me._Label2_64.TabIndex = 34
		Me._Label2_64.Text = "FCEXB multiplié par coeff."
		Me._Label2_64.Visible = False
		'
		'_Label2_63
		'
		Me._Label2_63.BackColor = System.Drawing.Color.Transparent
		Me._Label2_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_63, CType(63, Short))
		Me._Label2_63.Location = New System.Drawing.Point(762, 188)
		Me._Label2_63.Name = "_Label2_63"
		Me._Label2_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_63.Size = New System.Drawing.Size(81, 27)
		Me._Label2_63.TabIndex = 33
		Me._Label2_63.Text = "VECDIF mutiplié par coeff"
		Me._Label2_63.Visible = False
		'
		'_Label2_62
		'
		Me._Label2_62.BackColor = System.Drawing.Color.Transparent
		Me._Label2_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_62, CType(62, Short))
		Me._Label2_62.Location = New System.Drawing.Point(677, 188)
		Me._Label2_62.Name = "_Label2_62"
		Me._Label2_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_62.Size = New System.Drawing.Size(59, 25)
		Me._Label2_62.TabIndex = 32
		Me._Label2_62.Text = "Fraction EC exonérée"
		Me._Label2_62.Visible = False
		'
		'_Label2_61
		'
		Me._Label2_61.BackColor = System.Drawing.Color.Transparent
		Me._Label2_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_61, CType(61, Short))
		Me._Label2_61.Location = New System.Drawing.Point(819, 133)
		Me._Label2_61.Name = "_Label2_61"
		Me._Label2_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_61.Size = New System.Drawing.Size(91, 25)
		Me._Label2_61.TabIndex = 31
		Me._Label2_61.Text = "Revenu cadastral exonéré"
		Me._Label2_61.Visible = False
		'
		'_Label2_60
		'
		Me._Label2_60.BackColor = System.Drawing.Color.Transparent
		Me._Label2_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_60, CType(60, Short))
		Me._Label2_60.Location = New System.Drawing.Point(677, 133)
		Me._Label2_60.Name = "_Label2_60"
		Me._Label2_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_60.Size = New System.Drawing.Size(112, 25)
		Me._Label2_60.TabIndex = 30
		Me._Label2_60.Text = "Montant saisi de l'EC bénéficiant exo."
		Me._Label2_60.Visible = False
		'
		'_Label2_68
		'
		Me._Label2_68.BackColor = System.Drawing.Color.Transparent
		Me._Label2_68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_68.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_68, CType(68, Short))
		Me._Label2_68.Location = New System.Drawing.Point(241, 177)
		Me._Label2_68.Name = "_Label2_68"
		Me._Label2_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_68.Size = New System.Drawing.Size(116, 66)
		Me._Label2_68.TabIndex = 20
		Me._Label2_68.Text = "Valeur de l'année"
		Me._Label2_68.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label2_67
		'
		Me._Label2_67.BackColor = System.Drawing.Color.Transparent
		Me._Label2_67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_67.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_67, CType(67, Short))
		Me._Label2_67.Location = New System.Drawing.Point(126, 177)
		Me._Label2_67.Name = "_Label2_67"
		Me._Label2_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_67.Size = New System.Drawing.Size(116, 66)
		Me._Label2_67.TabIndex = 19
		Me._Label2_67.Text = "Valeur de l'année 1970"
		Me._Label2_67.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label2_65
		'
		Me._Label2_65.BackColor = System.Drawing.Color.Transparent
		Me._Label2_65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_65.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_65, CType(65, Short))
		Me._Label2_65.Location = New System.Drawing.Point(4, 195)
		Me._Label2_65.Name = "_Label2_65"
		Me._Label2_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_65.Size = New System.Drawing.Size(353, 24)
		Me._Label2_65.TabIndex = 18
		Me._Label2_65.Text = "Fraction de VL exonérée"
		'
		'_Label2_66
		'
		Me._Label2_66.BackColor = System.Drawing.Color.Transparent
		Me._Label2_66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_66.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_66, CType(66, Short))
		Me._Label2_66.Location = New System.Drawing.Point(4, 218)
		Me._Label2_66.Name = "_Label2_66"
		Me._Label2_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_66.Size = New System.Drawing.Size(353, 25)
		Me._Label2_66.TabIndex = 17
		Me._Label2_66.Text = "Montant de VL exonérée"
		'
		'_Label2_57
		'
		Me._Label2_57.BackColor = System.Drawing.Color.Transparent
		Me._Label2_57.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_57.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_57, CType(57, Short))
		Me._Label2_57.Location = New System.Drawing.Point(168, 128)
		Me._Label2_57.Name = "_Label2_57"
		Me._Label2_57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_57.Size = New System.Drawing.Size(150, 21)
		Me._Label2_57.TabIndex = 16
		Me._Label2_57.Text = "Année de début d'exonération"
		'
		'_Label2_56
		'
		Me._Label2_56.BackColor = System.Drawing.Color.Transparent
		Me._Label2_56.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_56.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_56, CType(56, Short))
		Me._Label2_56.Location = New System.Drawing.Point(7, 128)
		Me._Label2_56.Name = "_Label2_56"
		Me._Label2_56.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_56.Size = New System.Drawing.Size(147, 21)
		Me._Label2_56.TabIndex = 14
		Me._Label2_56.Text = "Taux d'exonération accordé"
		'
		'_Label2_55
		'
		Me._Label2_55.BackColor = System.Drawing.Color.Transparent
		Me._Label2_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_55, CType(55, Short))
		Me._Label2_55.Location = New System.Drawing.Point(7, 251)
		Me._Label2_55.Name = "_Label2_55"
		Me._Label2_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_55.Size = New System.Drawing.Size(250, 20)
		Me._Label2_55.TabIndex = 12
		Me._Label2_55.Text = "Revenu cadastral exonéré (valeur de l'année)"
		'
		'_Label2_58
		'
		Me._Label2_58.BackColor = System.Drawing.Color.Transparent
		Me._Label2_58.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_58.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_58, CType(58, Short))
		Me._Label2_58.Location = New System.Drawing.Point(680, 262)
		Me._Label2_58.Name = "_Label2_58"
		Me._Label2_58.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_58.Size = New System.Drawing.Size(214, 20)
		Me._Label2_58.TabIndex = 10
		Me._Label2_58.Text = "Année d’immobilisation (pour ets. industriels)"
		Me._Label2_58.Visible = False
		'
		'_Label2_59
		'
		Me._Label2_59.BackColor = System.Drawing.Color.Transparent
		Me._Label2_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_59, CType(59, Short))
		Me._Label2_59.Location = New System.Drawing.Point(352, 128)
		Me._Label2_59.Name = "_Label2_59"
		Me._Label2_59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_59.Size = New System.Drawing.Size(146, 22)
		Me._Label2_59.TabIndex = 9
		Me._Label2_59.Text = "Année de retour à l'imposition"
		'
		'_Label2_5
		'
		Me._Label2_5.BackColor = System.Drawing.Color.Transparent
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
		Me._Label2_5.Location = New System.Drawing.Point(8, 90)
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.Size = New System.Drawing.Size(176, 18)
		Me._Label2_5.TabIndex = 6
		Me._Label2_5.Text = "Collectivité accordant l'exonération"
		'
		'_Label2_2
		'
		Me._Label2_2.BackColor = System.Drawing.Color.Transparent
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
		Me._Label2_2.Location = New System.Drawing.Point(8, 62)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(162, 20)
		Me._Label2_2.TabIndex = 4
		Me._Label2_2.Text = "Nature d'exonération temporaire"
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(2, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(629, 19)
		Me.lblTitre.TabIndex = 2
		Me.lblTitre.Text = " EXONERATION DE LA PEV"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label2_4
		'
		Me._Label2_4.BackColor = System.Drawing.Color.Transparent
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(669, 47)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(35, 21)
		Me._Label2_4.TabIndex = 1
		Me._Label2_4.Text = "Article"
		Me._Label2_4.Visible = False
		'
		'_Label2_9
		'
		Me._Label2_9.BackColor = System.Drawing.Color.Transparent
		Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
		Me._Label2_9.Location = New System.Drawing.Point(36, 528)
		Me._Label2_9.Name = "_Label2_9"
		Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_9.Size = New System.Drawing.Size(147, 21)
		Me._Label2_9.TabIndex = 49
		Me._Label2_9.Text = "LOCAL REVISE"
		Me._Label2_9.Visible = False
		'
		'_Label2_8
		'
		Me._Label2_8.BackColor = System.Drawing.Color.Transparent
		Me._Label2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
		Me._Label2_8.Location = New System.Drawing.Point(154, 528)
		Me._Label2_8.Name = "_Label2_8"
		Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_8.Size = New System.Drawing.Size(502, 25)
		Me._Label2_8.TabIndex = 48
		Me._Label2_8.Text = "Fraction de VL exonérée"
		Me._Label2_8.Visible = False
		'
		'_Label2_3
		'
		Me._Label2_3.BackColor = System.Drawing.Color.Transparent
		Me._Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(154, 552)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(116, 55)
		Me._Label2_3.TabIndex = 46
		Me._Label2_3.Text = "Commune"
		Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_3.Visible = False
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.Color.Transparent
		Me._Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(269, 552)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(116, 55)
		Me._Label2_1.TabIndex = 45
		Me._Label2_1.Text = "Groupement de communes"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_1.Visible = False
		'
		'_Label2_6
		'
		Me._Label2_6.BackColor = System.Drawing.Color.Transparent
		Me._Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
		Me._Label2_6.Location = New System.Drawing.Point(28, 552)
		Me._Label2_6.Name = "_Label2_6"
		Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_6.Size = New System.Drawing.Size(628, 55)
		Me._Label2_6.TabIndex = 47
		Me._Label2_6.Text = "Fraction de VL exonérée"
		Me._Label2_6.Visible = False
		'
		'frmExoPEV
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1041, 669)
		Me.Controls.Add(Me.valplaf)
		Me.Controls.Add(Me.rcexba272)
		Me.Controls.Add(Me.dvldif272)
		Me.Controls.Add(Me.dvldif2a72)
		Me.Controls.Add(Me.fcexb272)
		Me.Controls.Add(Me.fcexba272)
		Me.Controls.Add(Me.toprev)
		Me.Controls.Add(Me.gnexpl)
		Me.Controls.Add(Me.fcexba)
		Me.Controls.Add(Me.vecdifa)
		Me.Controls.Add(Me.fcexb)
		Me.Controls.Add(Me.rcexba)
		Me.Controls.Add(Me.vecdif)
		Me.Controls.Add(Me.fcexba2)
		Me.Controls.Add(Me.fcexb2)
		Me.Controls.Add(Me.dvldif2a)
		Me.Controls.Add(Me.dvldif2)
		Me.Controls.Add(Me.jandeb)
		Me.Controls.Add(Me.pexb)
		Me.Controls.Add(Me.rcexba2)
		Me.Controls.Add(Me.janbil)
		Me.Controls.Add(Me.janimp)
		Me.Controls.Add(Me.ccolloc)
		Me.Controls.Add(Me.gnextl)
		Me.Controls.Add(Me.dnuexb)
		Me.Controls.Add(Me.rcexba2_gc)
		Me.Controls.Add(Me.rcexba2_c)
		Me.Controls.Add(Me.rcexba2_tse)
		Me.Controls.Add(Me.rcexba2_d)
		Me.Controls.Add(Me.fcexba2_exo)
		Me.Controls.Add(Me._Label2_13)
		Me.Controls.Add(Me._Label2_12)
		Me.Controls.Add(Me._Label2_11)
		Me.Controls.Add(Me._Label2_7)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me._Label2_10)
		Me.Controls.Add(Me._Label2_47)
		Me.Controls.Add(Me._Label2_64)
		Me.Controls.Add(Me._Label2_63)
		Me.Controls.Add(Me._Label2_62)
		Me.Controls.Add(Me._Label2_61)
		Me.Controls.Add(Me._Label2_60)
		Me.Controls.Add(Me._Label2_68)
		Me.Controls.Add(Me._Label2_67)
		Me.Controls.Add(Me._Label2_65)
		Me.Controls.Add(Me._Label2_66)
		Me.Controls.Add(Me._Label2_57)
		Me.Controls.Add(Me._Label2_56)
		Me.Controls.Add(Me._Label2_55)
		Me.Controls.Add(Me._Label2_58)
		Me.Controls.Add(Me._Label2_59)
		Me.Controls.Add(Me._Label2_5)
		Me.Controls.Add(Me._Label2_2)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me._Label2_4)
		Me.Controls.Add(Me._Label2_9)
		Me.Controls.Add(Me._Label2_8)
		Me.Controls.Add(Me._Label2_3)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me._Label2_6)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmExoPEV"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
