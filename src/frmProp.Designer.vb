Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmProp
#Region "Code généré par le Concepteur Windows Form "
	Inherits System.Windows.Forms.Form
	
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
	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents dprnus As System.Windows.Forms.TextBox
    Public WithEvents dnomus As System.Windows.Forms.TextBox
    Public WithEvents dformjur As System.Windows.Forms.TextBox
    Public WithEvents gtyp4 As System.Windows.Forms.TextBox
    Public WithEvents gtoper As System.Windows.Forms.TextBox
    Public WithEvents NomConjoint As System.Windows.Forms.TextBox
    Public WithEvents PrenomConjoint As System.Windows.Forms.TextBox
    Public WithEvents dnirpp As System.Windows.Forms.TextBox
    Public WithEvents dlign6 As System.Windows.Forms.TextBox
    Public WithEvents dlign5 As System.Windows.Forms.TextBox
    Public WithEvents dlign4 As System.Windows.Forms.TextBox
    Public WithEvents dlign3 As System.Windows.Forms.TextBox
    Public WithEvents dnvoiri As System.Windows.Forms.TextBox
    Public WithEvents dindic As System.Windows.Forms.TextBox
    Public WithEvents ccoriv As System.Windows.Forms.TextBox
    Public WithEvents dsglpm As System.Windows.Forms.TextBox
    Public WithEvents dsiren As System.Windows.Forms.TextBox
    Public WithEvents dprncp As System.Windows.Forms.TextBox
    Public WithEvents dnomcp As System.Windows.Forms.TextBox
    Public WithEvents expnee As System.Windows.Forms.TextBox
    Public WithEvents ccoqua As System.Windows.Forms.TextBox
    Public WithEvents dforme As System.Windows.Forms.TextBox
    Public WithEvents dnomlp As System.Windows.Forms.TextBox
    Public WithEvents dprnlp As System.Windows.Forms.TextBox
    Public WithEvents dldnss As System.Windows.Forms.TextBox
    Public WithEvents jdatnss As System.Windows.Forms.TextBox
    Public WithEvents ddenom As System.Windows.Forms.TextBox
    Public WithEvents dqualp As System.Windows.Forms.TextBox
    Public WithEvents Ccocif As System.Windows.Forms.TextBox
    Public WithEvents DNUPER As System.Windows.Forms.TextBox
    Public WithEvents dnupro As System.Windows.Forms.TextBox
    Public WithEvents ccodir As System.Windows.Forms.TextBox
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents dnatpr As System.Windows.Forms.TextBox
    Public WithEvents ccogrm As System.Windows.Forms.TextBox
    Public WithEvents Frame7 As System.Windows.Forms.Panel
    Public WithEvents CheckGDESIP4 As System.Windows.Forms.CheckBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents ccodem As System.Windows.Forms.TextBox
    Public WithEvents gdesip As System.Windows.Forms.TextBox
    Public WithEvents ccopay As System.Windows.Forms.TextBox
    Public WithEvents CCODRO As System.Windows.Forms.TextBox
    Public WithEvents dnulp As System.Windows.Forms.TextBox
    Public WithEvents _Label30_1 As System.Windows.Forms.Label
    Public WithEvents _Label29_1 As System.Windows.Forms.Label
    Public WithEvents _Label30_3 As System.Windows.Forms.Label
    Public WithEvents _Label5_5 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label23_9 As System.Windows.Forms.Label
    Public WithEvents lbl_dnirpp As System.Windows.Forms.Label
    Public WithEvents _Label23_7 As System.Windows.Forms.Label
    Public WithEvents lbl_dsiren As System.Windows.Forms.Label
    Public WithEvents _Label30_0 As System.Windows.Forms.Label
    Public WithEvents _Label29_0 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents _Label23_1 As System.Windows.Forms.Label
    Public WithEvents _Label23_2 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _Label23_0 As System.Windows.Forms.Label
    Public WithEvents lbl_Ccocif As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label23_6 As System.Windows.Forms.Label
    Public WithEvents _Label5_1 As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Label5_0 As System.Windows.Forms.Label
    Public WithEvents _Label30_2 As System.Windows.Forms.Label
    Public WithEvents _Label23_3 As System.Windows.Forms.Label
    Public WithEvents _Label23_4 As System.Windows.Forms.Label
    Public WithEvents _Label23_5 As System.Windows.Forms.Label
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label23 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label29 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label30 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Ccocif = New System.Windows.Forms.TextBox()
        Me.lbl_Ccocif = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.dprnus = New System.Windows.Forms.TextBox()
        Me.dnomus = New System.Windows.Forms.TextBox()
        Me.dformjur = New System.Windows.Forms.TextBox()
        Me.gtyp4 = New System.Windows.Forms.TextBox()
        Me.gtoper = New System.Windows.Forms.TextBox()
        Me.NomConjoint = New System.Windows.Forms.TextBox()
        Me.PrenomConjoint = New System.Windows.Forms.TextBox()
        Me.dnirpp = New System.Windows.Forms.TextBox()
        Me.dlign6 = New System.Windows.Forms.TextBox()
        Me.dlign5 = New System.Windows.Forms.TextBox()
        Me.dlign4 = New System.Windows.Forms.TextBox()
        Me.dlign3 = New System.Windows.Forms.TextBox()
        Me.dnvoiri = New System.Windows.Forms.TextBox()
        Me.dindic = New System.Windows.Forms.TextBox()
        Me.ccoriv = New System.Windows.Forms.TextBox()
        Me.dsglpm = New System.Windows.Forms.TextBox()
        Me.dsiren = New System.Windows.Forms.TextBox()
        Me.dprncp = New System.Windows.Forms.TextBox()
        Me.dnomcp = New System.Windows.Forms.TextBox()
        Me.expnee = New System.Windows.Forms.TextBox()
        Me.ccoqua = New System.Windows.Forms.TextBox()
        Me.dforme = New System.Windows.Forms.TextBox()
        Me.dnomlp = New System.Windows.Forms.TextBox()
        Me.dprnlp = New System.Windows.Forms.TextBox()
        Me.dldnss = New System.Windows.Forms.TextBox()
        Me.jdatnss = New System.Windows.Forms.TextBox()
        Me.ddenom = New System.Windows.Forms.TextBox()
        Me.dqualp = New System.Windows.Forms.TextBox()
        Me.DNUPER = New System.Windows.Forms.TextBox()
        Me.dnupro = New System.Windows.Forms.TextBox()
        Me.ccodir = New System.Windows.Forms.TextBox()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.dnatpr = New System.Windows.Forms.TextBox()
        Me.ccogrm = New System.Windows.Forms.TextBox()
        Me.Frame7 = New System.Windows.Forms.Panel()
        Me.CheckGDESIP4 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ccodem = New System.Windows.Forms.TextBox()
        Me.gdesip = New System.Windows.Forms.TextBox()
        Me.ccopay = New System.Windows.Forms.TextBox()
        Me.CCODRO = New System.Windows.Forms.TextBox()
        Me.dnulp = New System.Windows.Forms.TextBox()
        Me._Label30_1 = New System.Windows.Forms.Label()
        Me._Label29_1 = New System.Windows.Forms.Label()
        Me._Label30_3 = New System.Windows.Forms.Label()
        Me._Label5_5 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me._Label23_9 = New System.Windows.Forms.Label()
        Me.lbl_dnirpp = New System.Windows.Forms.Label()
        Me._Label23_7 = New System.Windows.Forms.Label()
        Me.lbl_dsiren = New System.Windows.Forms.Label()
        Me._Label30_0 = New System.Windows.Forms.Label()
        Me._Label29_0 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me._Label23_1 = New System.Windows.Forms.Label()
        Me._Label23_2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._Label23_0 = New System.Windows.Forms.Label()
        Me._Label5_2 = New System.Windows.Forms.Label()
        Me._Label23_6 = New System.Windows.Forms.Label()
        Me._Label5_1 = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me._Label5_0 = New System.Windows.Forms.Label()
        Me._Label30_2 = New System.Windows.Forms.Label()
        Me._Label23_3 = New System.Windows.Forms.Label()
        Me._Label23_4 = New System.Windows.Forms.Label()
        Me._Label23_5 = New System.Windows.Forms.Label()
        Me.Label23 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label29 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label30 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.Frame6.SuspendLayout()
        Me.Frame7.SuspendLayout()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ccocif
        '
        Me.Ccocif.AcceptsReturn = True
        Me.Ccocif.BackColor = System.Drawing.SystemColors.Window
        Me.Ccocif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Ccocif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Ccocif.Location = New System.Drawing.Point(305, 60)
        Me.Ccocif.MaxLength = 0
        Me.Ccocif.Name = "Ccocif"
        Me.Ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ccocif.Size = New System.Drawing.Size(120, 19)
        Me.Ccocif.TabIndex = 24
        Me.Ccocif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Ccocif, "Service de rattachement (SAGES)")
        Me.Ccocif.Visible = False
        '
        'lbl_Ccocif
        '
        Me.lbl_Ccocif.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ccocif.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Ccocif.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Ccocif.Location = New System.Drawing.Point(169, 62)
        Me.lbl_Ccocif.Name = "lbl_Ccocif"
        Me.lbl_Ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Ccocif.Size = New System.Drawing.Size(127, 15)
        Me.lbl_Ccocif.TabIndex = 25
        Me.lbl_Ccocif.Text = "Service de rattachement"
        Me.ToolTip1.SetToolTip(Me.lbl_Ccocif, "Service de rattachement (SAGES)")
        Me.lbl_Ccocif.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_2, Me._Surface_3, Me._Surface_0})
        Me.ShapeContainer1.Size = New System.Drawing.Size(640, 714)
        Me.ShapeContainer1.TabIndex = 76
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(4, 92)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(627, 126)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(4, 222)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(627, 53)
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
        Me._Surface_3.Location = New System.Drawing.Point(4, 280)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(627, 98)
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(4, 21)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(627, 65)
        '
        'dprnus
        '
        Me.dprnus.AcceptsReturn = True
        Me.dprnus.BackColor = System.Drawing.Color.White
        Me.dprnus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dprnus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dprnus.Location = New System.Drawing.Point(32, 520)
        Me.dprnus.MaxLength = 0
        Me.dprnus.Name = "dprnus"
        Me.dprnus.ReadOnly = True
        Me.dprnus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dprnus.Size = New System.Drawing.Size(88, 19)
        Me.dprnus.TabIndex = 75
        Me.dprnus.TabStop = False
        Me.dprnus.Visible = False
        '
        'dnomus
        '
        Me.dnomus.AcceptsReturn = True
        Me.dnomus.BackColor = System.Drawing.Color.White
        Me.dnomus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnomus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnomus.Location = New System.Drawing.Point(203, 524)
        Me.dnomus.MaxLength = 0
        Me.dnomus.Name = "dnomus"
        Me.dnomus.ReadOnly = True
        Me.dnomus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnomus.Size = New System.Drawing.Size(96, 19)
        Me.dnomus.TabIndex = 74
        Me.dnomus.TabStop = False
        Me.dnomus.Visible = False
        '
        'dformjur
        '
        Me.dformjur.AcceptsReturn = True
        Me.dformjur.BackColor = System.Drawing.SystemColors.Window
        Me.dformjur.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dformjur.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dformjur.Location = New System.Drawing.Point(184, 680)
        Me.dformjur.MaxLength = 0
        Me.dformjur.Name = "dformjur"
        Me.dformjur.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dformjur.Size = New System.Drawing.Size(105, 19)
        Me.dformjur.TabIndex = 73
        '
        'gtyp4
        '
        Me.gtyp4.AcceptsReturn = True
        Me.gtyp4.BackColor = System.Drawing.Color.White
        Me.gtyp4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gtyp4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gtyp4.Location = New System.Drawing.Point(166, 633)
        Me.gtyp4.MaxLength = 0
        Me.gtyp4.Name = "gtyp4"
        Me.gtyp4.ReadOnly = True
        Me.gtyp4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gtyp4.Size = New System.Drawing.Size(68, 19)
        Me.gtyp4.TabIndex = 71
        Me.gtyp4.TabStop = False
        Me.gtyp4.Visible = False
        '
        'gtoper
        '
        Me.gtoper.AcceptsReturn = True
        Me.gtoper.BackColor = System.Drawing.SystemColors.Window
        Me.gtoper.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gtoper.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gtoper.Location = New System.Drawing.Point(524, 28)
        Me.gtoper.MaxLength = 0
        Me.gtoper.Name = "gtoper"
        Me.gtoper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gtoper.Size = New System.Drawing.Size(101, 19)
        Me.gtoper.TabIndex = 70
        '
        'NomConjoint
        '
        Me.NomConjoint.AcceptsReturn = True
        Me.NomConjoint.BackColor = System.Drawing.Color.White
        Me.NomConjoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NomConjoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NomConjoint.Location = New System.Drawing.Point(117, 153)
        Me.NomConjoint.MaxLength = 0
        Me.NomConjoint.Name = "NomConjoint"
        Me.NomConjoint.ReadOnly = True
        Me.NomConjoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NomConjoint.Size = New System.Drawing.Size(275, 19)
        Me.NomConjoint.TabIndex = 69
        Me.NomConjoint.TabStop = False
        '
        'PrenomConjoint
        '
        Me.PrenomConjoint.AcceptsReturn = True
        Me.PrenomConjoint.BackColor = System.Drawing.Color.White
        Me.PrenomConjoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PrenomConjoint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PrenomConjoint.Location = New System.Drawing.Point(397, 153)
        Me.PrenomConjoint.MaxLength = 0
        Me.PrenomConjoint.Name = "PrenomConjoint"
        Me.PrenomConjoint.ReadOnly = True
        Me.PrenomConjoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PrenomConjoint.Size = New System.Drawing.Size(229, 19)
        Me.PrenomConjoint.TabIndex = 68
        Me.PrenomConjoint.TabStop = False
        '
        'dnirpp
        '
        Me.dnirpp.AcceptsReturn = True
        Me.dnirpp.BackColor = System.Drawing.SystemColors.Window
        Me.dnirpp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnirpp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnirpp.Location = New System.Drawing.Point(8, 153)
        Me.dnirpp.MaxLength = 0
        Me.dnirpp.Name = "dnirpp"
        Me.dnirpp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnirpp.Size = New System.Drawing.Size(103, 19)
        Me.dnirpp.TabIndex = 59
        '
        'dlign6
        '
        Me.dlign6.AcceptsReturn = True
        Me.dlign6.BackColor = System.Drawing.Color.White
        Me.dlign6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dlign6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dlign6.Location = New System.Drawing.Point(55, 353)
        Me.dlign6.MaxLength = 0
        Me.dlign6.Name = "dlign6"
        Me.dlign6.ReadOnly = True
        Me.dlign6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dlign6.Size = New System.Drawing.Size(392, 19)
        Me.dlign6.TabIndex = 57
        Me.dlign6.TabStop = False
        '
        'dlign5
        '
        Me.dlign5.AcceptsReturn = True
        Me.dlign5.BackColor = System.Drawing.Color.White
        Me.dlign5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dlign5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dlign5.Location = New System.Drawing.Point(55, 330)
        Me.dlign5.MaxLength = 0
        Me.dlign5.Name = "dlign5"
        Me.dlign5.ReadOnly = True
        Me.dlign5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dlign5.Size = New System.Drawing.Size(392, 19)
        Me.dlign5.TabIndex = 56
        Me.dlign5.TabStop = False
        '
        'dlign4
        '
        Me.dlign4.AcceptsReturn = True
        Me.dlign4.BackColor = System.Drawing.Color.White
        Me.dlign4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dlign4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dlign4.Location = New System.Drawing.Point(55, 307)
        Me.dlign4.MaxLength = 0
        Me.dlign4.Name = "dlign4"
        Me.dlign4.ReadOnly = True
        Me.dlign4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dlign4.Size = New System.Drawing.Size(392, 19)
        Me.dlign4.TabIndex = 55
        Me.dlign4.TabStop = False
        '
        'dlign3
        '
        Me.dlign3.AcceptsReturn = True
        Me.dlign3.BackColor = System.Drawing.Color.White
        Me.dlign3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dlign3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dlign3.Location = New System.Drawing.Point(55, 285)
        Me.dlign3.MaxLength = 0
        Me.dlign3.Name = "dlign3"
        Me.dlign3.ReadOnly = True
        Me.dlign3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dlign3.Size = New System.Drawing.Size(392, 19)
        Me.dlign3.TabIndex = 54
        Me.dlign3.TabStop = False
        '
        'dnvoiri
        '
        Me.dnvoiri.AcceptsReturn = True
        Me.dnvoiri.BackColor = System.Drawing.Color.White
        Me.dnvoiri.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnvoiri.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnvoiri.Location = New System.Drawing.Point(509, 640)
        Me.dnvoiri.MaxLength = 0
        Me.dnvoiri.Name = "dnvoiri"
        Me.dnvoiri.ReadOnly = True
        Me.dnvoiri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnvoiri.Size = New System.Drawing.Size(68, 19)
        Me.dnvoiri.TabIndex = 53
        Me.dnvoiri.TabStop = False
        Me.dnvoiri.Visible = False
        '
        'dindic
        '
        Me.dindic.AcceptsReturn = True
        Me.dindic.BackColor = System.Drawing.Color.White
        Me.dindic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dindic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dindic.Location = New System.Drawing.Point(512, 613)
        Me.dindic.MaxLength = 0
        Me.dindic.Name = "dindic"
        Me.dindic.ReadOnly = True
        Me.dindic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dindic.Size = New System.Drawing.Size(68, 19)
        Me.dindic.TabIndex = 52
        Me.dindic.TabStop = False
        Me.dindic.Visible = False
        '
        'ccoriv
        '
        Me.ccoriv.AcceptsReturn = True
        Me.ccoriv.BackColor = System.Drawing.Color.White
        Me.ccoriv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoriv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoriv.Location = New System.Drawing.Point(518, 592)
        Me.ccoriv.MaxLength = 0
        Me.ccoriv.Name = "ccoriv"
        Me.ccoriv.ReadOnly = True
        Me.ccoriv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoriv.Size = New System.Drawing.Size(68, 19)
        Me.ccoriv.TabIndex = 51
        Me.ccoriv.TabStop = False
        Me.ccoriv.Visible = False
        '
        'dsglpm
        '
        Me.dsglpm.AcceptsReturn = True
        Me.dsglpm.BackColor = System.Drawing.SystemColors.Window
        Me.dsglpm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsglpm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsglpm.Location = New System.Drawing.Point(8, 189)
        Me.dsglpm.MaxLength = 0
        Me.dsglpm.Name = "dsglpm"
        Me.dsglpm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsglpm.Size = New System.Drawing.Size(86, 19)
        Me.dsglpm.TabIndex = 50
        '
        'dsiren
        '
        Me.dsiren.AcceptsReturn = True
        Me.dsiren.BackColor = System.Drawing.SystemColors.Window
        Me.dsiren.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsiren.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsiren.Location = New System.Drawing.Point(237, 191)
        Me.dsiren.MaxLength = 0
        Me.dsiren.Name = "dsiren"
        Me.dsiren.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsiren.Size = New System.Drawing.Size(187, 19)
        Me.dsiren.TabIndex = 48
        '
        'dprncp
        '
        Me.dprncp.AcceptsReturn = True
        Me.dprncp.BackColor = System.Drawing.Color.White
        Me.dprncp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dprncp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dprncp.Location = New System.Drawing.Point(177, 603)
        Me.dprncp.MaxLength = 0
        Me.dprncp.Name = "dprncp"
        Me.dprncp.ReadOnly = True
        Me.dprncp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dprncp.Size = New System.Drawing.Size(113, 19)
        Me.dprncp.TabIndex = 46
        Me.dprncp.TabStop = False
        Me.dprncp.Visible = False
        '
        'dnomcp
        '
        Me.dnomcp.AcceptsReturn = True
        Me.dnomcp.BackColor = System.Drawing.Color.White
        Me.dnomcp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnomcp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnomcp.Location = New System.Drawing.Point(186, 548)
        Me.dnomcp.MaxLength = 0
        Me.dnomcp.Name = "dnomcp"
        Me.dnomcp.ReadOnly = True
        Me.dnomcp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnomcp.Size = New System.Drawing.Size(123, 19)
        Me.dnomcp.TabIndex = 44
        Me.dnomcp.TabStop = False
        Me.dnomcp.Visible = False
        '
        'expnee
        '
        Me.expnee.AcceptsReturn = True
        Me.expnee.BackColor = System.Drawing.Color.White
        Me.expnee.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.expnee.ForeColor = System.Drawing.SystemColors.WindowText
        Me.expnee.Location = New System.Drawing.Point(135, 499)
        Me.expnee.MaxLength = 0
        Me.expnee.Name = "expnee"
        Me.expnee.ReadOnly = True
        Me.expnee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.expnee.Size = New System.Drawing.Size(60, 19)
        Me.expnee.TabIndex = 42
        Me.expnee.TabStop = False
        Me.expnee.Visible = False
        '
        'ccoqua
        '
        Me.ccoqua.AcceptsReturn = True
        Me.ccoqua.BackColor = System.Drawing.SystemColors.Window
        Me.ccoqua.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoqua.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoqua.Location = New System.Drawing.Point(361, 620)
        Me.ccoqua.MaxLength = 0
        Me.ccoqua.Name = "ccoqua"
        Me.ccoqua.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoqua.Size = New System.Drawing.Size(40, 19)
        Me.ccoqua.TabIndex = 40
        Me.ccoqua.Visible = False
        '
        'dforme
        '
        Me.dforme.AcceptsReturn = True
        Me.dforme.BackColor = System.Drawing.SystemColors.Window
        Me.dforme.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dforme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dforme.Location = New System.Drawing.Point(119, 192)
        Me.dforme.MaxLength = 0
        Me.dforme.Name = "dforme"
        Me.dforme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dforme.Size = New System.Drawing.Size(105, 19)
        Me.dforme.TabIndex = 38
        '
        'dnomlp
        '
        Me.dnomlp.AcceptsReturn = True
        Me.dnomlp.BackColor = System.Drawing.Color.White
        Me.dnomlp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnomlp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnomlp.Location = New System.Drawing.Point(206, 499)
        Me.dnomlp.MaxLength = 0
        Me.dnomlp.Name = "dnomlp"
        Me.dnomlp.ReadOnly = True
        Me.dnomlp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnomlp.Size = New System.Drawing.Size(96, 19)
        Me.dnomlp.TabIndex = 35
        Me.dnomlp.TabStop = False
        Me.dnomlp.Visible = False
        '
        'dprnlp
        '
        Me.dprnlp.AcceptsReturn = True
        Me.dprnlp.BackColor = System.Drawing.Color.White
        Me.dprnlp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dprnlp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dprnlp.Location = New System.Drawing.Point(35, 495)
        Me.dprnlp.MaxLength = 0
        Me.dprnlp.Name = "dprnlp"
        Me.dprnlp.ReadOnly = True
        Me.dprnlp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dprnlp.Size = New System.Drawing.Size(88, 19)
        Me.dprnlp.TabIndex = 34
        Me.dprnlp.TabStop = False
        Me.dprnlp.Visible = False
        '
        'dldnss
        '
        Me.dldnss.AcceptsReturn = True
        Me.dldnss.BackColor = System.Drawing.SystemColors.Window
        Me.dldnss.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dldnss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dldnss.Location = New System.Drawing.Point(425, 114)
        Me.dldnss.MaxLength = 0
        Me.dldnss.Name = "dldnss"
        Me.dldnss.ReadOnly = True
        Me.dldnss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dldnss.Size = New System.Drawing.Size(202, 19)
        Me.dldnss.TabIndex = 32
        Me.dldnss.TabStop = False
        '
        'jdatnss
        '
        Me.jdatnss.AcceptsReturn = True
        Me.jdatnss.BackColor = System.Drawing.SystemColors.Window
        Me.jdatnss.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.jdatnss.ForeColor = System.Drawing.SystemColors.WindowText
        Me.jdatnss.Location = New System.Drawing.Point(345, 114)
        Me.jdatnss.MaxLength = 0
        Me.jdatnss.Name = "jdatnss"
        Me.jdatnss.ReadOnly = True
        Me.jdatnss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jdatnss.Size = New System.Drawing.Size(77, 19)
        Me.jdatnss.TabIndex = 30
        Me.jdatnss.TabStop = False
        '
        'ddenom
        '
        Me.ddenom.AcceptsReturn = True
        Me.ddenom.BackColor = System.Drawing.Color.White
        Me.ddenom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ddenom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ddenom.Location = New System.Drawing.Point(47, 114)
        Me.ddenom.MaxLength = 0
        Me.ddenom.Name = "ddenom"
        Me.ddenom.ReadOnly = True
        Me.ddenom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ddenom.Size = New System.Drawing.Size(295, 19)
        Me.ddenom.TabIndex = 28
        '
        'dqualp
        '
        Me.dqualp.AcceptsReturn = True
        Me.dqualp.BackColor = System.Drawing.Color.White
        Me.dqualp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dqualp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dqualp.Location = New System.Drawing.Point(9, 114)
        Me.dqualp.MaxLength = 0
        Me.dqualp.Name = "dqualp"
        Me.dqualp.ReadOnly = True
        Me.dqualp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dqualp.Size = New System.Drawing.Size(36, 19)
        Me.dqualp.TabIndex = 26
        Me.dqualp.TabStop = False
        '
        'DNUPER
        '
        Me.DNUPER.AcceptsReturn = True
        Me.DNUPER.BackColor = System.Drawing.SystemColors.Window
        Me.DNUPER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DNUPER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DNUPER.Location = New System.Drawing.Point(69, 58)
        Me.DNUPER.MaxLength = 0
        Me.DNUPER.Name = "DNUPER"
        Me.DNUPER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DNUPER.Size = New System.Drawing.Size(96, 20)
        Me.DNUPER.TabIndex = 23
        '
        'dnupro
        '
        Me.dnupro.AcceptsReturn = True
        Me.dnupro.BackColor = System.Drawing.SystemColors.Window
        Me.dnupro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupro.Location = New System.Drawing.Point(70, 28)
        Me.dnupro.MaxLength = 0
        Me.dnupro.Name = "dnupro"
        Me.dnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupro.Size = New System.Drawing.Size(96, 20)
        Me.dnupro.TabIndex = 21
        '
        'ccodir
        '
        Me.ccodir.AcceptsReturn = True
        Me.ccodir.BackColor = System.Drawing.SystemColors.Window
        Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodir.Location = New System.Drawing.Point(366, 667)
        Me.ccodir.MaxLength = 0
        Me.ccodir.Name = "ccodir"
        Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodir.Size = New System.Drawing.Size(76, 19)
        Me.ccodir.TabIndex = 15
        Me.ccodir.Visible = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.dnatpr)
        Me.Frame6.Controls.Add(Me.ccogrm)
        Me.Frame6.Controls.Add(Me.Frame7)
        Me.Frame6.Controls.Add(Me.Label11)
        Me.Frame6.Controls.Add(Me.Label10)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(338, 477)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(317, 107)
        Me.Frame6.TabIndex = 4
        Me.Frame6.TabStop = False
        Me.Frame6.Visible = False
        '
        'dnatpr
        '
        Me.dnatpr.AcceptsReturn = True
        Me.dnatpr.BackColor = System.Drawing.Color.White
        Me.dnatpr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnatpr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnatpr.Location = New System.Drawing.Point(8, 24)
        Me.dnatpr.MaxLength = 0
        Me.dnatpr.Name = "dnatpr"
        Me.dnatpr.ReadOnly = True
        Me.dnatpr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnatpr.Size = New System.Drawing.Size(297, 19)
        Me.dnatpr.TabIndex = 8
        Me.dnatpr.TabStop = False
        '
        'ccogrm
        '
        Me.ccogrm.AcceptsReturn = True
        Me.ccogrm.BackColor = System.Drawing.Color.White
        Me.ccogrm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccogrm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccogrm.Location = New System.Drawing.Point(8, 59)
        Me.ccogrm.MaxLength = 0
        Me.ccogrm.Name = "ccogrm"
        Me.ccogrm.ReadOnly = True
        Me.ccogrm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccogrm.Size = New System.Drawing.Size(297, 19)
        Me.ccogrm.TabIndex = 7
        Me.ccogrm.TabStop = False
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.CheckGDESIP4)
        Me.Frame7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame7.Enabled = False
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(8, 80)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(293, 23)
        Me.Frame7.TabIndex = 5
        '
        'CheckGDESIP4
        '
        Me.CheckGDESIP4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckGDESIP4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckGDESIP4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckGDESIP4.ForeColor = System.Drawing.Color.Black
        Me.CheckGDESIP4.Location = New System.Drawing.Point(-2, 6)
        Me.CheckGDESIP4.Name = "CheckGDESIP4"
        Me.CheckGDESIP4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckGDESIP4.Size = New System.Drawing.Size(183, 13)
        Me.CheckGDESIP4.TabIndex = 6
        Me.CheckGDESIP4.TabStop = False
        Me.CheckGDESIP4.Text = "Destinataire de d'avis d'imposition"
        Me.CheckGDESIP4.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(8, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(145, 15)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Groupe de personne morale"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(8, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(101, 15)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Nature de personne"
        '
        'ccodem
        '
        Me.ccodem.AcceptsReturn = True
        Me.ccodem.BackColor = System.Drawing.SystemColors.Window
        Me.ccodem.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodem.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodem.Location = New System.Drawing.Point(221, 248)
        Me.ccodem.MaxLength = 0
        Me.ccodem.Name = "ccodem"
        Me.ccodem.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodem.Size = New System.Drawing.Size(189, 19)
        Me.ccodem.TabIndex = 3
        '
        'gdesip
        '
        Me.gdesip.AcceptsReturn = True
        Me.gdesip.BackColor = System.Drawing.SystemColors.Window
        Me.gdesip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gdesip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gdesip.Location = New System.Drawing.Point(440, 250)
        Me.gdesip.MaxLength = 0
        Me.gdesip.Name = "gdesip"
        Me.gdesip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gdesip.Size = New System.Drawing.Size(51, 19)
        Me.gdesip.TabIndex = 2
        '
        'ccopay
        '
        Me.ccopay.AcceptsReturn = True
        Me.ccopay.BackColor = System.Drawing.SystemColors.Window
        Me.ccopay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccopay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccopay.Location = New System.Drawing.Point(537, 326)
        Me.ccopay.MaxLength = 0
        Me.ccopay.Name = "ccopay"
        Me.ccopay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccopay.Size = New System.Drawing.Size(47, 19)
        Me.ccopay.TabIndex = 1
        '
        'CCODRO
        '
        Me.CCODRO.AcceptsReturn = True
        Me.CCODRO.BackColor = System.Drawing.SystemColors.Window
        Me.CCODRO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CCODRO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CCODRO.Location = New System.Drawing.Point(14, 249)
        Me.CCODRO.MaxLength = 0
        Me.CCODRO.Name = "CCODRO"
        Me.CCODRO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CCODRO.Size = New System.Drawing.Size(192, 19)
        Me.CCODRO.TabIndex = 0
        '
        'dnulp
        '
        Me.dnulp.AcceptsReturn = True
        Me.dnulp.BackColor = System.Drawing.SystemColors.Window
        Me.dnulp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnulp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnulp.Location = New System.Drawing.Point(304, 28)
        Me.dnulp.MaxLength = 0
        Me.dnulp.Name = "dnulp"
        Me.dnulp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnulp.Size = New System.Drawing.Size(120, 19)
        Me.dnulp.TabIndex = 17
        '
        '_Label30_1
        '
        Me._Label30_1.BackColor = System.Drawing.Color.Transparent
        Me._Label30_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label30_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.SetIndex(Me._Label30_1, CType(1, Short))
        Me._Label30_1.Location = New System.Drawing.Point(61, 633)
        Me._Label30_1.Name = "_Label30_1"
        Me._Label30_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label30_1.Size = New System.Drawing.Size(102, 32)
        Me._Label30_1.TabIndex = 72
        Me._Label30_1.Text = "Type formatage adr 4 (2è ligne)"
        Me._Label30_1.Visible = False
        '
        '_Label29_1
        '
        Me._Label29_1.BackColor = System.Drawing.Color.Transparent
        Me._Label29_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_1, CType(1, Short))
        Me._Label29_1.Location = New System.Drawing.Point(108, 551)
        Me._Label29_1.Name = "_Label29_1"
        Me._Label29_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_1.Size = New System.Drawing.Size(89, 15)
        Me._Label29_1.TabIndex = 67
        Me._Label29_1.Text = "Nom conjoint"
        Me._Label29_1.Visible = False
        '
        '_Label30_3
        '
        Me._Label30_3.BackColor = System.Drawing.Color.Transparent
        Me._Label30_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label30_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.SetIndex(Me._Label30_3, CType(3, Short))
        Me._Label30_3.Location = New System.Drawing.Point(92, 606)
        Me._Label30_3.Name = "_Label30_3"
        Me._Label30_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label30_3.Size = New System.Drawing.Size(89, 15)
        Me._Label30_3.TabIndex = 66
        Me._Label30_3.Text = "Prénoms conjoint"
        Me._Label30_3.Visible = False
        '
        '_Label5_5
        '
        Me._Label5_5.BackColor = System.Drawing.Color.Transparent
        Me._Label5_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_5, CType(5, Short))
        Me._Label5_5.Location = New System.Drawing.Point(457, 644)
        Me._Label5_5.Name = "_Label5_5"
        Me._Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_5.Size = New System.Drawing.Size(51, 15)
        Me._Label5_5.TabIndex = 65
        Me._Label5_5.Text = "dnvoiri"
        Me._Label5_5.Visible = False
        '
        '_Label5_4
        '
        Me._Label5_4.BackColor = System.Drawing.Color.Transparent
        Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
        Me._Label5_4.Location = New System.Drawing.Point(465, 620)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_4.Size = New System.Drawing.Size(33, 15)
        Me._Label5_4.TabIndex = 64
        Me._Label5_4.Text = "dindic"
        Me._Label5_4.Visible = False
        '
        '_Label5_3
        '
        Me._Label5_3.BackColor = System.Drawing.Color.Transparent
        Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
        Me._Label5_3.Location = New System.Drawing.Point(452, 596)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_3.Size = New System.Drawing.Size(73, 15)
        Me._Label5_3.TabIndex = 63
        Me._Label5_3.Text = "ccoriv"
        Me._Label5_3.Visible = False
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.Transparent
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(432, 30)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(96, 19)
        Me._Label4_1.TabIndex = 62
        Me._Label4_1.Text = "Type de personne"
        '
        '_Label23_9
        '
        Me._Label23_9.BackColor = System.Drawing.Color.Transparent
        Me._Label23_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_9, CType(9, Short))
        Me._Label23_9.Location = New System.Drawing.Point(10, 174)
        Me._Label23_9.Name = "_Label23_9"
        Me._Label23_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_9.Size = New System.Drawing.Size(98, 14)
        Me._Label23_9.TabIndex = 61
        Me._Label23_9.Text = "Sigle"
        '
        'lbl_dnirpp
        '
        Me.lbl_dnirpp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dnirpp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dnirpp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dnirpp.Location = New System.Drawing.Point(9, 139)
        Me.lbl_dnirpp.Name = "lbl_dnirpp"
        Me.lbl_dnirpp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dnirpp.Size = New System.Drawing.Size(98, 14)
        Me.lbl_dnirpp.TabIndex = 60
        Me.lbl_dnirpp.Text = "N° SPI"
        '
        '_Label23_7
        '
        Me._Label23_7.BackColor = System.Drawing.Color.Transparent
        Me._Label23_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_7, CType(7, Short))
        Me._Label23_7.Location = New System.Drawing.Point(10, 284)
        Me._Label23_7.Name = "_Label23_7"
        Me._Label23_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_7.Size = New System.Drawing.Size(131, 14)
        Me._Label23_7.TabIndex = 58
        Me._Label23_7.Text = "Adresse"
        '
        'lbl_dsiren
        '
        Me.lbl_dsiren.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dsiren.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dsiren.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dsiren.Location = New System.Drawing.Point(238, 175)
        Me.lbl_dsiren.Name = "lbl_dsiren"
        Me.lbl_dsiren.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dsiren.Size = New System.Drawing.Size(70, 14)
        Me.lbl_dsiren.TabIndex = 49
        Me.lbl_dsiren.Text = "N° SIREN"
        '
        '_Label30_0
        '
        Me._Label30_0.BackColor = System.Drawing.Color.Transparent
        Me._Label30_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label30_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.SetIndex(Me._Label30_0, CType(0, Short))
        Me._Label30_0.Location = New System.Drawing.Point(398, 138)
        Me._Label30_0.Name = "_Label30_0"
        Me._Label30_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label30_0.Size = New System.Drawing.Size(89, 15)
        Me._Label30_0.TabIndex = 47
        Me._Label30_0.Text = "Prénom(s) d'usage"
        '
        '_Label29_0
        '
        Me._Label29_0.BackColor = System.Drawing.Color.Transparent
        Me._Label29_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label29_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.SetIndex(Me._Label29_0, CType(0, Short))
        Me._Label29_0.Location = New System.Drawing.Point(117, 139)
        Me._Label29_0.Name = "_Label29_0"
        Me._Label29_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label29_0.Size = New System.Drawing.Size(89, 15)
        Me._Label29_0.TabIndex = 45
        Me._Label29_0.Text = "Nom d'usage"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(136, 485)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(61, 15)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "Epoux/Née"
        Me.Label28.Visible = False
        '
        '_Label23_1
        '
        Me._Label23_1.BackColor = System.Drawing.Color.Transparent
        Me._Label23_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_1, CType(1, Short))
        Me._Label23_1.Location = New System.Drawing.Point(353, 589)
        Me._Label23_1.Name = "_Label23_1"
        Me._Label23_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_1.Size = New System.Drawing.Size(100, 27)
        Me._Label23_1.TabIndex = 41
        Me._Label23_1.Text = "Code qualité de personne physique"
        Me._Label23_1.Visible = False
        '
        '_Label23_2
        '
        Me._Label23_2.BackColor = System.Drawing.Color.Transparent
        Me._Label23_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_2, CType(2, Short))
        Me._Label23_2.Location = New System.Drawing.Point(118, 176)
        Me._Label23_2.Name = "_Label23_2"
        Me._Label23_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_2.Size = New System.Drawing.Size(131, 14)
        Me._Label23_2.TabIndex = 39
        Me._Label23_2.Text = "Forme juridique"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(205, 483)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(83, 15)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Nom d'usage"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(35, 480)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(91, 15)
        Me.Label25.TabIndex = 36
        Me.Label25.Text = "Prénoms associés"
        Me.Label25.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(428, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(79, 15)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Lieu naissance"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(335, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(94, 15)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Date de naissance"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(47, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(73, 15)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Dénomination"
        '
        '_Label23_0
        '
        Me._Label23_0.BackColor = System.Drawing.Color.Transparent
        Me._Label23_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_0, CType(0, Short))
        Me._Label23_0.Location = New System.Drawing.Point(9, 98)
        Me._Label23_0.Name = "_Label23_0"
        Me._Label23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_0.Size = New System.Drawing.Size(40, 15)
        Me._Label23_0.TabIndex = 27
        Me._Label23_0.Text = "Qualité"
        '
        '_Label5_2
        '
        Me._Label5_2.BackColor = System.Drawing.Color.Transparent
        Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
        Me._Label5_2.Location = New System.Drawing.Point(169, 30)
        Me._Label5_2.Name = "_Label5_2"
        Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_2.Size = New System.Drawing.Size(135, 15)
        Me._Label5_2.TabIndex = 18
        Me._Label5_2.Text = "N° ordre dans le compte"
        '
        '_Label23_6
        '
        Me._Label23_6.BackColor = System.Drawing.Color.Transparent
        Me._Label23_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_6, CType(6, Short))
        Me._Label23_6.Location = New System.Drawing.Point(7, 60)
        Me._Label23_6.Name = "_Label23_6"
        Me._Label23_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_6.Size = New System.Drawing.Size(70, 16)
        Me._Label23_6.TabIndex = 22
        Me._Label23_6.Text = "N° personne"
        '
        '_Label5_1
        '
        Me._Label5_1.BackColor = System.Drawing.Color.Transparent
        Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_1, CType(1, Short))
        Me._Label5_1.Location = New System.Drawing.Point(7, 29)
        Me._Label5_1.Name = "_Label5_1"
        Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_1.Size = New System.Drawing.Size(62, 16)
        Me._Label5_1.TabIndex = 20
        Me._Label5_1.Text = "N° compte"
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
        Me.lblTitre.Size = New System.Drawing.Size(637, 19)
        Me.lblTitre.TabIndex = 19
        Me.lblTitre.Text = " PROPRIETAIRE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.Color.Transparent
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
        Me._Label5_0.Location = New System.Drawing.Point(363, 645)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(73, 15)
        Me._Label5_0.TabIndex = 16
        Me._Label5_0.Text = "Code Direction"
        Me._Label5_0.Visible = False
        '
        '_Label30_2
        '
        Me._Label30_2.BackColor = System.Drawing.Color.Transparent
        Me._Label30_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label30_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.SetIndex(Me._Label30_2, CType(2, Short))
        Me._Label30_2.Location = New System.Drawing.Point(523, 284)
        Me._Label30_2.Name = "_Label30_2"
        Me._Label30_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label30_2.Size = New System.Drawing.Size(79, 32)
        Me._Label30_2.TabIndex = 14
        Me._Label30_2.Text = "Code de pays étranger et TOM"
        '
        '_Label23_3
        '
        Me._Label23_3.BackColor = System.Drawing.Color.Transparent
        Me._Label23_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_3, CType(3, Short))
        Me._Label23_3.Location = New System.Drawing.Point(13, 233)
        Me._Label23_3.Name = "_Label23_3"
        Me._Label23_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_3.Size = New System.Drawing.Size(163, 15)
        Me._Label23_3.TabIndex = 13
        Me._Label23_3.Text = "Code du droit réel ou particulier"
        '
        '_Label23_4
        '
        Me._Label23_4.BackColor = System.Drawing.Color.Transparent
        Me._Label23_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_4, CType(4, Short))
        Me._Label23_4.Location = New System.Drawing.Point(220, 232)
        Me._Label23_4.Name = "_Label23_4"
        Me._Label23_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_4.Size = New System.Drawing.Size(170, 15)
        Me._Label23_4.TabIndex = 12
        Me._Label23_4.Text = "Code du démembrement / indivision"
        '
        '_Label23_5
        '
        Me._Label23_5.BackColor = System.Drawing.Color.Transparent
        Me._Label23_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label23_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.SetIndex(Me._Label23_5, CType(5, Short))
        Me._Label23_5.Location = New System.Drawing.Point(439, 234)
        Me._Label23_5.Name = "_Label23_5"
        Me._Label23_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label23_5.Size = New System.Drawing.Size(170, 15)
        Me._Label23_5.TabIndex = 11
        Me._Label23_5.Text = "Indicateur du destinataire de l'avis d'imposition"
        '
        'frmProp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(640, 714)
        Me.Controls.Add(Me.dprnus)
        Me.Controls.Add(Me.dnomus)
        Me.Controls.Add(Me.dformjur)
        Me.Controls.Add(Me.gtyp4)
        Me.Controls.Add(Me.gtoper)
        Me.Controls.Add(Me.NomConjoint)
        Me.Controls.Add(Me.PrenomConjoint)
        Me.Controls.Add(Me.dnirpp)
        Me.Controls.Add(Me.dlign6)
        Me.Controls.Add(Me.dlign5)
        Me.Controls.Add(Me.dlign4)
        Me.Controls.Add(Me.dlign3)
        Me.Controls.Add(Me.dnvoiri)
        Me.Controls.Add(Me.dindic)
        Me.Controls.Add(Me.ccoriv)
        Me.Controls.Add(Me.dsglpm)
        Me.Controls.Add(Me.dsiren)
        Me.Controls.Add(Me.dprncp)
        Me.Controls.Add(Me.dnomcp)
        Me.Controls.Add(Me.expnee)
        Me.Controls.Add(Me.ccoqua)
        Me.Controls.Add(Me.dforme)
        Me.Controls.Add(Me.dnomlp)
        Me.Controls.Add(Me.dprnlp)
        Me.Controls.Add(Me.dldnss)
        Me.Controls.Add(Me.jdatnss)
        Me.Controls.Add(Me.ddenom)
        Me.Controls.Add(Me.dqualp)
        Me.Controls.Add(Me.Ccocif)
        Me.Controls.Add(Me.DNUPER)
        Me.Controls.Add(Me.dnupro)
        Me.Controls.Add(Me.ccodir)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.ccodem)
        Me.Controls.Add(Me.gdesip)
        Me.Controls.Add(Me.ccopay)
        Me.Controls.Add(Me.CCODRO)
        Me.Controls.Add(Me.dnulp)
        Me.Controls.Add(Me._Label30_1)
        Me.Controls.Add(Me._Label29_1)
        Me.Controls.Add(Me._Label30_3)
        Me.Controls.Add(Me._Label5_5)
        Me.Controls.Add(Me._Label5_4)
        Me.Controls.Add(Me._Label5_3)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Label23_9)
        Me.Controls.Add(Me.lbl_dnirpp)
        Me.Controls.Add(Me._Label23_7)
        Me.Controls.Add(Me.lbl_dsiren)
        Me.Controls.Add(Me._Label30_0)
        Me.Controls.Add(Me._Label29_0)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me._Label23_1)
        Me.Controls.Add(Me._Label23_2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me._Label23_0)
        Me.Controls.Add(Me.lbl_Ccocif)
        Me.Controls.Add(Me._Label5_2)
        Me.Controls.Add(Me._Label23_6)
        Me.Controls.Add(Me._Label5_1)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me._Label5_0)
        Me.Controls.Add(Me._Label30_2)
        Me.Controls.Add(Me._Label23_3)
        Me.Controls.Add(Me._Label23_4)
        Me.Controls.Add(Me._Label23_5)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmProp"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.Frame6.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
