<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPub
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MDIParent = MDIDGI
		MDIDGI.Show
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
	Public WithEvents Nomredevable As System.Windows.Forms.TextBox
	Public WithEvents txtSuiteNom As System.Windows.Forms.TextBox
	Public WithEvents txtNom As System.Windows.Forms.TextBox
	Public WithEvents LNPPSP As System.Windows.Forms.TextBox
	Public WithEvents LNPPCP As System.Windows.Forms.TextBox
	Public WithEvents Gestionnaire As System.Windows.Forms.TextBox
	Public WithEvents CIIRTR As System.Windows.Forms.TextBox
	Public WithEvents CLCOF As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents CIIRDI As System.Windows.Forms.TextBox
	Public WithEvents CIDELR As System.Windows.Forms.TextBox
	Public WithEvents MNIRAI As System.Windows.Forms.TextBox
	Public WithEvents TSIRNA As System.Windows.Forms.TextBox
	Public WithEvents SigneIO As System.Windows.Forms.TextBox
	Public WithEvents CCAFC As System.Windows.Forms.TextBox
	Public WithEvents CIUA As System.Windows.Forms.TextBox
	Public WithEvents DADIC1 As System.Windows.Forms.TextBox
	Public WithEvents CIBSPQ As System.Windows.Forms.TextBox
	Public WithEvents MCIRPE As System.Windows.Forms.TextBox
	Public WithEvents MCIREN As System.Windows.Forms.TextBox
	Public WithEvents MNIRHA As System.Windows.Forms.TextBox
	Public WithEvents MNIRNR As System.Windows.Forms.TextBox
	Public WithEvents MNCLTN As System.Windows.Forms.TextBox
	Public WithEvents LCDE4L As System.Windows.Forms.TextBox
	Public WithEvents COMIFL As System.Windows.Forms.TextBox
	Public WithEvents SigneIN As System.Windows.Forms.TextBox
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents lbl_SigneIO As System.Windows.Forms.Label
	Public WithEvents lbl_CLCOF As System.Windows.Forms.Label
	Public WithEvents lbl_CIIRTR As System.Windows.Forms.Label
	Public WithEvents lbl_CCAFC As System.Windows.Forms.Label
	Public WithEvents lbl_CIUA As System.Windows.Forms.Label
	Public WithEvents lbl_DADIC1 As System.Windows.Forms.Label
	Public WithEvents lbl_CIBSPQ As System.Windows.Forms.Label
	Public WithEvents lbl_MCIRPE As System.Windows.Forms.Label
	Public WithEvents lbl_MCIREN As System.Windows.Forms.Label
	Public WithEvents lbl_TSIRNA As System.Windows.Forms.Label
	Public WithEvents lbl_MNIRHA As System.Windows.Forms.Label
	Public WithEvents lbl_MNIRNR As System.Windows.Forms.Label
	Public WithEvents lbl_MNCLTN As System.Windows.Forms.Label
	Public WithEvents lbl_LCDE4L As System.Windows.Forms.Label
	Public WithEvents lbl_COMIFL As System.Windows.Forms.Label
	Public WithEvents lbl_SigneIN As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents DEPEM As System.Windows.Forms.TextBox
	Public WithEvents ccodep As System.Windows.Forms.TextBox
	Public WithEvents CSCDP As System.Windows.Forms.TextBox
	Public WithEvents CPCN As System.Windows.Forms.TextBox
	Public WithEvents ZLTAFC As System.Windows.Forms.TextBox
	Public WithEvents LTAFR As System.Windows.Forms.TextBox
	Public WithEvents LNCOSU As System.Windows.Forms.TextBox
	Public WithEvents LTAFP As System.Windows.Forms.TextBox
	Public WithEvents LNCOC As System.Windows.Forms.TextBox
	Public WithEvents CSPER As System.Windows.Forms.TextBox
	Public WithEvents CSSA As System.Windows.Forms.TextBox
	Public WithEvents CSCB As System.Windows.Forms.TextBox
	Public WithEvents CSCI As System.Windows.Forms.TextBox
	Public WithEvents CTAFB As System.Windows.Forms.TextBox
	Public WithEvents NIAF As System.Windows.Forms.TextBox
	Public WithEvents CTAFR As System.Windows.Forms.TextBox
	Public WithEvents CTAFC As System.Windows.Forms.TextBox
	Public WithEvents RNRVKH As System.Windows.Forms.TextBox
	Public WithEvents COIRQF As System.Windows.Forms.TextBox
	Public WithEvents MNIRID As System.Windows.Forms.TextBox
	Public WithEvents MCIRPU As System.Windows.Forms.TextBox
	Public WithEvents COIRWD As System.Windows.Forms.TextBox
	Public WithEvents MCIRPP As System.Windows.Forms.TextBox
	Public WithEvents MCBSPP As System.Windows.Forms.TextBox
	Public WithEvents MCIRPG As System.Windows.Forms.TextBox
	Public WithEvents MCRVPQ As System.Windows.Forms.TextBox
	Public WithEvents TSIRVN As System.Windows.Forms.TextBox
	Public WithEvents CODONI As System.Windows.Forms.TextBox
	Public WithEvents CICOIM As System.Windows.Forms.TextBox
	Public WithEvents CIDOTR As System.Windows.Forms.TextBox
	Public WithEvents PARV4C As System.Windows.Forms.TextBox
	Public WithEvents NRIR3C As System.Windows.Forms.TextBox
	Public WithEvents NBIRP As System.Windows.Forms.TextBox
	Public WithEvents CNCOF As System.Windows.Forms.TextBox
	Public WithEvents NSCO As System.Windows.Forms.TextBox
	Public WithEvents KCCOS As System.Windows.Forms.TextBox
	Public WithEvents KCCOF As System.Windows.Forms.TextBox
	Public WithEvents ccodir As System.Windows.Forms.TextBox
	Public WithEvents _Label3_9 As System.Windows.Forms.Label
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents lbl_LNCOC As System.Windows.Forms.Label
	Public WithEvents lbl_CSPER As System.Windows.Forms.Label
	Public WithEvents lbl_CSSA As System.Windows.Forms.Label
	Public WithEvents lbl_CSCB As System.Windows.Forms.Label
	Public WithEvents lbl_CSCI As System.Windows.Forms.Label
	Public WithEvents lbl_NIAF As System.Windows.Forms.Label
	Public WithEvents lbl_CTAFR As System.Windows.Forms.Label
	Public WithEvents lbl_CTAFC As System.Windows.Forms.Label
	Public WithEvents lbl_CODONI As System.Windows.Forms.Label
	Public WithEvents lbl_DEPEMJ As System.Windows.Forms.Label
	Public WithEvents lbl_CIDOTR As System.Windows.Forms.Label
	Public WithEvents lbl_PARV4C As System.Windows.Forms.Label
	Public WithEvents lbl_NRIR3C As System.Windows.Forms.Label
	Public WithEvents lbl_NBIRP As System.Windows.Forms.Label
	Public WithEvents lbl_NSCO As System.Windows.Forms.Label
	Public WithEvents lbl_CSDEP As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me.Nomredevable = New System.Windows.Forms.TextBox
		Me.txtSuiteNom = New System.Windows.Forms.TextBox
		Me.txtNom = New System.Windows.Forms.TextBox
		Me.LNPPSP = New System.Windows.Forms.TextBox
		Me.LNPPCP = New System.Windows.Forms.TextBox
		Me.Gestionnaire = New System.Windows.Forms.TextBox
		Me.CIIRTR = New System.Windows.Forms.TextBox
		Me.CLCOF = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.CIIRDI = New System.Windows.Forms.TextBox
		Me.CIDELR = New System.Windows.Forms.TextBox
		Me.MNIRAI = New System.Windows.Forms.TextBox
		Me.TSIRNA = New System.Windows.Forms.TextBox
		Me.SigneIO = New System.Windows.Forms.TextBox
		Me.CCAFC = New System.Windows.Forms.TextBox
		Me.CIUA = New System.Windows.Forms.TextBox
		Me.DADIC1 = New System.Windows.Forms.TextBox
		Me.CIBSPQ = New System.Windows.Forms.TextBox
		Me.MCIRPE = New System.Windows.Forms.TextBox
		Me.MCIREN = New System.Windows.Forms.TextBox
		Me.MNIRHA = New System.Windows.Forms.TextBox
		Me.MNIRNR = New System.Windows.Forms.TextBox
		Me.ZLTAFC = New System.Windows.Forms.TextBox
		Me.CPCN = New System.Windows.Forms.TextBox
		Me.MNCLTN = New System.Windows.Forms.TextBox
		Me.CSSA = New System.Windows.Forms.TextBox
		Me.LCDE4L = New System.Windows.Forms.TextBox
		Me.LTAFR = New System.Windows.Forms.TextBox
		Me.LTAFP = New System.Windows.Forms.TextBox
		Me.COMIFL = New System.Windows.Forms.TextBox
		Me.SigneIN = New System.Windows.Forms.TextBox
		Me._Label3_6 = New System.Windows.Forms.Label
		Me.lbl_SigneIO = New System.Windows.Forms.Label
		Me.lbl_CLCOF = New System.Windows.Forms.Label
		Me.lbl_CIIRTR = New System.Windows.Forms.Label
		Me.lbl_CCAFC = New System.Windows.Forms.Label
		Me.lbl_CIUA = New System.Windows.Forms.Label
		Me.CTAFB = New System.Windows.Forms.TextBox
		Me.lbl_DADIC1 = New System.Windows.Forms.Label
		Me.NIAF = New System.Windows.Forms.TextBox
		Me.lbl_CIBSPQ = New System.Windows.Forms.Label
		Me.CTAFR = New System.Windows.Forms.TextBox
		Me.lbl_MCIRPE = New System.Windows.Forms.Label
		Me.CTAFC = New System.Windows.Forms.TextBox
		Me.lbl_MCIREN = New System.Windows.Forms.Label
		Me.lbl_TSIRNA = New System.Windows.Forms.Label
		Me.lbl_MNIRHA = New System.Windows.Forms.Label
		Me.lbl_MNIRNR = New System.Windows.Forms.Label
		Me.lbl_MNCLTN = New System.Windows.Forms.Label
		Me.lbl_LCDE4L = New System.Windows.Forms.Label
		Me.lbl_COMIFL = New System.Windows.Forms.Label
		Me.lbl_SigneIN = New System.Windows.Forms.Label
		Me.lbl_CTAFC = New System.Windows.Forms.Label
		Me.lbl_CTAFR = New System.Windows.Forms.Label
		Me.DEPEM = New System.Windows.Forms.TextBox
		Me.ccodep = New System.Windows.Forms.TextBox
		Me.CSCDP = New System.Windows.Forms.TextBox
		Me.LNCOSU = New System.Windows.Forms.TextBox
		Me.LNCOC = New System.Windows.Forms.TextBox
		Me.CSPER = New System.Windows.Forms.TextBox
		Me.CSCB = New System.Windows.Forms.TextBox
		Me.CSCI = New System.Windows.Forms.TextBox
		Me.RNRVKH = New System.Windows.Forms.TextBox
		Me.COIRQF = New System.Windows.Forms.TextBox
		Me.MNIRID = New System.Windows.Forms.TextBox
		Me.MCIRPU = New System.Windows.Forms.TextBox
		Me.COIRWD = New System.Windows.Forms.TextBox
		Me.MCIRPP = New System.Windows.Forms.TextBox
		Me.MCBSPP = New System.Windows.Forms.TextBox
		Me.MCIRPG = New System.Windows.Forms.TextBox
		Me.MCRVPQ = New System.Windows.Forms.TextBox
		Me.TSIRVN = New System.Windows.Forms.TextBox
		Me.CODONI = New System.Windows.Forms.TextBox
		Me.CICOIM = New System.Windows.Forms.TextBox
		Me.CIDOTR = New System.Windows.Forms.TextBox
		Me.PARV4C = New System.Windows.Forms.TextBox
		Me.NRIR3C = New System.Windows.Forms.TextBox
		Me.NBIRP = New System.Windows.Forms.TextBox
		Me.CNCOF = New System.Windows.Forms.TextBox
		Me.NSCO = New System.Windows.Forms.TextBox
		Me.KCCOS = New System.Windows.Forms.TextBox
		Me.KCCOF = New System.Windows.Forms.TextBox
		Me.ccodir = New System.Windows.Forms.TextBox
		Me._Label3_9 = New System.Windows.Forms.Label
		Me._Label3_8 = New System.Windows.Forms.Label
		Me._Label3_7 = New System.Windows.Forms.Label
		Me._Label3_5 = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._Label3_3 = New System.Windows.Forms.Label
		Me._Label3_4 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.lbl_LNCOC = New System.Windows.Forms.Label
		Me.lbl_CSPER = New System.Windows.Forms.Label
		Me.lbl_CSSA = New System.Windows.Forms.Label
		Me.lbl_CSCB = New System.Windows.Forms.Label
		Me.lbl_CSCI = New System.Windows.Forms.Label
		Me.lbl_NIAF = New System.Windows.Forms.Label
		Me.lbl_CODONI = New System.Windows.Forms.Label
		Me.lbl_DEPEMJ = New System.Windows.Forms.Label
		Me.lbl_CIDOTR = New System.Windows.Forms.Label
		Me.lbl_PARV4C = New System.Windows.Forms.Label
		Me.lbl_NRIR3C = New System.Windows.Forms.Label
		Me.lbl_NBIRP = New System.Windows.Forms.Label
		Me.lbl_NSCO = New System.Windows.Forms.Label
		Me.lbl_CSDEP = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		Me.Frame1.SuspendLayout()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1, Me._Surface_2, Me._Surface_5, Me._Surface_3, Me._Surface_4})
		Me.ShapeContainer1.Size = New System.Drawing.Size(670, 494)
		Me.ShapeContainer1.TabIndex = 111
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		Me._Surface_0.Location = New System.Drawing.Point(8, 37)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(629, 121)
		'
		'_Surface_1
		'
		Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_1.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
		Me._Surface_1.Location = New System.Drawing.Point(6, 178)
		Me._Surface_1.Name = "_Surface_1"
		Me._Surface_1.Size = New System.Drawing.Size(627, 67)
		'
		'_Surface_2
		'
		Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_2.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
		Me._Surface_2.Location = New System.Drawing.Point(6, 20)
		Me._Surface_2.Name = "_Surface_2"
		Me._Surface_2.Size = New System.Drawing.Size(194, 18)
		'
		'_Surface_5
		'
		Me._Surface_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_5.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_5.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_5, CType(5, Short))
		Me._Surface_5.Location = New System.Drawing.Point(6, 161)
		Me._Surface_5.Name = "_Surface_5"
		Me._Surface_5.Size = New System.Drawing.Size(194, 18)
		'
		'_Surface_3
		'
		Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_3.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
		Me._Surface_3.Location = New System.Drawing.Point(7, 248)
		Me._Surface_3.Name = "_Surface_3"
		Me._Surface_3.Size = New System.Drawing.Size(194, 18)
		'
		'_Surface_4
		'
		Me._Surface_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_4.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_4.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_4, CType(4, Short))
		Me._Surface_4.Location = New System.Drawing.Point(7, 265)
		Me._Surface_4.Name = "_Surface_4"
		Me._Surface_4.Size = New System.Drawing.Size(627, 99)
		'
		'Nomredevable
		'
		Me.Nomredevable.AcceptsReturn = True
		Me.Nomredevable.BackColor = System.Drawing.SystemColors.Window
		Me.Nomredevable.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Nomredevable.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Nomredevable.Location = New System.Drawing.Point(51, 190)
		Me.Nomredevable.MaxLength = 0
		Me.Nomredevable.Name = "Nomredevable"
		Me.Nomredevable.ReadOnly = True
		Me.Nomredevable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nomredevable.Size = New System.Drawing.Size(580, 20)
		Me.Nomredevable.TabIndex = 110
		'
		'txtSuiteNom
		'
		Me.txtSuiteNom.AcceptsReturn = True
		Me.txtSuiteNom.BackColor = System.Drawing.SystemColors.Window
		Me.txtSuiteNom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSuiteNom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSuiteNom.Location = New System.Drawing.Point(202, 378)
		Me.txtSuiteNom.MaxLength = 0
		Me.txtSuiteNom.Name = "txtSuiteNom"
		Me.txtSuiteNom.ReadOnly = True
		Me.txtSuiteNom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSuiteNom.Size = New System.Drawing.Size(375, 20)
		Me.txtSuiteNom.TabIndex = 102
		Me.txtSuiteNom.Visible = False
		'
		'txtNom
		'
		Me.txtNom.AcceptsReturn = True
		Me.txtNom.BackColor = System.Drawing.SystemColors.Window
		Me.txtNom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNom.Location = New System.Drawing.Point(47, 382)
		Me.txtNom.MaxLength = 0
		Me.txtNom.Name = "txtNom"
		Me.txtNom.ReadOnly = True
		Me.txtNom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNom.Size = New System.Drawing.Size(205, 20)
		Me.txtNom.TabIndex = 101
		Me.txtNom.Visible = False
		'
		'LNPPSP
		'
		Me.LNPPSP.AcceptsReturn = True
		Me.LNPPSP.BackColor = System.Drawing.SystemColors.Window
		Me.LNPPSP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LNPPSP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LNPPSP.Location = New System.Drawing.Point(505, 404)
		Me.LNPPSP.MaxLength = 0
		Me.LNPPSP.Name = "LNPPSP"
		Me.LNPPSP.ReadOnly = True
		Me.LNPPSP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LNPPSP.Size = New System.Drawing.Size(140, 20)
		Me.LNPPSP.TabIndex = 100
		Me.LNPPSP.Visible = False
		'
		'LNPPCP
		'
		Me.LNPPCP.AcceptsReturn = True
		Me.LNPPCP.BackColor = System.Drawing.SystemColors.Window
		Me.LNPPCP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LNPPCP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LNPPCP.Location = New System.Drawing.Point(191, 403)
		Me.LNPPCP.MaxLength = 0
		Me.LNPPCP.Name = "LNPPCP"
		Me.LNPPCP.ReadOnly = True
		Me.LNPPCP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LNPPCP.Size = New System.Drawing.Size(168, 20)
		Me.LNPPCP.TabIndex = 99
		Me.LNPPCP.Visible = False
		'
		'Gestionnaire
		'
		Me.Gestionnaire.AcceptsReturn = True
		Me.Gestionnaire.BackColor = System.Drawing.SystemColors.Window
		Me.Gestionnaire.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Gestionnaire.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Gestionnaire.Location = New System.Drawing.Point(18, 95)
		Me.Gestionnaire.MaxLength = 0
		Me.Gestionnaire.Name = "Gestionnaire"
		Me.Gestionnaire.ReadOnly = True
		Me.Gestionnaire.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Gestionnaire.Size = New System.Drawing.Size(69, 20)
		Me.Gestionnaire.TabIndex = 98
		'
		'CIIRTR
		'
		Me.CIIRTR.AcceptsReturn = True
		Me.CIIRTR.BackColor = System.Drawing.SystemColors.Window
		Me.CIIRTR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CIIRTR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CIIRTR.Location = New System.Drawing.Point(166, 132)
		Me.CIIRTR.MaxLength = 0
		Me.CIIRTR.Name = "CIIRTR"
		Me.CIIRTR.ReadOnly = True
		Me.CIIRTR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CIIRTR.Size = New System.Drawing.Size(20, 20)
		Me.CIIRTR.TabIndex = 97
		'
		'CLCOF
		'
		Me.CLCOF.AcceptsReturn = True
		Me.CLCOF.BackColor = System.Drawing.SystemColors.Window
		Me.CLCOF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CLCOF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CLCOF.Location = New System.Drawing.Point(360, 95)
		Me.CLCOF.MaxLength = 0
		Me.CLCOF.Name = "CLCOF"
		Me.CLCOF.ReadOnly = True
		Me.CLCOF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CLCOF.Size = New System.Drawing.Size(22, 20)
		Me.CLCOF.TabIndex = 95
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(633, 435)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(21, 15)
		Me.Command1.TabIndex = 90
		Me.Command1.Text = "+"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.CIIRDI)
		Me.Frame1.Controls.Add(Me.CIDELR)
		Me.Frame1.Controls.Add(Me.MNIRAI)
		Me.Frame1.Controls.Add(Me.TSIRNA)
		Me.Frame1.Controls.Add(Me.SigneIO)
		Me.Frame1.Controls.Add(Me.CCAFC)
		Me.Frame1.Controls.Add(Me.CIUA)
		Me.Frame1.Controls.Add(Me.DADIC1)
		Me.Frame1.Controls.Add(Me.CIBSPQ)
		Me.Frame1.Controls.Add(Me.MCIRPE)
		Me.Frame1.Controls.Add(Me.MCIREN)
		Me.Frame1.Controls.Add(Me.MNIRHA)
		Me.Frame1.Controls.Add(Me.MNIRNR)
		Me.Frame1.Controls.Add(Me.ZLTAFC)
		Me.Frame1.Controls.Add(Me.CPCN)
		Me.Frame1.Controls.Add(Me.MNCLTN)
		Me.Frame1.Controls.Add(Me.CSSA)
		Me.Frame1.Controls.Add(Me.LCDE4L)
		Me.Frame1.Controls.Add(Me.LTAFR)
		Me.Frame1.Controls.Add(Me.LTAFP)
		Me.Frame1.Controls.Add(Me.COMIFL)
		Me.Frame1.Controls.Add(Me.SigneIN)
		Me.Frame1.Controls.Add(Me._Label3_6)
		Me.Frame1.Controls.Add(Me.lbl_SigneIO)
		Me.Frame1.Controls.Add(Me.lbl_CLCOF)
		Me.Frame1.Controls.Add(Me.lbl_CIIRTR)
		Me.Frame1.Controls.Add(Me.lbl_CCAFC)
		Me.Frame1.Controls.Add(Me.lbl_CIUA)
		Me.Frame1.Controls.Add(Me.CTAFB)
		Me.Frame1.Controls.Add(Me.lbl_DADIC1)
		Me.Frame1.Controls.Add(Me.NIAF)
		Me.Frame1.Controls.Add(Me.lbl_CIBSPQ)
		Me.Frame1.Controls.Add(Me.CTAFR)
		Me.Frame1.Controls.Add(Me.lbl_MCIRPE)
		Me.Frame1.Controls.Add(Me.CTAFC)
		Me.Frame1.Controls.Add(Me.lbl_MCIREN)
		Me.Frame1.Controls.Add(Me.lbl_TSIRNA)
		Me.Frame1.Controls.Add(Me.lbl_MNIRHA)
		Me.Frame1.Controls.Add(Me.lbl_MNIRNR)
		Me.Frame1.Controls.Add(Me.lbl_MNCLTN)
		Me.Frame1.Controls.Add(Me.lbl_LCDE4L)
		Me.Frame1.Controls.Add(Me.lbl_COMIFL)
		Me.Frame1.Controls.Add(Me.lbl_SigneIN)
		Me.Frame1.Controls.Add(Me.lbl_CTAFC)
		Me.Frame1.Controls.Add(Me.lbl_CTAFR)
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(17, 421)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(632, 97)
		Me.Frame1.TabIndex = 62
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Autres champs"
		'
		'CIIRDI
		'
		Me.CIIRDI.AcceptsReturn = True
		Me.CIIRDI.BackColor = System.Drawing.SystemColors.Window
		Me.CIIRDI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CIIRDI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CIIRDI.Location = New System.Drawing.Point(320, 22)
		Me.CIIRDI.MaxLength = 0
		Me.CIIRDI.Name = "CIIRDI"
		Me.CIIRDI.ReadOnly = True
		Me.CIIRDI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CIIRDI.Size = New System.Drawing.Size(35, 20)
		Me.CIIRDI.TabIndex = 103
		Me.CIIRDI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CIDELR
		'
		Me.CIDELR.AcceptsReturn = True
		Me.CIDELR.BackColor = System.Drawing.SystemColors.Window
		Me.CIDELR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CIDELR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CIDELR.Location = New System.Drawing.Point(194, 12)
		Me.CIDELR.MaxLength = 0
		Me.CIDELR.Name = "CIDELR"
		Me.CIDELR.ReadOnly = True
		Me.CIDELR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CIDELR.Size = New System.Drawing.Size(21, 20)
		Me.CIDELR.TabIndex = 96
		'
		'MNIRAI
		'
		Me.MNIRAI.AcceptsReturn = True
		Me.MNIRAI.BackColor = System.Drawing.SystemColors.Window
		Me.MNIRAI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MNIRAI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MNIRAI.Location = New System.Drawing.Point(445, 70)
		Me.MNIRAI.MaxLength = 0
		Me.MNIRAI.Name = "MNIRAI"
		Me.MNIRAI.ReadOnly = True
		Me.MNIRAI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MNIRAI.Size = New System.Drawing.Size(40, 20)
		Me.MNIRAI.TabIndex = 94
		Me.MNIRAI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TSIRNA
		'
		Me.TSIRNA.AcceptsReturn = True
		Me.TSIRNA.BackColor = System.Drawing.SystemColors.Window
		Me.TSIRNA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TSIRNA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TSIRNA.Location = New System.Drawing.Point(414, 71)
		Me.TSIRNA.MaxLength = 0
		Me.TSIRNA.Name = "TSIRNA"
		Me.TSIRNA.ReadOnly = True
		Me.TSIRNA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TSIRNA.Size = New System.Drawing.Size(27, 20)
		Me.TSIRNA.TabIndex = 93
		'
		'SigneIO
		'
		Me.SigneIO.AcceptsReturn = True
		Me.SigneIO.BackColor = System.Drawing.SystemColors.Window
		Me.SigneIO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SigneIO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SigneIO.Location = New System.Drawing.Point(576, 32)
		Me.SigneIO.MaxLength = 0
		Me.SigneIO.Name = "SigneIO"
		Me.SigneIO.ReadOnly = True
		Me.SigneIO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SigneIO.Size = New System.Drawing.Size(42, 20)
		Me.SigneIO.TabIndex = 91
		'
		'CCAFC
		'
		Me.CCAFC.AcceptsReturn = True
		Me.CCAFC.BackColor = System.Drawing.SystemColors.Window
		Me.CCAFC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CCAFC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CCAFC.Location = New System.Drawing.Point(414, 11)
		Me.CCAFC.MaxLength = 0
		Me.CCAFC.Name = "CCAFC"
		Me.CCAFC.ReadOnly = True
		Me.CCAFC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CCAFC.Size = New System.Drawing.Size(80, 20)
		Me.CCAFC.TabIndex = 74
		'
		'CIUA
		'
		Me.CIUA.AcceptsReturn = True
		Me.CIUA.BackColor = System.Drawing.SystemColors.Window
		Me.CIUA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CIUA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CIUA.Location = New System.Drawing.Point(61, 14)
		Me.CIUA.MaxLength = 0
		Me.CIUA.Name = "CIUA"
		Me.CIUA.ReadOnly = True
		Me.CIUA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CIUA.Size = New System.Drawing.Size(72, 20)
		Me.CIUA.TabIndex = 73
		'
		'DADIC1
		'
		Me.DADIC1.AcceptsReturn = True
		Me.DADIC1.BackColor = System.Drawing.SystemColors.Window
		Me.DADIC1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DADIC1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DADIC1.Location = New System.Drawing.Point(576, 74)
		Me.DADIC1.MaxLength = 0
		Me.DADIC1.Name = "DADIC1"
		Me.DADIC1.ReadOnly = True
		Me.DADIC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DADIC1.Size = New System.Drawing.Size(48, 20)
		Me.DADIC1.TabIndex = 72
		'
		'CIBSPQ
		'
		Me.CIBSPQ.AcceptsReturn = True
		Me.CIBSPQ.BackColor = System.Drawing.SystemColors.Window
		Me.CIBSPQ.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CIBSPQ.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CIBSPQ.Location = New System.Drawing.Point(290, 40)
		Me.CIBSPQ.MaxLength = 0
		Me.CIBSPQ.Name = "CIBSPQ"
		Me.CIBSPQ.ReadOnly = True
		Me.CIBSPQ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CIBSPQ.Size = New System.Drawing.Size(48, 20)
		Me.CIBSPQ.TabIndex = 71
		'
		'MCIRPE
		'
		Me.MCIRPE.AcceptsReturn = True
		Me.MCIRPE.BackColor = System.Drawing.SystemColors.Window
		Me.MCIRPE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCIRPE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCIRPE.Location = New System.Drawing.Point(414, 40)
		Me.MCIRPE.MaxLength = 0
		Me.MCIRPE.Name = "MCIRPE"
		Me.MCIRPE.ReadOnly = True
		Me.MCIRPE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCIRPE.Size = New System.Drawing.Size(38, 20)
		Me.MCIRPE.TabIndex = 70
		'
		'MCIREN
		'
		Me.MCIREN.AcceptsReturn = True
		Me.MCIREN.BackColor = System.Drawing.SystemColors.Window
		Me.MCIREN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCIREN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCIREN.Location = New System.Drawing.Point(576, 54)
		Me.MCIREN.MaxLength = 0
		Me.MCIREN.Name = "MCIREN"
		Me.MCIREN.ReadOnly = True
		Me.MCIREN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCIREN.Size = New System.Drawing.Size(42, 20)
		Me.MCIREN.TabIndex = 69
		'
		'MNIRHA
		'
		Me.MNIRHA.AcceptsReturn = True
		Me.MNIRHA.BackColor = System.Drawing.SystemColors.Window
		Me.MNIRHA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MNIRHA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MNIRHA.Location = New System.Drawing.Point(61, 40)
		Me.MNIRHA.MaxLength = 0
		Me.MNIRHA.Name = "MNIRHA"
		Me.MNIRHA.ReadOnly = True
		Me.MNIRHA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MNIRHA.Size = New System.Drawing.Size(45, 20)
		Me.MNIRHA.TabIndex = 68
		'
		'MNIRNR
		'
		Me.MNIRNR.AcceptsReturn = True
		Me.MNIRNR.BackColor = System.Drawing.SystemColors.Window
		Me.MNIRNR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MNIRNR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MNIRNR.Location = New System.Drawing.Point(290, 71)
		Me.MNIRNR.MaxLength = 0
		Me.MNIRNR.Name = "MNIRNR"
		Me.MNIRNR.ReadOnly = True
		Me.MNIRNR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MNIRNR.Size = New System.Drawing.Size(37, 20)
		Me.MNIRNR.TabIndex = 67
		'
		'ZLTAFC
		'
		Me.ZLTAFC.AcceptsReturn = True
		Me.ZLTAFC.BackColor = System.Drawing.SystemColors.Window
		Me.ZLTAFC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ZLTAFC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ZLTAFC.Location = New System.Drawing.Point(274, 54)
		Me.ZLTAFC.MaxLength = 0
		Me.ZLTAFC.Name = "ZLTAFC"
		Me.ZLTAFC.ReadOnly = True
		Me.ZLTAFC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ZLTAFC.Size = New System.Drawing.Size(367, 20)
		Me.ZLTAFC.TabIndex = 34
		Me.ZLTAFC.Visible = False
		'
		'CPCN
		'
		Me.CPCN.AcceptsReturn = True
		Me.CPCN.BackColor = System.Drawing.SystemColors.Window
		Me.CPCN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CPCN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CPCN.Location = New System.Drawing.Point(96, 26)
		Me.CPCN.MaxLength = 0
		Me.CPCN.Name = "CPCN"
		Me.CPCN.ReadOnly = True
		Me.CPCN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CPCN.Size = New System.Drawing.Size(53, 20)
		Me.CPCN.TabIndex = 35
		Me.CPCN.Visible = False
		'
		'MNCLTN
		'
		Me.MNCLTN.AcceptsReturn = True
		Me.MNCLTN.BackColor = System.Drawing.SystemColors.Window
		Me.MNCLTN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MNCLTN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MNCLTN.Location = New System.Drawing.Point(61, 72)
		Me.MNCLTN.MaxLength = 0
		Me.MNCLTN.Name = "MNCLTN"
		Me.MNCLTN.ReadOnly = True
		Me.MNCLTN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MNCLTN.Size = New System.Drawing.Size(42, 20)
		Me.MNCLTN.TabIndex = 66
		'
		'CSSA
		'
		Me.CSSA.AcceptsReturn = True
		Me.CSSA.BackColor = System.Drawing.SystemColors.Window
		Me.CSSA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CSSA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CSSA.Location = New System.Drawing.Point(213, 15)
		Me.CSSA.MaxLength = 0
		Me.CSSA.Name = "CSSA"
		Me.CSSA.ReadOnly = True
		Me.CSSA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CSSA.Size = New System.Drawing.Size(47, 20)
		Me.CSSA.TabIndex = 28
		Me.CSSA.Visible = False
		'
		'LCDE4L
		'
		Me.LCDE4L.AcceptsReturn = True
		Me.LCDE4L.BackColor = System.Drawing.SystemColors.Window
		Me.LCDE4L.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LCDE4L.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LCDE4L.Location = New System.Drawing.Point(191, 40)
		Me.LCDE4L.MaxLength = 0
		Me.LCDE4L.Name = "LCDE4L"
		Me.LCDE4L.ReadOnly = True
		Me.LCDE4L.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LCDE4L.Size = New System.Drawing.Size(57, 20)
		Me.LCDE4L.TabIndex = 65
		'
		'LTAFR
		'
		Me.LTAFR.AcceptsReturn = True
		Me.LTAFR.BackColor = System.Drawing.SystemColors.Window
		Me.LTAFR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LTAFR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LTAFR.Location = New System.Drawing.Point(87, 51)
		Me.LTAFR.MaxLength = 0
		Me.LTAFR.Name = "LTAFR"
		Me.LTAFR.ReadOnly = True
		Me.LTAFR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LTAFR.Size = New System.Drawing.Size(259, 20)
		Me.LTAFR.TabIndex = 33
		Me.LTAFR.Visible = False
		'
		'LTAFP
		'
		Me.LTAFP.AcceptsReturn = True
		Me.LTAFP.BackColor = System.Drawing.SystemColors.Window
		Me.LTAFP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LTAFP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LTAFP.Location = New System.Drawing.Point(72, 51)
		Me.LTAFP.MaxLength = 0
		Me.LTAFP.Name = "LTAFP"
		Me.LTAFP.ReadOnly = True
		Me.LTAFP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LTAFP.Size = New System.Drawing.Size(258, 20)
		Me.LTAFP.TabIndex = 31
		Me.LTAFP.Visible = False
		'
		'COMIFL
		'
		Me.COMIFL.AcceptsReturn = True
		Me.COMIFL.BackColor = System.Drawing.SystemColors.Window
		Me.COMIFL.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COMIFL.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COMIFL.Location = New System.Drawing.Point(191, 73)
		Me.COMIFL.MaxLength = 0
		Me.COMIFL.Name = "COMIFL"
		Me.COMIFL.ReadOnly = True
		Me.COMIFL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COMIFL.Size = New System.Drawing.Size(41, 20)
		Me.COMIFL.TabIndex = 64
		'
		'SigneIN
		'
		Me.SigneIN.AcceptsReturn = True
		Me.SigneIN.BackColor = System.Drawing.SystemColors.Window
		Me.SigneIN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.SigneIN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SigneIN.Location = New System.Drawing.Point(577, 11)
		Me.SigneIN.MaxLength = 0
		Me.SigneIN.Name = "SigneIN"
		Me.SigneIN.ReadOnly = True
		Me.SigneIN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SigneIN.Size = New System.Drawing.Size(42, 20)
		Me.SigneIN.TabIndex = 63
		'
		'_Label3_6
		'
		Me._Label3_6.BackColor = System.Drawing.Color.Transparent
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(295, 9)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(83, 21)
		Me._Label3_6.TabIndex = 104
		Me._Label3_6.Text = "Droits différés *"
		'
		'lbl_SigneIO
		'
		Me.lbl_SigneIO.BackColor = System.Drawing.Color.Transparent
		Me.lbl_SigneIO.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_SigneIO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_SigneIO.Location = New System.Drawing.Point(527, 32)
		Me.lbl_SigneIO.Name = "lbl_SigneIO"
		Me.lbl_SigneIO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_SigneIO.Size = New System.Drawing.Size(48, 20)
		Me.lbl_SigneIO.TabIndex = 92
		Me.lbl_SigneIO.Text = "SigneIO"
		'
		'lbl_CLCOF
		'
		Me.lbl_CLCOF.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CLCOF.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CLCOF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CLCOF.Location = New System.Drawing.Point(136, 15)
		Me.lbl_CLCOF.Name = "lbl_CLCOF"
		Me.lbl_CLCOF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CLCOF.Size = New System.Drawing.Size(71, 12)
		Me.lbl_CLCOF.TabIndex = 89
		Me.lbl_CLCOF.Text = "CIDELR"
		'
		'lbl_CIIRTR
		'
		Me.lbl_CIIRTR.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CIIRTR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CIIRTR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CIIRTR.Location = New System.Drawing.Point(248, 14)
		Me.lbl_CIIRTR.Name = "lbl_CIIRTR"
		Me.lbl_CIIRTR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CIIRTR.Size = New System.Drawing.Size(71, 12)
		Me.lbl_CIIRTR.TabIndex = 88
		Me.lbl_CIIRTR.Text = "CIIRTR"
		'
		'lbl_CCAFC
		'
		Me.lbl_CCAFC.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CCAFC.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CCAFC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CCAFC.Location = New System.Drawing.Point(375, 16)
		Me.lbl_CCAFC.Name = "lbl_CCAFC"
		Me.lbl_CCAFC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CCAFC.Size = New System.Drawing.Size(71, 12)
		Me.lbl_CCAFC.TabIndex = 87
		Me.lbl_CCAFC.Text = "CCAFC"
		'
		'lbl_CIUA
		'
		Me.lbl_CIUA.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CIUA.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CIUA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CIUA.Location = New System.Drawing.Point(7, 17)
		Me.lbl_CIUA.Name = "lbl_CIUA"
		Me.lbl_CIUA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CIUA.Size = New System.Drawing.Size(71, 12)
		Me.lbl_CIUA.TabIndex = 86
		Me.lbl_CIUA.Text = "CIUA"
		'
		'CTAFB
		'
		Me.CTAFB.AcceptsReturn = True
		Me.CTAFB.BackColor = System.Drawing.SystemColors.Window
		Me.CTAFB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CTAFB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CTAFB.Location = New System.Drawing.Point(41, 55)
		Me.CTAFB.MaxLength = 0
		Me.CTAFB.Name = "CTAFB"
		Me.CTAFB.ReadOnly = True
		Me.CTAFB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CTAFB.Size = New System.Drawing.Size(21, 20)
		Me.CTAFB.TabIndex = 25
		Me.CTAFB.Visible = False
		'
		'lbl_DADIC1
		'
		Me.lbl_DADIC1.BackColor = System.Drawing.Color.Transparent
		Me.lbl_DADIC1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DADIC1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_DADIC1.Location = New System.Drawing.Point(508, 76)
		Me.lbl_DADIC1.Name = "lbl_DADIC1"
		Me.lbl_DADIC1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_DADIC1.Size = New System.Drawing.Size(71, 12)
		Me.lbl_DADIC1.TabIndex = 85
		Me.lbl_DADIC1.Text = "DADIC1"
		'
		'NIAF
		'
		Me.NIAF.AcceptsReturn = True
		Me.NIAF.BackColor = System.Drawing.SystemColors.Window
		Me.NIAF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.NIAF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.NIAF.Location = New System.Drawing.Point(-5, 51)
		Me.NIAF.MaxLength = 0
		Me.NIAF.Name = "NIAF"
		Me.NIAF.ReadOnly = True
		Me.NIAF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NIAF.Size = New System.Drawing.Size(40, 20)
		Me.NIAF.TabIndex = 24
		Me.NIAF.Visible = False
		'
		'lbl_CIBSPQ
		'
		Me.lbl_CIBSPQ.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CIBSPQ.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CIBSPQ.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CIBSPQ.Location = New System.Drawing.Point(249, 40)
		Me.lbl_CIBSPQ.Name = "lbl_CIBSPQ"
		Me.lbl_CIBSPQ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CIBSPQ.Size = New System.Drawing.Size(71, 12)
		Me.lbl_CIBSPQ.TabIndex = 84
		Me.lbl_CIBSPQ.Text = "CIBSPQ"
		'
		'CTAFR
		'
		Me.CTAFR.AcceptsReturn = True
		Me.CTAFR.BackColor = System.Drawing.SystemColors.Window
		Me.CTAFR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CTAFR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CTAFR.Location = New System.Drawing.Point(363, 51)
		Me.CTAFR.MaxLength = 0
		Me.CTAFR.Name = "CTAFR"
		Me.CTAFR.ReadOnly = True
		Me.CTAFR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CTAFR.Size = New System.Drawing.Size(56, 20)
		Me.CTAFR.TabIndex = 23
		Me.CTAFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.CTAFR.Visible = False
		'
		'lbl_MCIRPE
		'
		Me.lbl_MCIRPE.BackColor = System.Drawing.Color.Transparent
		Me.lbl_MCIRPE.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_MCIRPE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_MCIRPE.Location = New System.Drawing.Point(348, 40)
		Me.lbl_MCIRPE.Name = "lbl_MCIRPE"
		Me.lbl_MCIRPE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_MCIRPE.Size = New System.Drawing.Size(71, 12)
		Me.lbl_MCIRPE.TabIndex = 83
		Me.lbl_MCIRPE.Text = "MCIRPE"
		'
		'CTAFC
		'
		Me.CTAFC.AcceptsReturn = True
		Me.CTAFC.BackColor = System.Drawing.SystemColors.Window
		Me.CTAFC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CTAFC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CTAFC.Location = New System.Drawing.Point(451, 54)
		Me.CTAFC.MaxLength = 0
		Me.CTAFC.Name = "CTAFC"
		Me.CTAFC.ReadOnly = True
		Me.CTAFC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CTAFC.Size = New System.Drawing.Size(51, 20)
		Me.CTAFC.TabIndex = 22
		Me.CTAFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.CTAFC.Visible = False
		'
		'lbl_MCIREN
		'
		Me.lbl_MCIREN.BackColor = System.Drawing.Color.Transparent
		Me.lbl_MCIREN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_MCIREN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_MCIREN.Location = New System.Drawing.Point(508, 54)
		Me.lbl_MCIREN.Name = "lbl_MCIREN"
		Me.lbl_MCIREN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_MCIREN.Size = New System.Drawing.Size(62, 12)
		Me.lbl_MCIREN.TabIndex = 82
		Me.lbl_MCIREN.Text = "MCIREN"
		'
		'lbl_TSIRNA
		'
		Me.lbl_TSIRNA.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TSIRNA.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TSIRNA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_TSIRNA.Location = New System.Drawing.Point(342, 71)
		Me.lbl_TSIRNA.Name = "lbl_TSIRNA"
		Me.lbl_TSIRNA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TSIRNA.Size = New System.Drawing.Size(71, 12)
		Me.lbl_TSIRNA.TabIndex = 81
		Me.lbl_TSIRNA.Text = "TSIRNA"
		'
		'lbl_MNIRHA
		'
		Me.lbl_MNIRHA.BackColor = System.Drawing.Color.Transparent
		Me.lbl_MNIRHA.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_MNIRHA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_MNIRHA.Location = New System.Drawing.Point(7, 40)
		Me.lbl_MNIRHA.Name = "lbl_MNIRHA"
		Me.lbl_MNIRHA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_MNIRHA.Size = New System.Drawing.Size(71, 12)
		Me.lbl_MNIRHA.TabIndex = 80
		Me.lbl_MNIRHA.Text = "MNIRHA"
		'
		'lbl_MNIRNR
		'
		Me.lbl_MNIRNR.BackColor = System.Drawing.Color.Transparent
		Me.lbl_MNIRNR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_MNIRNR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_MNIRNR.Location = New System.Drawing.Point(249, 73)
		Me.lbl_MNIRNR.Name = "lbl_MNIRNR"
		Me.lbl_MNIRNR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_MNIRNR.Size = New System.Drawing.Size(71, 12)
		Me.lbl_MNIRNR.TabIndex = 79
		Me.lbl_MNIRNR.Text = "MNIRNR"
		'
		'lbl_MNCLTN
		'
		Me.lbl_MNCLTN.BackColor = System.Drawing.Color.Transparent
		Me.lbl_MNCLTN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_MNCLTN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_MNCLTN.Location = New System.Drawing.Point(7, 74)
		Me.lbl_MNCLTN.Name = "lbl_MNCLTN"
		Me.lbl_MNCLTN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_MNCLTN.Size = New System.Drawing.Size(71, 12)
		Me.lbl_MNCLTN.TabIndex = 78
		Me.lbl_MNCLTN.Text = "MNCLTN"
		'
		'lbl_LCDE4L
		'
		Me.lbl_LCDE4L.BackColor = System.Drawing.Color.Transparent
		Me.lbl_LCDE4L.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_LCDE4L.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_LCDE4L.Location = New System.Drawing.Point(136, 40)
		Me.lbl_LCDE4L.Name = "lbl_LCDE4L"
		Me.lbl_LCDE4L.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_LCDE4L.Size = New System.Drawing.Size(71, 12)
		Me.lbl_LCDE4L.TabIndex = 77
		Me.lbl_LCDE4L.Text = "LCDE4L"
		'
		'lbl_COMIFL
		'
		Me.lbl_COMIFL.BackColor = System.Drawing.Color.Transparent
		Me.lbl_COMIFL.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_COMIFL.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_COMIFL.Location = New System.Drawing.Point(136, 73)
		Me.lbl_COMIFL.Name = "lbl_COMIFL"
		Me.lbl_COMIFL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_COMIFL.Size = New System.Drawing.Size(71, 12)
		Me.lbl_COMIFL.TabIndex = 76
		Me.lbl_COMIFL.Text = "COMIFL"
		'
		'lbl_SigneIN
		'
		Me.lbl_SigneIN.BackColor = System.Drawing.Color.Transparent
		Me.lbl_SigneIN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_SigneIN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_SigneIN.Location = New System.Drawing.Point(524, 12)
		Me.lbl_SigneIN.Name = "lbl_SigneIN"
		Me.lbl_SigneIN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_SigneIN.Size = New System.Drawing.Size(60, 18)
		Me.lbl_SigneIN.TabIndex = 75
		Me.lbl_SigneIN.Text = "SigneIN"
		'
		'lbl_CTAFC
		'
		Me.lbl_CTAFC.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CTAFC.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CTAFC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CTAFC.Location = New System.Drawing.Point(448, 37)
		Me.lbl_CTAFC.Name = "lbl_CTAFC"
		Me.lbl_CTAFC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CTAFC.Size = New System.Drawing.Size(67, 17)
		Me.lbl_CTAFC.TabIndex = 45
		Me.lbl_CTAFC.Text = "Commune"
		Me.lbl_CTAFC.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl_CTAFC.Visible = False
		'
		'lbl_CTAFR
		'
		Me.lbl_CTAFR.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CTAFR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CTAFR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CTAFR.Location = New System.Drawing.Point(374, 40)
		Me.lbl_CTAFR.Name = "lbl_CTAFR"
		Me.lbl_CTAFR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CTAFR.Size = New System.Drawing.Size(67, 17)
		Me.lbl_CTAFR.TabIndex = 46
		Me.lbl_CTAFR.Text = "Voie"
		Me.lbl_CTAFR.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'DEPEM
		'
		Me.DEPEM.AcceptsReturn = True
		Me.DEPEM.BackColor = System.Drawing.SystemColors.Window
		Me.DEPEM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.DEPEM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DEPEM.Location = New System.Drawing.Point(247, 133)
		Me.DEPEM.MaxLength = 0
		Me.DEPEM.Name = "DEPEM"
		Me.DEPEM.ReadOnly = True
		Me.DEPEM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DEPEM.Size = New System.Drawing.Size(87, 20)
		Me.DEPEM.TabIndex = 55
		Me.DEPEM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ccodep
		'
		Me.ccodep.AcceptsReturn = True
		Me.ccodep.BackColor = System.Drawing.SystemColors.Window
		Me.ccodep.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccodep.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccodep.Location = New System.Drawing.Point(186, 55)
		Me.ccodep.MaxLength = 0
		Me.ccodep.Name = "ccodep"
		Me.ccodep.ReadOnly = True
		Me.ccodep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccodep.Size = New System.Drawing.Size(24, 20)
		Me.ccodep.TabIndex = 53
		Me.ccodep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CSCDP
		'
		Me.CSCDP.AcceptsReturn = True
		Me.CSCDP.BackColor = System.Drawing.SystemColors.Window
		Me.CSCDP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CSCDP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CSCDP.Location = New System.Drawing.Point(-7, 382)
		Me.CSCDP.MaxLength = 0
		Me.CSCDP.Name = "CSCDP"
		Me.CSCDP.ReadOnly = True
		Me.CSCDP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CSCDP.Size = New System.Drawing.Size(48, 20)
		Me.CSCDP.TabIndex = 36
		Me.CSCDP.Visible = False
		'
		'LNCOSU
		'
		Me.LNCOSU.AcceptsReturn = True
		Me.LNCOSU.BackColor = System.Drawing.SystemColors.Window
		Me.LNCOSU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LNCOSU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LNCOSU.Location = New System.Drawing.Point(331, 404)
		Me.LNCOSU.MaxLength = 0
		Me.LNCOSU.Name = "LNCOSU"
		Me.LNCOSU.ReadOnly = True
		Me.LNCOSU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LNCOSU.Size = New System.Drawing.Size(172, 20)
		Me.LNCOSU.TabIndex = 32
		Me.LNCOSU.Visible = False
		'
		'LNCOC
		'
		Me.LNCOC.AcceptsReturn = True
		Me.LNCOC.BackColor = System.Drawing.SystemColors.Window
		Me.LNCOC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LNCOC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LNCOC.Location = New System.Drawing.Point(23, 405)
		Me.LNCOC.MaxLength = 0
		Me.LNCOC.Name = "LNCOC"
		Me.LNCOC.ReadOnly = True
		Me.LNCOC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LNCOC.Size = New System.Drawing.Size(205, 20)
		Me.LNCOC.TabIndex = 30
		Me.LNCOC.Visible = False
		'
		'CSPER
		'
		Me.CSPER.AcceptsReturn = True
		Me.CSPER.BackColor = System.Drawing.SystemColors.Window
		Me.CSPER.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CSPER.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CSPER.Location = New System.Drawing.Point(445, 55)
		Me.CSPER.MaxLength = 0
		Me.CSPER.Name = "CSPER"
		Me.CSPER.ReadOnly = True
		Me.CSPER.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CSPER.Size = New System.Drawing.Size(57, 20)
		Me.CSPER.TabIndex = 29
		Me.CSPER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CSCB
		'
		Me.CSCB.AcceptsReturn = True
		Me.CSCB.BackColor = System.Drawing.SystemColors.Window
		Me.CSCB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CSCB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CSCB.Location = New System.Drawing.Point(363, 55)
		Me.CSCB.MaxLength = 0
		Me.CSCB.Name = "CSCB"
		Me.CSCB.ReadOnly = True
		Me.CSCB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CSCB.Size = New System.Drawing.Size(54, 20)
		Me.CSCB.TabIndex = 27
		Me.CSCB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CSCI
		'
		Me.CSCI.AcceptsReturn = True
		Me.CSCI.BackColor = System.Drawing.SystemColors.Window
		Me.CSCI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CSCI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CSCI.Location = New System.Drawing.Point(276, 55)
		Me.CSCI.MaxLength = 0
		Me.CSCI.Name = "CSCI"
		Me.CSCI.ReadOnly = True
		Me.CSCI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CSCI.Size = New System.Drawing.Size(56, 20)
		Me.CSCI.TabIndex = 26
		Me.CSCI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'RNRVKH
		'
		Me.RNRVKH.AcceptsReturn = True
		Me.RNRVKH.BackColor = System.Drawing.SystemColors.Window
		Me.RNRVKH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.RNRVKH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RNRVKH.Location = New System.Drawing.Point(550, 313)
		Me.RNRVKH.MaxLength = 0
		Me.RNRVKH.Name = "RNRVKH"
		Me.RNRVKH.ReadOnly = True
		Me.RNRVKH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RNRVKH.Size = New System.Drawing.Size(70, 20)
		Me.RNRVKH.TabIndex = 21
		Me.RNRVKH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'COIRQF
		'
		Me.COIRQF.AcceptsReturn = True
		Me.COIRQF.BackColor = System.Drawing.SystemColors.Window
		Me.COIRQF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COIRQF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COIRQF.Location = New System.Drawing.Point(235, 317)
		Me.COIRQF.MaxLength = 0
		Me.COIRQF.Name = "COIRQF"
		Me.COIRQF.ReadOnly = True
		Me.COIRQF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COIRQF.Size = New System.Drawing.Size(27, 20)
		Me.COIRQF.TabIndex = 20
		Me.COIRQF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'MNIRID
		'
		Me.MNIRID.AcceptsReturn = True
		Me.MNIRID.BackColor = System.Drawing.SystemColors.Window
		Me.MNIRID.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MNIRID.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MNIRID.Location = New System.Drawing.Point(402, 341)
		Me.MNIRID.MaxLength = 0
		Me.MNIRID.Name = "MNIRID"
		Me.MNIRID.ReadOnly = True
		Me.MNIRID.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MNIRID.Size = New System.Drawing.Size(72, 20)
		Me.MNIRID.TabIndex = 19
		Me.MNIRID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MCIRPU
		'
		Me.MCIRPU.AcceptsReturn = True
		Me.MCIRPU.BackColor = System.Drawing.SystemColors.Window
		Me.MCIRPU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCIRPU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCIRPU.Location = New System.Drawing.Point(486, 341)
		Me.MCIRPU.MaxLength = 0
		Me.MCIRPU.Name = "MCIRPU"
		Me.MCIRPU.ReadOnly = True
		Me.MCIRPU.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCIRPU.Size = New System.Drawing.Size(64, 20)
		Me.MCIRPU.TabIndex = 18
		Me.MCIRPU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'COIRWD
		'
		Me.COIRWD.AcceptsReturn = True
		Me.COIRWD.BackColor = System.Drawing.SystemColors.Window
		Me.COIRWD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.COIRWD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.COIRWD.Location = New System.Drawing.Point(236, 341)
		Me.COIRWD.MaxLength = 0
		Me.COIRWD.Name = "COIRWD"
		Me.COIRWD.ReadOnly = True
		Me.COIRWD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.COIRWD.Size = New System.Drawing.Size(25, 20)
		Me.COIRWD.TabIndex = 17
		Me.COIRWD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'MCIRPP
		'
		Me.MCIRPP.AcceptsReturn = True
		Me.MCIRPP.BackColor = System.Drawing.SystemColors.Window
		Me.MCIRPP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCIRPP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCIRPP.Location = New System.Drawing.Point(298, 341)
		Me.MCIRPP.MaxLength = 0
		Me.MCIRPP.Name = "MCIRPP"
		Me.MCIRPP.ReadOnly = True
		Me.MCIRPP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCIRPP.Size = New System.Drawing.Size(90, 20)
		Me.MCIRPP.TabIndex = 16
		Me.MCIRPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MCBSPP
		'
		Me.MCBSPP.AcceptsReturn = True
		Me.MCBSPP.BackColor = System.Drawing.SystemColors.Window
		Me.MCBSPP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCBSPP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCBSPP.Location = New System.Drawing.Point(298, 317)
		Me.MCBSPP.MaxLength = 0
		Me.MCBSPP.Name = "MCBSPP"
		Me.MCBSPP.ReadOnly = True
		Me.MCBSPP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCBSPP.Size = New System.Drawing.Size(91, 20)
		Me.MCBSPP.TabIndex = 15
		Me.MCBSPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MCIRPG
		'
		Me.MCIRPG.AcceptsReturn = True
		Me.MCIRPG.BackColor = System.Drawing.SystemColors.Window
		Me.MCIRPG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCIRPG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCIRPG.Location = New System.Drawing.Point(133, 341)
		Me.MCIRPG.MaxLength = 0
		Me.MCIRPG.Name = "MCIRPG"
		Me.MCIRPG.ReadOnly = True
		Me.MCIRPG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCIRPG.Size = New System.Drawing.Size(77, 20)
		Me.MCIRPG.TabIndex = 14
		Me.MCIRPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'MCRVPQ
		'
		Me.MCRVPQ.AcceptsReturn = True
		Me.MCRVPQ.BackColor = System.Drawing.SystemColors.Window
		Me.MCRVPQ.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.MCRVPQ.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MCRVPQ.Location = New System.Drawing.Point(134, 317)
		Me.MCRVPQ.MaxLength = 0
		Me.MCRVPQ.Name = "MCRVPQ"
		Me.MCRVPQ.ReadOnly = True
		Me.MCRVPQ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MCRVPQ.Size = New System.Drawing.Size(79, 20)
		Me.MCRVPQ.TabIndex = 13
		Me.MCRVPQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TSIRVN
		'
		Me.TSIRVN.AcceptsReturn = True
		Me.TSIRVN.BackColor = System.Drawing.SystemColors.Window
		Me.TSIRVN.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TSIRVN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TSIRVN.Location = New System.Drawing.Point(118, 317)
		Me.TSIRVN.MaxLength = 0
		Me.TSIRVN.Name = "TSIRVN"
		Me.TSIRVN.ReadOnly = True
		Me.TSIRVN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TSIRVN.Size = New System.Drawing.Size(16, 20)
		Me.TSIRVN.TabIndex = 12
		Me.TSIRVN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CODONI
		'
		Me.CODONI.AcceptsReturn = True
		Me.CODONI.BackColor = System.Drawing.SystemColors.Window
		Me.CODONI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CODONI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CODONI.Location = New System.Drawing.Point(20, 317)
		Me.CODONI.MaxLength = 0
		Me.CODONI.Name = "CODONI"
		Me.CODONI.ReadOnly = True
		Me.CODONI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CODONI.Size = New System.Drawing.Size(37, 20)
		Me.CODONI.TabIndex = 11
		Me.CODONI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CICOIM
		'
		Me.CICOIM.AcceptsReturn = True
		Me.CICOIM.BackColor = System.Drawing.SystemColors.Window
		Me.CICOIM.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CICOIM.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CICOIM.Location = New System.Drawing.Point(85, 95)
		Me.CICOIM.MaxLength = 0
		Me.CICOIM.Name = "CICOIM"
		Me.CICOIM.ReadOnly = True
		Me.CICOIM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CICOIM.Size = New System.Drawing.Size(24, 20)
		Me.CICOIM.TabIndex = 10
		'
		'CIDOTR
		'
		Me.CIDOTR.AcceptsReturn = True
		Me.CIDOTR.BackColor = System.Drawing.SystemColors.Window
		Me.CIDOTR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CIDOTR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CIDOTR.Location = New System.Drawing.Point(99, 55)
		Me.CIDOTR.MaxLength = 0
		Me.CIDOTR.Name = "CIDOTR"
		Me.CIDOTR.ReadOnly = True
		Me.CIDOTR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CIDOTR.Size = New System.Drawing.Size(42, 20)
		Me.CIDOTR.TabIndex = 9
		Me.CIDOTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'PARV4C
		'
		Me.PARV4C.AcceptsReturn = True
		Me.PARV4C.BackColor = System.Drawing.SystemColors.Window
		Me.PARV4C.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PARV4C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PARV4C.Location = New System.Drawing.Point(18, 55)
		Me.PARV4C.MaxLength = 0
		Me.PARV4C.Name = "PARV4C"
		Me.PARV4C.ReadOnly = True
		Me.PARV4C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PARV4C.Size = New System.Drawing.Size(46, 20)
		Me.PARV4C.TabIndex = 8
		Me.PARV4C.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'NRIR3C
		'
		Me.NRIR3C.AcceptsReturn = True
		Me.NRIR3C.BackColor = System.Drawing.SystemColors.Window
		Me.NRIR3C.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.NRIR3C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.NRIR3C.Location = New System.Drawing.Point(119, 132)
		Me.NRIR3C.MaxLength = 0
		Me.NRIR3C.Name = "NRIR3C"
		Me.NRIR3C.ReadOnly = True
		Me.NRIR3C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NRIR3C.Size = New System.Drawing.Size(47, 20)
		Me.NRIR3C.TabIndex = 7
		'
		'NBIRP
		'
		Me.NBIRP.AcceptsReturn = True
		Me.NBIRP.BackColor = System.Drawing.SystemColors.Window
		Me.NBIRP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.NBIRP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.NBIRP.Location = New System.Drawing.Point(18, 133)
		Me.NBIRP.MaxLength = 0
		Me.NBIRP.Name = "NBIRP"
		Me.NBIRP.ReadOnly = True
		Me.NBIRP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NBIRP.Size = New System.Drawing.Size(69, 20)
		Me.NBIRP.TabIndex = 6
		Me.NBIRP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CNCOF
		'
		Me.CNCOF.AcceptsReturn = True
		Me.CNCOF.BackColor = System.Drawing.SystemColors.Window
		Me.CNCOF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CNCOF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CNCOF.Location = New System.Drawing.Point(338, 95)
		Me.CNCOF.MaxLength = 0
		Me.CNCOF.Name = "CNCOF"
		Me.CNCOF.ReadOnly = True
		Me.CNCOF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CNCOF.Size = New System.Drawing.Size(22, 20)
		Me.CNCOF.TabIndex = 5
		'
		'NSCO
		'
		Me.NSCO.AcceptsReturn = True
		Me.NSCO.BackColor = System.Drawing.SystemColors.Window
		Me.NSCO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.NSCO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.NSCO.Location = New System.Drawing.Point(254, 95)
		Me.NSCO.MaxLength = 0
		Me.NSCO.Name = "NSCO"
		Me.NSCO.ReadOnly = True
		Me.NSCO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NSCO.Size = New System.Drawing.Size(84, 20)
		Me.NSCO.TabIndex = 4
		'
		'KCCOS
		'
		Me.KCCOS.AcceptsReturn = True
		Me.KCCOS.BackColor = System.Drawing.SystemColors.Window
		Me.KCCOS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.KCCOS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.KCCOS.Location = New System.Drawing.Point(232, 95)
		Me.KCCOS.MaxLength = 0
		Me.KCCOS.Name = "KCCOS"
		Me.KCCOS.ReadOnly = True
		Me.KCCOS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KCCOS.Size = New System.Drawing.Size(22, 20)
		Me.KCCOS.TabIndex = 3
		'
		'KCCOF
		'
		Me.KCCOF.AcceptsReturn = True
		Me.KCCOF.BackColor = System.Drawing.SystemColors.Window
		Me.KCCOF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.KCCOF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.KCCOF.Location = New System.Drawing.Point(211, 95)
		Me.KCCOF.MaxLength = 0
		Me.KCCOF.Name = "KCCOF"
		Me.KCCOF.ReadOnly = True
		Me.KCCOF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KCCOF.Size = New System.Drawing.Size(21, 20)
		Me.KCCOF.TabIndex = 2
		'
		'ccodir
		'
		Me.ccodir.AcceptsReturn = True
		Me.ccodir.BackColor = System.Drawing.SystemColors.Window
		Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccodir.Location = New System.Drawing.Point(208, 55)
		Me.ccodir.MaxLength = 0
		Me.ccodir.Name = "ccodir"
		Me.ccodir.ReadOnly = True
		Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccodir.Size = New System.Drawing.Size(18, 20)
		Me.ccodir.TabIndex = 1
		'
		'_Label3_9
		'
		Me._Label3_9.BackColor = System.Drawing.Color.Transparent
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(404, 280)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(79, 28)
		Me._Label3_9.TabIndex = 109
		Me._Label3_9.Text = "Montant des droits différés"
		'
		'_Label3_8
		'
		Me._Label3_8.BackColor = System.Drawing.Color.Transparent
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(547, 280)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(84, 44)
		Me._Label3_8.TabIndex = 108
		Me._Label3_8.Text = "Revenu fiscal de référence"
		'
		'_Label3_7
		'
		Me._Label3_7.BackColor = System.Drawing.Color.Transparent
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(483, 280)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(67, 18)
		Me._Label3_7.TabIndex = 107
		Me._Label3_7.Text = "Imputations"
		'
		'_Label3_5
		'
		Me._Label3_5.BackColor = System.Drawing.Color.Transparent
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(306, 280)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(76, 28)
		Me._Label3_5.TabIndex = 106
		Me._Label3_5.Text = "Taux proportionnel"
		'
		'_Label3_2
		'
		Me._Label3_2.BackColor = System.Drawing.Color.Transparent
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(126, 280)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(79, 21)
		Me._Label3_2.TabIndex = 105
		Me._Label3_2.Text = "Taux progressif"
		'
		'_Label3_3
		'
		Me._Label3_3.BackColor = System.Drawing.Color.Transparent
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(227, 268)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(67, 18)
		Me._Label3_3.TabIndex = 61
		Me._Label3_3.Text = "Plaf QF *"
		'
		'_Label3_4
		'
		Me._Label3_4.BackColor = System.Drawing.Color.Transparent
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(226, 284)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(65, 30)
		Me._Label3_4.TabIndex = 60
		Me._Label3_4.Text = "Rev ou déf mondial **"
		'
		'_Label3_1
		'
		Me._Label3_1.BackColor = System.Drawing.Color.Transparent
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(60, 343)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(60, 12)
		Me._Label3_1.TabIndex = 59
		Me._Label3_1.Text = "DROITS"
		'
		'_Label3_0
		'
		Me._Label3_0.BackColor = System.Drawing.Color.Transparent
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(71, 317)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(40, 12)
		Me._Label3_0.TabIndex = 58
		Me._Label3_0.Text = "BASE"
		'
		'_Label2_2
		'
		Me._Label2_2.BackColor = System.Drawing.Color.Transparent
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
		Me._Label2_2.Location = New System.Drawing.Point(12, 163)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(180, 15)
		Me._Label2_2.TabIndex = 56
		Me._Label2_2.Text = "Désignation du contribuable"
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.Color.Transparent
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
		Me._Label2_0.Location = New System.Drawing.Point(12, 21)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(180, 15)
		Me._Label2_0.TabIndex = 54
		Me._Label2_0.Text = "Identification"
		'
		'lbl_LNCOC
		'
		Me.lbl_LNCOC.BackColor = System.Drawing.Color.Transparent
		Me.lbl_LNCOC.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_LNCOC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_LNCOC.Location = New System.Drawing.Point(14, 196)
		Me.lbl_LNCOC.Name = "lbl_LNCOC"
		Me.lbl_LNCOC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_LNCOC.Size = New System.Drawing.Size(52, 12)
		Me.lbl_LNCOC.TabIndex = 52
		Me.lbl_LNCOC.Text = "Nom"
		'
		'lbl_CSPER
		'
		Me.lbl_CSPER.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CSPER.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CSPER.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CSPER.Location = New System.Drawing.Point(440, 40)
		Me.lbl_CSPER.Name = "lbl_CSPER"
		Me.lbl_CSPER.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CSPER.Size = New System.Drawing.Size(71, 17)
		Me.lbl_CSPER.TabIndex = 51
		Me.lbl_CSPER.Text = "Trésorerie"
		Me.lbl_CSPER.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lbl_CSSA
		'
		Me.lbl_CSSA.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CSSA.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CSSA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CSSA.Location = New System.Drawing.Point(16, 77)
		Me.lbl_CSSA.Name = "lbl_CSSA"
		Me.lbl_CSSA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CSSA.Size = New System.Drawing.Size(115, 17)
		Me.lbl_CSSA.TabIndex = 50
		Me.lbl_CSSA.Text = "Service gestionnaire"
		'
		'lbl_CSCB
		'
		Me.lbl_CSCB.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CSCB.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CSCB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CSCB.Location = New System.Drawing.Point(352, 40)
		Me.lbl_CSCB.Name = "lbl_CSCB"
		Me.lbl_CSCB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CSCB.Size = New System.Drawing.Size(82, 17)
		Me.lbl_CSCB.TabIndex = 49
		Me.lbl_CSCB.Text = "Cellule de base"
		Me.lbl_CSCB.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lbl_CSCI
		'
		Me.lbl_CSCI.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CSCI.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CSCI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CSCI.Location = New System.Drawing.Point(264, 40)
		Me.lbl_CSCI.Name = "lbl_CSCI"
		Me.lbl_CSCI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CSCI.Size = New System.Drawing.Size(79, 17)
		Me.lbl_CSCI.TabIndex = 48
		Me.lbl_CSCI.Text = "Circonscription"
		Me.lbl_CSCI.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lbl_NIAF
		'
		Me.lbl_NIAF.BackColor = System.Drawing.Color.Transparent
		Me.lbl_NIAF.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_NIAF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_NIAF.Location = New System.Drawing.Point(-1, 456)
		Me.lbl_NIAF.Name = "lbl_NIAF"
		Me.lbl_NIAF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_NIAF.Size = New System.Drawing.Size(53, 12)
		Me.lbl_NIAF.TabIndex = 47
		Me.lbl_NIAF.Text = "Adresse"
		Me.lbl_NIAF.Visible = False
		'
		'lbl_CODONI
		'
		Me.lbl_CODONI.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CODONI.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CODONI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CODONI.Location = New System.Drawing.Point(14, 280)
		Me.lbl_CODONI.Name = "lbl_CODONI"
		Me.lbl_CODONI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CODONI.Size = New System.Drawing.Size(72, 31)
		Me.lbl_CODONI.TabIndex = 44
		Me.lbl_CODONI.Text = "Code de non taxation"
		'
		'lbl_DEPEMJ
		'
		Me.lbl_DEPEMJ.BackColor = System.Drawing.Color.Transparent
		Me.lbl_DEPEMJ.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DEPEMJ.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_DEPEMJ.Location = New System.Drawing.Point(238, 115)
		Me.lbl_DEPEMJ.Name = "lbl_DEPEMJ"
		Me.lbl_DEPEMJ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_DEPEMJ.Size = New System.Drawing.Size(169, 12)
		Me.lbl_DEPEMJ.TabIndex = 43
		Me.lbl_DEPEMJ.Text = "Mise en recouvrement"
		'
		'lbl_CIDOTR
		'
		Me.lbl_CIDOTR.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CIDOTR.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CIDOTR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CIDOTR.Location = New System.Drawing.Point(86, 40)
		Me.lbl_CIDOTR.Name = "lbl_CIDOTR"
		Me.lbl_CIDOTR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CIDOTR.Size = New System.Drawing.Size(67, 17)
		Me.lbl_CIDOTR.TabIndex = 42
		Me.lbl_CIDOTR.Text = "Traitement"
		Me.lbl_CIDOTR.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lbl_PARV4C
		'
		Me.lbl_PARV4C.BackColor = System.Drawing.Color.Transparent
		Me.lbl_PARV4C.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_PARV4C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_PARV4C.Location = New System.Drawing.Point(16, 40)
		Me.lbl_PARV4C.Name = "lbl_PARV4C"
		Me.lbl_PARV4C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_PARV4C.Size = New System.Drawing.Size(42, 17)
		Me.lbl_PARV4C.TabIndex = 41
		Me.lbl_PARV4C.Text = "Année"
		Me.lbl_PARV4C.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lbl_NRIR3C
		'
		Me.lbl_NRIR3C.BackColor = System.Drawing.Color.Transparent
		Me.lbl_NRIR3C.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_NRIR3C.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_NRIR3C.Location = New System.Drawing.Point(122, 116)
		Me.lbl_NRIR3C.Name = "lbl_NRIR3C"
		Me.lbl_NRIR3C.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_NRIR3C.Size = New System.Drawing.Size(65, 12)
		Me.lbl_NRIR3C.TabIndex = 40
		Me.lbl_NRIR3C.Text = "N° de rôle"
		'
		'lbl_NBIRP
		'
		Me.lbl_NBIRP.BackColor = System.Drawing.Color.Transparent
		Me.lbl_NBIRP.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_NBIRP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_NBIRP.Location = New System.Drawing.Point(16, 117)
		Me.lbl_NBIRP.Name = "lbl_NBIRP"
		Me.lbl_NBIRP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_NBIRP.Size = New System.Drawing.Size(85, 16)
		Me.lbl_NBIRP.TabIndex = 39
		Me.lbl_NBIRP.Text = "Nombre de parts"
		'
		'lbl_NSCO
		'
		Me.lbl_NSCO.BackColor = System.Drawing.Color.Transparent
		Me.lbl_NSCO.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_NSCO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_NSCO.Location = New System.Drawing.Point(248, 77)
		Me.lbl_NSCO.Name = "lbl_NSCO"
		Me.lbl_NSCO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_NSCO.Size = New System.Drawing.Size(100, 18)
		Me.lbl_NSCO.TabIndex = 38
		Me.lbl_NSCO.Text = "Identifiant"
		'
		'lbl_CSDEP
		'
		Me.lbl_CSDEP.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CSDEP.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CSDEP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_CSDEP.Location = New System.Drawing.Point(174, 41)
		Me.lbl_CSDEP.Name = "lbl_CSDEP"
		Me.lbl_CSDEP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CSDEP.Size = New System.Drawing.Size(67, 17)
		Me.lbl_CSDEP.TabIndex = 37
		Me.lbl_CSDEP.Text = "DSF"
		Me.lbl_CSDEP.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(2, 1)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(629, 17)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = "                                                                  REDEVABLE"
		'
		'_Label2_3
		'
		Me._Label2_3.BackColor = System.Drawing.Color.Transparent
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
		Me._Label2_3.Location = New System.Drawing.Point(12, 250)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(180, 15)
		Me._Label2_3.TabIndex = 57
		Me._Label2_3.Text = "Taxation"
		'
		'frmPub
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(670, 494)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me.Nomredevable)
		Me.Controls.Add(Me.txtSuiteNom)
		Me.Controls.Add(Me.txtNom)
		Me.Controls.Add(Me.LNPPSP)
		Me.Controls.Add(Me.LNPPCP)
		Me.Controls.Add(Me.Gestionnaire)
		Me.Controls.Add(Me.CIIRTR)
		Me.Controls.Add(Me.CLCOF)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.DEPEM)
		Me.Controls.Add(Me.ccodep)
		Me.Controls.Add(Me.CSCDP)
		Me.Controls.Add(Me.LNCOSU)
		Me.Controls.Add(Me.LNCOC)
		Me.Controls.Add(Me.CSPER)
		Me.Controls.Add(Me.CSCB)
		Me.Controls.Add(Me.CSCI)
		Me.Controls.Add(Me.RNRVKH)
		Me.Controls.Add(Me.COIRQF)
		Me.Controls.Add(Me.MNIRID)
		Me.Controls.Add(Me.MCIRPU)
		Me.Controls.Add(Me.COIRWD)
		Me.Controls.Add(Me.MCIRPP)
		Me.Controls.Add(Me.MCBSPP)
		Me.Controls.Add(Me.MCIRPG)
		Me.Controls.Add(Me.MCRVPQ)
		Me.Controls.Add(Me.TSIRVN)
		Me.Controls.Add(Me.CODONI)
		Me.Controls.Add(Me.CICOIM)
		Me.Controls.Add(Me.CIDOTR)
		Me.Controls.Add(Me.PARV4C)
		Me.Controls.Add(Me.NRIR3C)
		Me.Controls.Add(Me.NBIRP)
		Me.Controls.Add(Me.CNCOF)
		Me.Controls.Add(Me.NSCO)
		Me.Controls.Add(Me.KCCOS)
		Me.Controls.Add(Me.KCCOF)
		Me.Controls.Add(Me.ccodir)
		Me.Controls.Add(Me._Label3_9)
		Me.Controls.Add(Me._Label3_8)
		Me.Controls.Add(Me._Label3_7)
		Me.Controls.Add(Me._Label3_5)
		Me.Controls.Add(Me._Label3_2)
		Me.Controls.Add(Me._Label3_3)
		Me.Controls.Add(Me._Label3_4)
		Me.Controls.Add(Me._Label3_1)
		Me.Controls.Add(Me._Label3_0)
		Me.Controls.Add(Me._Label2_2)
		Me.Controls.Add(Me.lbl_LNCOC)
		Me.Controls.Add(Me.lbl_CSPER)
		Me.Controls.Add(Me.lbl_CSSA)
		Me.Controls.Add(Me.lbl_CSCB)
		Me.Controls.Add(Me.lbl_CSCI)
		Me.Controls.Add(Me.lbl_NIAF)
		Me.Controls.Add(Me.lbl_CODONI)
		Me.Controls.Add(Me.lbl_DEPEMJ)
		Me.Controls.Add(Me.lbl_CIDOTR)
		Me.Controls.Add(Me.lbl_PARV4C)
		Me.Controls.Add(Me.lbl_NRIR3C)
		Me.Controls.Add(Me.lbl_NBIRP)
		Me.Controls.Add(Me.lbl_NSCO)
		Me.Controls.Add(Me.lbl_CSDEP)
		Me.Controls.Add(Me._Label2_3)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmPub"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
