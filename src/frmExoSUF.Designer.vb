<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExoSUF
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = My.Forms.MDIDGI
		My.Forms.MDIDGI.Show()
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
	Public WithEvents gnexps As System.Windows.Forms.TextBox
	Public WithEvents mpexnba As System.Windows.Forms.TextBox
	Public WithEvents rcexna As System.Windows.Forms.TextBox
	Public WithEvents fcexna As System.Windows.Forms.TextBox
	Public WithEvents fcexn As System.Windows.Forms.TextBox
	Public WithEvents jandeb As System.Windows.Forms.TextBox
	Public WithEvents jfinex As System.Windows.Forms.TextBox
	Public WithEvents rcexnba As System.Windows.Forms.TextBox
	Public WithEvents gnexts As System.Windows.Forms.TextBox
	Public WithEvents pexn As System.Windows.Forms.TextBox
	Public WithEvents vecexn As System.Windows.Forms.TextBox
	Public WithEvents ccoloc As System.Windows.Forms.TextBox
	Public WithEvents rnuexm As System.Windows.Forms.TextBox
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me.gnexps = New System.Windows.Forms.TextBox()
		Me.mpexnba = New System.Windows.Forms.TextBox()
		Me.rcexna = New System.Windows.Forms.TextBox()
		Me.fcexna = New System.Windows.Forms.TextBox()
		Me.fcexn = New System.Windows.Forms.TextBox()
		Me.jandeb = New System.Windows.Forms.TextBox()
		Me.jfinex = New System.Windows.Forms.TextBox()
		Me.rcexnba = New System.Windows.Forms.TextBox()
		Me.gnexts = New System.Windows.Forms.TextBox()
		Me.pexn = New System.Windows.Forms.TextBox()
		Me.vecexn = New System.Windows.Forms.TextBox()
		Me.ccoloc = New System.Windows.Forms.TextBox()
		Me.rnuexm = New System.Windows.Forms.TextBox()
		Me.Label36 = New System.Windows.Forms.Label()
		Me._Label1_12 = New System.Windows.Forms.Label()
		Me._Label1_11 = New System.Windows.Forms.Label()
		Me._Label1_10 = New System.Windows.Forms.Label()
		Me._Label1_7 = New System.Windows.Forms.Label()
		Me._Label1_8 = New System.Windows.Forms.Label()
		Me._Label1_9 = New System.Windows.Forms.Label()
		Me._Label1_6 = New System.Windows.Forms.Label()
		Me._Label1_5 = New System.Windows.Forms.Label()
		Me._Label1_4 = New System.Windows.Forms.Label()
		Me._Label1_2 = New System.Windows.Forms.Label()
		Me._Label1_3 = New System.Windows.Forms.Label()
		Me._Label1_1 = New System.Windows.Forms.Label()
		Me.lblTitre = New System.Windows.Forms.Label()
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0})
		Me.ShapeContainer1.Size = New System.Drawing.Size(1066, 560)
		Me.ShapeContainer1.TabIndex = 27
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, 0)
		Me._Surface_0.Location = New System.Drawing.Point(1, 22)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(627, 279)
		'
		'gnexps
		'
		Me.gnexps.AcceptsReturn = True
		Me.gnexps.BackColor = System.Drawing.SystemColors.Window
		Me.gnexps.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gnexps.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gnexps.Location = New System.Drawing.Point(265, 61)
		Me.gnexps.MaxLength = 0
		Me.gnexps.Name = "gnexps"
		Me.gnexps.ReadOnly = True
		Me.gnexps.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gnexps.Size = New System.Drawing.Size(461, 19)
		Me.gnexps.TabIndex = 25
		Me.gnexps.TabStop = False
		'
		'mpexnba
		'
		Me.mpexnba.AcceptsReturn = True
		Me.mpexnba.BackColor = System.Drawing.SystemColors.Window
		Me.mpexnba.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mpexnba.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mpexnba.Location = New System.Drawing.Point(868, 294)
		Me.mpexnba.MaxLength = 0
		Me.mpexnba.Name = "mpexnba"
		Me.mpexnba.ReadOnly = True
		Me.mpexnba.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mpexnba.Size = New System.Drawing.Size(115, 21)
		Me.mpexnba.TabIndex = 18
		Me.mpexnba.TabStop = False
		'
		'rcexna
		'
		Me.rcexna.AcceptsReturn = True
		Me.rcexna.BackColor = System.Drawing.SystemColors.Window
		Me.rcexna.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexna.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexna.Location = New System.Drawing.Point(847, 232)
		Me.rcexna.MaxLength = 0
		Me.rcexna.Name = "rcexna"
		Me.rcexna.ReadOnly = True
		Me.rcexna.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexna.Size = New System.Drawing.Size(115, 21)
		Me.rcexna.TabIndex = 17
		Me.rcexna.TabStop = False
		'
		'fcexna
		'
		Me.fcexna.AcceptsReturn = True
		Me.fcexna.BackColor = System.Drawing.SystemColors.Window
		Me.fcexna.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexna.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexna.Location = New System.Drawing.Point(853, 173)
		Me.fcexna.MaxLength = 0
		Me.fcexna.Name = "fcexna"
		Me.fcexna.ReadOnly = True
		Me.fcexna.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexna.Size = New System.Drawing.Size(115, 21)
		Me.fcexna.TabIndex = 16
		Me.fcexna.TabStop = False
		'
		'fcexn
		'
		Me.fcexn.AcceptsReturn = True
		Me.fcexn.BackColor = System.Drawing.SystemColors.Window
		Me.fcexn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fcexn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fcexn.Location = New System.Drawing.Point(869, 123)
		Me.fcexn.MaxLength = 0
		Me.fcexn.Name = "fcexn"
		Me.fcexn.ReadOnly = True
		Me.fcexn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fcexn.Size = New System.Drawing.Size(115, 21)
		Me.fcexn.TabIndex = 15
		Me.fcexn.TabStop = False
		'
		'jandeb
		'
		Me.jandeb.AcceptsReturn = True
		Me.jandeb.BackColor = System.Drawing.SystemColors.Window
		Me.jandeb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.jandeb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.jandeb.Location = New System.Drawing.Point(266, 204)
		Me.jandeb.MaxLength = 0
		Me.jandeb.Name = "jandeb"
		Me.jandeb.ReadOnly = True
		Me.jandeb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.jandeb.Size = New System.Drawing.Size(115, 21)
		Me.jandeb.TabIndex = 14
		Me.jandeb.TabStop = False
		'
		'jfinex
		'
		Me.jfinex.AcceptsReturn = True
		Me.jfinex.BackColor = System.Drawing.SystemColors.Window
		Me.jfinex.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.jfinex.ForeColor = System.Drawing.SystemColors.WindowText
		Me.jfinex.Location = New System.Drawing.Point(266, 237)
		Me.jfinex.MaxLength = 0
		Me.jfinex.Name = "jfinex"
		Me.jfinex.ReadOnly = True
		Me.jfinex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.jfinex.Size = New System.Drawing.Size(115, 21)
		Me.jfinex.TabIndex = 13
		Me.jfinex.TabStop = False
		'
		'rcexnba
		'
		Me.rcexnba.AcceptsReturn = True
		Me.rcexnba.BackColor = System.Drawing.SystemColors.Window
		Me.rcexnba.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rcexnba.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rcexnba.Location = New System.Drawing.Point(266, 268)
		Me.rcexnba.MaxLength = 0
		Me.rcexnba.Name = "rcexnba"
		Me.rcexnba.ReadOnly = True
		Me.rcexnba.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rcexnba.Size = New System.Drawing.Size(124, 21)
		Me.rcexnba.TabIndex = 11
		Me.rcexnba.TabStop = False
		Me.rcexnba.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'gnexts
		'
		Me.gnexts.AcceptsReturn = True
		Me.gnexts.BackColor = System.Drawing.SystemColors.Window
		Me.gnexts.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.gnexts.ForeColor = System.Drawing.SystemColors.WindowText
		Me.gnexts.Location = New System.Drawing.Point(265, 31)
		Me.gnexts.MaxLength = 0
		Me.gnexts.Name = "gnexts"
		Me.gnexts.ReadOnly = True
		Me.gnexts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gnexts.Size = New System.Drawing.Size(462, 21)
		Me.gnexts.TabIndex = 9
		Me.gnexts.TabStop = False
		'
		'pexn
		'
		Me.pexn.AcceptsReturn = True
		Me.pexn.BackColor = System.Drawing.SystemColors.Window
		Me.pexn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.pexn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pexn.Location = New System.Drawing.Point(266, 123)
		Me.pexn.MaxLength = 0
		Me.pexn.Name = "pexn"
		Me.pexn.ReadOnly = True
		Me.pexn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pexn.Size = New System.Drawing.Size(61, 21)
		Me.pexn.TabIndex = 7
		Me.pexn.TabStop = False
		'
		'vecexn
		'
		Me.vecexn.AcceptsReturn = True
		Me.vecexn.BackColor = System.Drawing.SystemColors.Window
		Me.vecexn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vecexn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vecexn.Location = New System.Drawing.Point(266, 159)
		Me.vecexn.MaxLength = 0
		Me.vecexn.Name = "vecexn"
		Me.vecexn.ReadOnly = True
		Me.vecexn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vecexn.Size = New System.Drawing.Size(115, 21)
		Me.vecexn.TabIndex = 5
		Me.vecexn.TabStop = False
		Me.vecexn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ccoloc
		'
		Me.ccoloc.AcceptsReturn = True
		Me.ccoloc.BackColor = System.Drawing.SystemColors.Window
		Me.ccoloc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccoloc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccoloc.Location = New System.Drawing.Point(266, 90)
		Me.ccoloc.MaxLength = 0
		Me.ccoloc.Name = "ccoloc"
		Me.ccoloc.ReadOnly = True
		Me.ccoloc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccoloc.Size = New System.Drawing.Size(259, 21)
		Me.ccoloc.TabIndex = 4
		Me.ccoloc.TabStop = False
		'
		'rnuexm
		'
		Me.rnuexm.AcceptsReturn = True
		Me.rnuexm.BackColor = System.Drawing.SystemColors.Window
		Me.rnuexm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rnuexm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rnuexm.Location = New System.Drawing.Point(883, 54)
		Me.rnuexm.MaxLength = 0
		Me.rnuexm.Name = "rnuexm"
		Me.rnuexm.ReadOnly = True
		Me.rnuexm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rnuexm.Size = New System.Drawing.Size(60, 21)
		Me.rnuexm.TabIndex = 1
		Me.rnuexm.TabStop = False
		Me.rnuexm.Visible = False
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.Color.Transparent
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(10, 63)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(203, 17)
		Me.Label36.TabIndex = 26
		Me.Label36.Text = "Nature d'exonération permanente"
		'
		'_Label1_12
		'
		Me._Label1_12.BackColor = System.Drawing.Color.Transparent
		Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
		Me._Label1_12.Location = New System.Drawing.Point(785, 263)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_12.Size = New System.Drawing.Size(266, 18)
		Me._Label1_12.TabIndex = 24
		Me._Label1_12.Text = "Majoration POS exonéré, en valeur de l'année"
		'
		'_Label1_11
		'
		Me._Label1_11.BackColor = System.Drawing.Color.Transparent
		Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
		Me._Label1_11.Location = New System.Drawing.Point(791, 207)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_11.Size = New System.Drawing.Size(268, 19)
		Me._Label1_11.TabIndex = 23
		Me._Label1_11.Text = "Revenu correspondant (4/5 FCEXNA)"
		'
		'_Label1_10
		'
		Me._Label1_10.BackColor = System.Drawing.Color.Transparent
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
		Me._Label1_10.Location = New System.Drawing.Point(777, 155)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.Size = New System.Drawing.Size(289, 16)
		Me._Label1_10.TabIndex = 22
		Me._Label1_10.Text = "Fraction de VECSUF exoneré en année n"
		'
		'_Label1_7
		'
		Me._Label1_7.BackColor = System.Drawing.Color.Transparent
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
		Me._Label1_7.Location = New System.Drawing.Point(820, 104)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(183, 18)
		Me._Label1_7.TabIndex = 21
		Me._Label1_7.Text = "Fraction de VECSUF exoneré"
		'
		'_Label1_8
		'
		Me._Label1_8.BackColor = System.Drawing.Color.Transparent
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
		Me._Label1_8.Location = New System.Drawing.Point(9, 208)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(183, 13)
		Me._Label1_8.TabIndex = 20
		Me._Label1_8.Text = "Année de début d'exonération"
		'
		'_Label1_9
		'
		Me._Label1_9.BackColor = System.Drawing.Color.Transparent
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
		Me._Label1_9.Location = New System.Drawing.Point(9, 238)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(183, 18)
		Me._Label1_9.TabIndex = 19
		Me._Label1_9.Text = "Année de retour à imposition"
		'
		'_Label1_6
		'
		Me._Label1_6.BackColor = System.Drawing.Color.Transparent
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(9, 271)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(285, 19)
		Me._Label1_6.TabIndex = 12
		Me._Label1_6.Text = "Revenu cadastral exonéré (valeur de l'année)"
		'
		'_Label1_5
		'
		Me._Label1_5.BackColor = System.Drawing.Color.Transparent
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(9, 36)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(183, 17)
		Me._Label1_5.TabIndex = 10
		Me._Label1_5.Text = "Nature d'exonération temporaire"
		'
		'_Label1_4
		'
		Me._Label1_4.BackColor = System.Drawing.Color.Transparent
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(9, 128)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(157, 17)
		Me._Label1_4.TabIndex = 8
		Me._Label1_4.Text = "Pourcentage d'exonération"
		'
		'_Label1_2
		'
		Me._Label1_2.BackColor = System.Drawing.Color.Transparent
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(9, 159)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(171, 31)
		Me._Label1_2.TabIndex = 6
		Me._Label1_2.Text = "Montant de valeur locative sur lequel porte l'exonération"
		'
		'_Label1_3
		'
		Me._Label1_3.BackColor = System.Drawing.Color.Transparent
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(9, 94)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(203, 17)
		Me._Label1_3.TabIndex = 3
		Me._Label1_3.Text = "Collectivité accordant l'exonération"
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.Color.Transparent
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(821, 29)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(232, 17)
		Me._Label1_1.TabIndex = 2
		Me._Label1_1.Text = "Numéro d'ordre d'éxonération temporaire"
		Me._Label1_1.Visible = False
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
		Me.lblTitre.Size = New System.Drawing.Size(734, 19)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = " EXONERATION DE LA SUF"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmExoSUF
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1066, 560)
		Me.Controls.Add(Me.gnexps)
		Me.Controls.Add(Me.mpexnba)
		Me.Controls.Add(Me.rcexna)
		Me.Controls.Add(Me.fcexna)
		Me.Controls.Add(Me.fcexn)
		Me.Controls.Add(Me.jandeb)
		Me.Controls.Add(Me.jfinex)
		Me.Controls.Add(Me.rcexnba)
		Me.Controls.Add(Me.gnexts)
		Me.Controls.Add(Me.pexn)
		Me.Controls.Add(Me.vecexn)
		Me.Controls.Add(Me.ccoloc)
		Me.Controls.Add(Me.rnuexm)
		Me.Controls.Add(Me.Label36)
		Me.Controls.Add(Me._Label1_12)
		Me.Controls.Add(Me._Label1_11)
		Me.Controls.Add(Me._Label1_10)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._Label1_6)
		Me.Controls.Add(Me._Label1_5)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmExoSUF"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
