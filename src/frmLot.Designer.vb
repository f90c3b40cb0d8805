<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLot
	Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'Cet appel est requis par le Concepteur Windows Form.
		InitializeComponent()
		Me.MdiParent = MDIDGI
        MDIDGI.Show()
	End Sub
	'Form remplace la méthode Dispose pour nettoyer la liste des composants.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Requise par le Concepteur Windows Form
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents dnupdl As System.Windows.Forms.TextBox
	Public WithEvents dnupla As System.Windows.Forms.TextBox
	Public WithEvents ccosec As System.Windows.Forms.TextBox
	Public WithEvents ccopre As System.Windows.Forms.TextBox
	Public WithEvents invarl As System.Windows.Forms.TextBox
	Public WithEvents ccocif As System.Windows.Forms.TextBox
	Public WithEvents datact As System.Windows.Forms.TextBox
	Public WithEvents dfilot As System.Windows.Forms.TextBox
	Public WithEvents ddenql As System.Windows.Forms.TextBox
	Public WithEvents dnumql As System.Windows.Forms.TextBox
	Public WithEvents dcntlo As System.Windows.Forms.TextBox
	Public WithEvents cconlo As System.Windows.Forms.TextBox
	Public WithEvents dnulot As System.Windows.Forms.TextBox
	Public WithEvents dreflf As System.Windows.Forms.TextBox
	Public WithEvents dnupro As System.Windows.Forms.TextBox
	Public WithEvents _lbl1_0 As System.Windows.Forms.Label
	Public WithEvents LblNum As System.Windows.Forms.Label
	Public WithEvents LblDenom As System.Windows.Forms.Label
	Public WithEvents LblCdeCdif2 As System.Windows.Forms.Label
	Public WithEvents LblDate As System.Windows.Forms.Label
	Public WithEvents _Lblfille_0 As System.Windows.Forms.Label
	Public WithEvents LblSupLot As System.Windows.Forms.Label
	Public WithEvents LblNatLot As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents LblRefFoncier As System.Windows.Forms.Label
	Public WithEvents LblCompteLot As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lblfille As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lbl1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.dnupdl = New System.Windows.Forms.TextBox()
        Me.dnupla = New System.Windows.Forms.TextBox()
        Me.ccosec = New System.Windows.Forms.TextBox()
        Me.ccopre = New System.Windows.Forms.TextBox()
        Me.invarl = New System.Windows.Forms.TextBox()
        Me.ccocif = New System.Windows.Forms.TextBox()
        Me.datact = New System.Windows.Forms.TextBox()
        Me.dfilot = New System.Windows.Forms.TextBox()
        Me.ddenql = New System.Windows.Forms.TextBox()
        Me.dnumql = New System.Windows.Forms.TextBox()
        Me.dcntlo = New System.Windows.Forms.TextBox()
        Me.cconlo = New System.Windows.Forms.TextBox()
        Me.dnulot = New System.Windows.Forms.TextBox()
        Me.dreflf = New System.Windows.Forms.TextBox()
        Me.dnupro = New System.Windows.Forms.TextBox()
        Me._lbl1_0 = New System.Windows.Forms.Label()
        Me.LblNum = New System.Windows.Forms.Label()
        Me.LblDenom = New System.Windows.Forms.Label()
        Me.LblCdeCdif2 = New System.Windows.Forms.Label()
        Me.LblDate = New System.Windows.Forms.Label()
        Me._Lblfille_0 = New System.Windows.Forms.Label()
        Me.LblSupLot = New System.Windows.Forms.Label()
        Me.LblNatLot = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me.LblRefFoncier = New System.Windows.Forms.Label()
        Me.LblCompteLot = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Lblfille = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lblfille, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1, Me._Surface_2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(899, 483)
        Me.ShapeContainer1.TabIndex = 27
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
        Me._Surface_0.Size = New System.Drawing.Size(627, 71)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(3, 97)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(627, 191)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(3, 292)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(627, 42)
        '
        'dnupdl
        '
        Me.dnupdl.AcceptsReturn = True
        Me.dnupdl.BackColor = System.Drawing.SystemColors.Window
        Me.dnupdl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupdl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupdl.Location = New System.Drawing.Point(676, 274)
        Me.dnupdl.MaxLength = 0
        Me.dnupdl.Name = "dnupdl"
        Me.dnupdl.ReadOnly = True
        Me.dnupdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupdl.Size = New System.Drawing.Size(79, 19)
        Me.dnupdl.TabIndex = 26
        Me.dnupdl.TabStop = False
        '
        'dnupla
        '
        Me.dnupla.AcceptsReturn = True
        Me.dnupla.BackColor = System.Drawing.SystemColors.Window
        Me.dnupla.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupla.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupla.Location = New System.Drawing.Point(676, 232)
        Me.dnupla.MaxLength = 0
        Me.dnupla.Name = "dnupla"
        Me.dnupla.ReadOnly = True
        Me.dnupla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupla.Size = New System.Drawing.Size(79, 19)
        Me.dnupla.TabIndex = 25
        Me.dnupla.TabStop = False
        '
        'ccosec
        '
        Me.ccosec.AcceptsReturn = True
        Me.ccosec.BackColor = System.Drawing.SystemColors.Window
        Me.ccosec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccosec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccosec.Location = New System.Drawing.Point(676, 193)
        Me.ccosec.MaxLength = 0
        Me.ccosec.Name = "ccosec"
        Me.ccosec.ReadOnly = True
        Me.ccosec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccosec.Size = New System.Drawing.Size(79, 19)
        Me.ccosec.TabIndex = 24
        Me.ccosec.TabStop = False
        '
        'ccopre
        '
        Me.ccopre.AcceptsReturn = True
        Me.ccopre.BackColor = System.Drawing.SystemColors.Window
        Me.ccopre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccopre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccopre.Location = New System.Drawing.Point(676, 151)
        Me.ccopre.MaxLength = 0
        Me.ccopre.Name = "ccopre"
        Me.ccopre.ReadOnly = True
        Me.ccopre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccopre.Size = New System.Drawing.Size(77, 19)
        Me.ccopre.TabIndex = 23
        Me.ccopre.TabStop = False
        '
        'invarl
        '
        Me.invarl.AcceptsReturn = True
        Me.invarl.BackColor = System.Drawing.SystemColors.Window
        Me.invarl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarl.Location = New System.Drawing.Point(162, 304)
        Me.invarl.MaxLength = 0
        Me.invarl.Name = "invarl"
        Me.invarl.ReadOnly = True
        Me.invarl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarl.Size = New System.Drawing.Size(165, 19)
        Me.invarl.TabIndex = 21
        Me.invarl.TabStop = False
        '
        'ccocif
        '
        Me.ccocif.AcceptsReturn = True
        Me.ccocif.BackColor = System.Drawing.SystemColors.Window
        Me.ccocif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocif.Location = New System.Drawing.Point(765, 96)
        Me.ccocif.MaxLength = 0
        Me.ccocif.Name = "ccocif"
        Me.ccocif.ReadOnly = True
        Me.ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocif.Size = New System.Drawing.Size(109, 19)
        Me.ccocif.TabIndex = 12
        Me.ccocif.TabStop = False
        '
        'datact
        '
        Me.datact.AcceptsReturn = True
        Me.datact.BackColor = System.Drawing.SystemColors.Window
        Me.datact.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.datact.ForeColor = System.Drawing.SystemColors.WindowText
        Me.datact.Location = New System.Drawing.Point(162, 229)
        Me.datact.MaxLength = 0
        Me.datact.Name = "datact"
        Me.datact.ReadOnly = True
        Me.datact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.datact.Size = New System.Drawing.Size(165, 19)
        Me.datact.TabIndex = 11
        Me.datact.TabStop = False
        '
        'dfilot
        '
        Me.dfilot.AcceptsReturn = True
        Me.dfilot.BackColor = System.Drawing.SystemColors.Window
        Me.dfilot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dfilot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dfilot.Location = New System.Drawing.Point(162, 260)
        Me.dfilot.MaxLength = 0
        Me.dfilot.Name = "dfilot"
        Me.dfilot.ReadOnly = True
        Me.dfilot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dfilot.Size = New System.Drawing.Size(165, 19)
        Me.dfilot.TabIndex = 10
        Me.dfilot.TabStop = False
        '
        'ddenql
        '
        Me.ddenql.AcceptsReturn = True
        Me.ddenql.BackColor = System.Drawing.SystemColors.Window
        Me.ddenql.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ddenql.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ddenql.Location = New System.Drawing.Point(449, 170)
        Me.ddenql.MaxLength = 0
        Me.ddenql.Name = "ddenql"
        Me.ddenql.ReadOnly = True
        Me.ddenql.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ddenql.Size = New System.Drawing.Size(165, 19)
        Me.ddenql.TabIndex = 9
        Me.ddenql.TabStop = False
        Me.ddenql.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnumql
        '
        Me.dnumql.AcceptsReturn = True
        Me.dnumql.BackColor = System.Drawing.SystemColors.Window
        Me.dnumql.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnumql.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnumql.Location = New System.Drawing.Point(162, 168)
        Me.dnumql.MaxLength = 0
        Me.dnumql.Name = "dnumql"
        Me.dnumql.ReadOnly = True
        Me.dnumql.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnumql.Size = New System.Drawing.Size(165, 19)
        Me.dnumql.TabIndex = 8
        Me.dnumql.TabStop = False
        Me.dnumql.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dcntlo
        '
        Me.dcntlo.AcceptsReturn = True
        Me.dcntlo.BackColor = System.Drawing.SystemColors.Window
        Me.dcntlo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcntlo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcntlo.Location = New System.Drawing.Point(162, 199)
        Me.dcntlo.MaxLength = 0
        Me.dcntlo.Name = "dcntlo"
        Me.dcntlo.ReadOnly = True
        Me.dcntlo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcntlo.Size = New System.Drawing.Size(165, 19)
        Me.dcntlo.TabIndex = 7
        Me.dcntlo.TabStop = False
        Me.dcntlo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cconlo
        '
        Me.cconlo.AcceptsReturn = True
        Me.cconlo.BackColor = System.Drawing.SystemColors.Window
        Me.cconlo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cconlo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cconlo.Location = New System.Drawing.Point(162, 138)
        Me.cconlo.MaxLength = 0
        Me.cconlo.Name = "cconlo"
        Me.cconlo.ReadOnly = True
        Me.cconlo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cconlo.Size = New System.Drawing.Size(165, 19)
        Me.cconlo.TabIndex = 6
        Me.cconlo.TabStop = False
        '
        'dnulot
        '
        Me.dnulot.AcceptsReturn = True
        Me.dnulot.BackColor = System.Drawing.SystemColors.Window
        Me.dnulot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnulot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnulot.Location = New System.Drawing.Point(162, 107)
        Me.dnulot.MaxLength = 0
        Me.dnulot.Name = "dnulot"
        Me.dnulot.ReadOnly = True
        Me.dnulot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnulot.Size = New System.Drawing.Size(165, 19)
        Me.dnulot.TabIndex = 5
        Me.dnulot.TabStop = False
        '
        'dreflf
        '
        Me.dreflf.AcceptsReturn = True
        Me.dreflf.BackColor = System.Drawing.SystemColors.Window
        Me.dreflf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dreflf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dreflf.Location = New System.Drawing.Point(162, 65)
        Me.dreflf.MaxLength = 0
        Me.dreflf.Name = "dreflf"
        Me.dreflf.ReadOnly = True
        Me.dreflf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dreflf.Size = New System.Drawing.Size(125, 21)
        Me.dreflf.TabIndex = 2
        Me.dreflf.TabStop = False
        '
        'dnupro
        '
        Me.dnupro.AcceptsReturn = True
        Me.dnupro.BackColor = System.Drawing.SystemColors.Window
        Me.dnupro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupro.Location = New System.Drawing.Point(162, 31)
        Me.dnupro.MaxLength = 0
        Me.dnupro.Name = "dnupro"
        Me.dnupro.ReadOnly = True
        Me.dnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupro.Size = New System.Drawing.Size(125, 21)
        Me.dnupro.TabIndex = 1
        Me.dnupro.TabStop = False
        '
        '_lbl1_0
        '
        Me._lbl1_0.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_0, CType(0, Short))
        Me._lbl1_0.Location = New System.Drawing.Point(15, 306)
        Me._lbl1_0.Name = "_lbl1_0"
        Me._lbl1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_0.Size = New System.Drawing.Size(127, 15)
        Me._lbl1_0.TabIndex = 22
        Me._lbl1_0.Text = "N° invariant"
        '
        'LblNum
        '
        Me.LblNum.BackColor = System.Drawing.Color.Transparent
        Me.LblNum.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNum.Location = New System.Drawing.Point(11, 169)
        Me.LblNum.Name = "LblNum"
        Me.LblNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNum.Size = New System.Drawing.Size(129, 19)
        Me.LblNum.TabIndex = 20
        Me.LblNum.Text = "Numérateur"
        '
        'LblDenom
        '
        Me.LblDenom.BackColor = System.Drawing.Color.Transparent
        Me.LblDenom.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDenom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDenom.Location = New System.Drawing.Point(368, 171)
        Me.LblDenom.Name = "LblDenom"
        Me.LblDenom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDenom.Size = New System.Drawing.Size(99, 21)
        Me.LblDenom.TabIndex = 19
        Me.LblDenom.Text = "Dénominateur"
        '
        'LblCdeCdif2
        '
        Me.LblCdeCdif2.BackColor = System.Drawing.Color.Transparent
        Me.LblCdeCdif2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCdeCdif2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCdeCdif2.Location = New System.Drawing.Point(732, 68)
        Me.LblCdeCdif2.Name = "LblCdeCdif2"
        Me.LblCdeCdif2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCdeCdif2.Size = New System.Drawing.Size(169, 15)
        Me.LblCdeCdif2.TabIndex = 18
        Me.LblCdeCdif2.Text = "Service de rattachement (SAGES)"
        '
        'LblDate
        '
        Me.LblDate.BackColor = System.Drawing.Color.Transparent
        Me.LblDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDate.Location = New System.Drawing.Point(11, 234)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDate.Size = New System.Drawing.Size(137, 15)
        Me.LblDate.TabIndex = 17
        Me.LblDate.Text = "Date de l'acte"
        '
        '_Lblfille_0
        '
        Me._Lblfille_0.BackColor = System.Drawing.Color.Transparent
        Me._Lblfille_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lblfille_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lblfille.SetIndex(Me._Lblfille_0, CType(0, Short))
        Me._Lblfille_0.Location = New System.Drawing.Point(11, 263)
        Me._Lblfille_0.Name = "_Lblfille_0"
        Me._Lblfille_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lblfille_0.Size = New System.Drawing.Size(127, 15)
        Me._Lblfille_0.TabIndex = 16
        Me._Lblfille_0.Text = "PDL fille du lot"
        '
        'LblSupLot
        '
        Me.LblSupLot.BackColor = System.Drawing.Color.Transparent
        Me.LblSupLot.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblSupLot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSupLot.Location = New System.Drawing.Point(11, 201)
        Me.LblSupLot.Name = "LblSupLot"
        Me.LblSupLot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblSupLot.Size = New System.Drawing.Size(97, 19)
        Me.LblSupLot.TabIndex = 15
        Me.LblSupLot.Text = "Superficie du lot"
        '
        'LblNatLot
        '
        Me.LblNatLot.BackColor = System.Drawing.Color.Transparent
        Me.LblNatLot.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNatLot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNatLot.Location = New System.Drawing.Point(11, 138)
        Me.LblNatLot.Name = "LblNatLot"
        Me.LblNatLot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNatLot.Size = New System.Drawing.Size(101, 17)
        Me.LblNatLot.TabIndex = 14
        Me.LblNatLot.Text = "Nature du lot"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(11, 109)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(137, 15)
        Me._Label1_1.TabIndex = 13
        Me._Label1_1.Text = "N° Lot"
        '
        'LblRefFoncier
        '
        Me.LblRefFoncier.BackColor = System.Drawing.Color.Transparent
        Me.LblRefFoncier.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRefFoncier.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRefFoncier.Location = New System.Drawing.Point(7, 65)
        Me.LblRefFoncier.Name = "LblRefFoncier"
        Me.LblRefFoncier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRefFoncier.Size = New System.Drawing.Size(113, 19)
        Me.LblRefFoncier.TabIndex = 4
        Me.LblRefFoncier.Text = "Référence livre foncier"
        '
        'LblCompteLot
        '
        Me.LblCompteLot.BackColor = System.Drawing.Color.Transparent
        Me.LblCompteLot.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCompteLot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompteLot.Location = New System.Drawing.Point(7, 34)
        Me.LblCompteLot.Name = "LblCompteLot"
        Me.LblCompteLot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCompteLot.Size = New System.Drawing.Size(141, 13)
        Me.LblCompteLot.TabIndex = 3
        Me.LblCompteLot.Text = "N°Compte propriétaire"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(1, 1)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(629, 19)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = " LOT"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmLot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(899, 483)
        Me.Controls.Add(Me.dnupdl)
        Me.Controls.Add(Me.dnupla)
        Me.Controls.Add(Me.ccosec)
        Me.Controls.Add(Me.ccopre)
        Me.Controls.Add(Me.invarl)
        Me.Controls.Add(Me.ccocif)
        Me.Controls.Add(Me.datact)
        Me.Controls.Add(Me.dfilot)
        Me.Controls.Add(Me.ddenql)
        Me.Controls.Add(Me.dnumql)
        Me.Controls.Add(Me.dcntlo)
        Me.Controls.Add(Me.cconlo)
        Me.Controls.Add(Me.dnulot)
        Me.Controls.Add(Me.dreflf)
        Me.Controls.Add(Me.dnupro)
        Me.Controls.Add(Me._lbl1_0)
        Me.Controls.Add(Me.LblNum)
        Me.Controls.Add(Me.LblDenom)
        Me.Controls.Add(Me.LblCdeCdif2)
        Me.Controls.Add(Me.LblDate)
        Me.Controls.Add(Me._Lblfille_0)
        Me.Controls.Add(Me.LblSupLot)
        Me.Controls.Add(Me.LblNatLot)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me.LblRefFoncier)
        Me.Controls.Add(Me.LblCompteLot)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLot"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lblfille, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
