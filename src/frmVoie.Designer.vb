<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmVoie
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        MdiParent = MDIDGI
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
    Public WithEvents prive_public As System.Windows.Forms.TextBox
    Public WithEvents typvoie As System.Windows.Forms.TextBox
    Public WithEvents popfictive As System.Windows.Forms.TextBox
    Public WithEvents nbhabcompt As System.Windows.Forms.TextBox
    Public WithEvents nbhabrecen As System.Windows.Forms.TextBox
    Public WithEvents inf3000h As System.Windows.Forms.CheckBox
    Public WithEvents recence As System.Windows.Forms.TextBox
    Public WithEvents typecommune As System.Windows.Forms.TextBox
    Public WithEvents clemajic2 As System.Windows.Forms.TextBox
    Public WithEvents datecreation As System.Windows.Forms.TextBox
    Public WithEvents voieannulee As System.Windows.Forms.TextBox
    Public WithEvents dataannulation As System.Windows.Forms.TextBox
    Public WithEvents lieudit As System.Windows.Forms.CheckBox
    Public WithEvents motclassant As System.Windows.Forms.TextBox
    Public WithEvents ccoriv As System.Windows.Forms.TextBox
    Public WithEvents ccovoi As System.Windows.Forms.TextBox
    Public WithEvents Libelle As System.Windows.Forms.TextBox
    Public WithEvents typevoie As System.Windows.Forms.TextBox
    Public WithEvents _Label7_5 As System.Windows.Forms.Label
    Public WithEvents _Label7_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_5 As System.Windows.Forms.Label
    Public WithEvents _Label4_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _Label7_2 As System.Windows.Forms.Label
    Public WithEvents _Label7_3 As System.Windows.Forms.Label
    Public WithEvents _Label7_1 As System.Windows.Forms.Label
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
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
        Me.prive_public = New System.Windows.Forms.TextBox()
        Me.typvoie = New System.Windows.Forms.TextBox()
        Me.popfictive = New System.Windows.Forms.TextBox()
        Me.nbhabcompt = New System.Windows.Forms.TextBox()
        Me.nbhabrecen = New System.Windows.Forms.TextBox()
        Me.inf3000h = New System.Windows.Forms.CheckBox()
        Me.recence = New System.Windows.Forms.TextBox()
        Me.typecommune = New System.Windows.Forms.TextBox()
        Me.clemajic2 = New System.Windows.Forms.TextBox()
        Me.datecreation = New System.Windows.Forms.TextBox()
        Me.voieannulee = New System.Windows.Forms.TextBox()
        Me.dataannulation = New System.Windows.Forms.TextBox()
        Me.lieudit = New System.Windows.Forms.CheckBox()
        Me.motclassant = New System.Windows.Forms.TextBox()
        Me.ccoriv = New System.Windows.Forms.TextBox()
        Me.ccovoi = New System.Windows.Forms.TextBox()
        Me.Libelle = New System.Windows.Forms.TextBox()
        Me.typevoie = New System.Windows.Forms.TextBox()
        Me._Label7_5 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me._Label4_5 = New System.Windows.Forms.Label()
        Me._Label4_4 = New System.Windows.Forms.Label()
        Me._Label4_3 = New System.Windows.Forms.Label()
        Me._Label4_2 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._Label7_0 = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(635, 456)
        Me.ShapeContainer1.TabIndex = 35
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(2, 24)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(627, 69)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(2, 97)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(627, 106)
        '
        'prive_public
        '
        Me.prive_public.AcceptsReturn = True
        Me.prive_public.BackColor = System.Drawing.SystemColors.Window
        Me.prive_public.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.prive_public.ForeColor = System.Drawing.SystemColors.WindowText
        Me.prive_public.Location = New System.Drawing.Point(101, 113)
        Me.prive_public.MaxLength = 0
        Me.prive_public.Name = "prive_public"
        Me.prive_public.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prive_public.Size = New System.Drawing.Size(70, 19)
        Me.prive_public.TabIndex = 31
        '
        'typvoie
        '
        Me.typvoie.AcceptsReturn = True
        Me.typvoie.BackColor = System.Drawing.SystemColors.Window
        Me.typvoie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typvoie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typvoie.Location = New System.Drawing.Point(101, 30)
        Me.typvoie.MaxLength = 0
        Me.typvoie.Name = "typvoie"
        Me.typvoie.ReadOnly = True
        Me.typvoie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typvoie.Size = New System.Drawing.Size(122, 21)
        Me.typvoie.TabIndex = 29
        '
        'popfictive
        '
        Me.popfictive.AcceptsReturn = True
        Me.popfictive.BackColor = System.Drawing.SystemColors.Window
        Me.popfictive.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.popfictive.ForeColor = System.Drawing.SystemColors.WindowText
        Me.popfictive.Location = New System.Drawing.Point(732, 143)
        Me.popfictive.MaxLength = 0
        Me.popfictive.Name = "popfictive"
        Me.popfictive.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.popfictive.Size = New System.Drawing.Size(113, 24)
        Me.popfictive.TabIndex = 22
        Me.popfictive.Visible = False
        '
        'nbhabcompt
        '
        Me.nbhabcompt.AcceptsReturn = True
        Me.nbhabcompt.BackColor = System.Drawing.SystemColors.Window
        Me.nbhabcompt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbhabcompt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbhabcompt.Location = New System.Drawing.Point(736, 104)
        Me.nbhabcompt.MaxLength = 0
        Me.nbhabcompt.Name = "nbhabcompt"
        Me.nbhabcompt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbhabcompt.Size = New System.Drawing.Size(113, 24)
        Me.nbhabcompt.TabIndex = 21
        Me.nbhabcompt.Visible = False
        '
        'nbhabrecen
        '
        Me.nbhabrecen.AcceptsReturn = True
        Me.nbhabrecen.BackColor = System.Drawing.SystemColors.Window
        Me.nbhabrecen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbhabrecen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbhabrecen.Location = New System.Drawing.Point(739, 60)
        Me.nbhabrecen.MaxLength = 0
        Me.nbhabrecen.Name = "nbhabrecen"
        Me.nbhabrecen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbhabrecen.Size = New System.Drawing.Size(113, 24)
        Me.nbhabrecen.TabIndex = 20
        Me.nbhabrecen.Visible = False
        '
        'inf3000h
        '
        Me.inf3000h.BackColor = System.Drawing.SystemColors.Control
        Me.inf3000h.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.inf3000h.Cursor = System.Windows.Forms.Cursors.Default
        Me.inf3000h.ForeColor = System.Drawing.SystemColors.ControlText
        Me.inf3000h.Location = New System.Drawing.Point(666, 418)
        Me.inf3000h.Name = "inf3000h"
        Me.inf3000h.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inf3000h.Size = New System.Drawing.Size(120, 15)
        Me.inf3000h.TabIndex = 19
        Me.inf3000h.TabStop = False
        Me.inf3000h.Text = "Inférieur 3000 hab"
        Me.inf3000h.UseVisualStyleBackColor = False
        '
        'recence
        '
        Me.recence.AcceptsReturn = True
        Me.recence.BackColor = System.Drawing.SystemColors.Window
        Me.recence.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.recence.ForeColor = System.Drawing.SystemColors.WindowText
        Me.recence.Location = New System.Drawing.Point(773, 385)
        Me.recence.MaxLength = 0
        Me.recence.Name = "recence"
        Me.recence.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.recence.Size = New System.Drawing.Size(113, 24)
        Me.recence.TabIndex = 18
        '
        'typecommune
        '
        Me.typecommune.AcceptsReturn = True
        Me.typecommune.BackColor = System.Drawing.SystemColors.Window
        Me.typecommune.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typecommune.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typecommune.Location = New System.Drawing.Point(773, 355)
        Me.typecommune.MaxLength = 0
        Me.typecommune.Name = "typecommune"
        Me.typecommune.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typecommune.Size = New System.Drawing.Size(113, 24)
        Me.typecommune.TabIndex = 17
        '
        'clemajic2
        '
        Me.clemajic2.AcceptsReturn = True
        Me.clemajic2.BackColor = System.Drawing.SystemColors.Window
        Me.clemajic2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.clemajic2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.clemajic2.Location = New System.Drawing.Point(773, 324)
        Me.clemajic2.MaxLength = 0
        Me.clemajic2.Name = "clemajic2"
        Me.clemajic2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clemajic2.Size = New System.Drawing.Size(92, 24)
        Me.clemajic2.TabIndex = 16
        '
        'datecreation
        '
        Me.datecreation.AcceptsReturn = True
        Me.datecreation.BackColor = System.Drawing.SystemColors.Window
        Me.datecreation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.datecreation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.datecreation.Location = New System.Drawing.Point(789, 240)
        Me.datecreation.MaxLength = 0
        Me.datecreation.Name = "datecreation"
        Me.datecreation.ReadOnly = True
        Me.datecreation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.datecreation.Size = New System.Drawing.Size(67, 21)
        Me.datecreation.TabIndex = 12
        Me.datecreation.TabStop = False
        '
        'voieannulee
        '
        Me.voieannulee.AcceptsReturn = True
        Me.voieannulee.BackColor = System.Drawing.SystemColors.Window
        Me.voieannulee.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.voieannulee.ForeColor = System.Drawing.SystemColors.WindowText
        Me.voieannulee.Location = New System.Drawing.Point(789, 267)
        Me.voieannulee.MaxLength = 0
        Me.voieannulee.Name = "voieannulee"
        Me.voieannulee.ReadOnly = True
        Me.voieannulee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.voieannulee.Size = New System.Drawing.Size(64, 21)
        Me.voieannulee.TabIndex = 11
        Me.voieannulee.TabStop = False
        '
        'dataannulation
        '
        Me.dataannulation.AcceptsReturn = True
        Me.dataannulation.BackColor = System.Drawing.SystemColors.Window
        Me.dataannulation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dataannulation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dataannulation.Location = New System.Drawing.Point(789, 294)
        Me.dataannulation.MaxLength = 0
        Me.dataannulation.Name = "dataannulation"
        Me.dataannulation.ReadOnly = True
        Me.dataannulation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dataannulation.Size = New System.Drawing.Size(67, 21)
        Me.dataannulation.TabIndex = 10
        Me.dataannulation.TabStop = False
        '
        'lieudit
        '
        Me.lieudit.BackColor = System.Drawing.SystemColors.Control
        Me.lieudit.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lieudit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lieudit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lieudit.Location = New System.Drawing.Point(736, 5)
        Me.lieudit.Name = "lieudit"
        Me.lieudit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lieudit.Size = New System.Drawing.Size(95, 15)
        Me.lieudit.TabIndex = 9
        Me.lieudit.TabStop = False
        Me.lieudit.Text = "Lieu-dit"
        Me.lieudit.UseVisualStyleBackColor = False
        '
        'motclassant
        '
        Me.motclassant.AcceptsReturn = True
        Me.motclassant.BackColor = System.Drawing.SystemColors.Window
        Me.motclassant.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.motclassant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.motclassant.Location = New System.Drawing.Point(729, 198)
        Me.motclassant.MaxLength = 0
        Me.motclassant.Name = "motclassant"
        Me.motclassant.ReadOnly = True
        Me.motclassant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.motclassant.Size = New System.Drawing.Size(129, 21)
        Me.motclassant.TabIndex = 7
        Me.motclassant.TabStop = False
        '
        'ccoriv
        '
        Me.ccoriv.AcceptsReturn = True
        Me.ccoriv.BackColor = System.Drawing.SystemColors.Window
        Me.ccoriv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoriv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoriv.Location = New System.Drawing.Point(99, 64)
        Me.ccoriv.MaxLength = 0
        Me.ccoriv.Name = "ccoriv"
        Me.ccoriv.ReadOnly = True
        Me.ccoriv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoriv.Size = New System.Drawing.Size(122, 21)
        Me.ccoriv.TabIndex = 34
        '
        'ccovoi
        '
        Me.ccovoi.AcceptsReturn = True
        Me.ccovoi.BackColor = System.Drawing.SystemColors.Window
        Me.ccovoi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccovoi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccovoi.Location = New System.Drawing.Point(337, 61)
        Me.ccovoi.MaxLength = 0
        Me.ccovoi.Name = "ccovoi"
        Me.ccovoi.ReadOnly = True
        Me.ccovoi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccovoi.Size = New System.Drawing.Size(96, 21)
        Me.ccovoi.TabIndex = 33
        '
        'Libelle
        '
        Me.Libelle.AcceptsReturn = True
        Me.Libelle.BackColor = System.Drawing.SystemColors.Window
        Me.Libelle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Libelle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Libelle.Location = New System.Drawing.Point(337, 30)
        Me.Libelle.MaxLength = 0
        Me.Libelle.Name = "Libelle"
        Me.Libelle.ReadOnly = True
        Me.Libelle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Libelle.Size = New System.Drawing.Size(284, 21)
        Me.Libelle.TabIndex = 32
        '
        'typevoie
        '
        Me.typevoie.AcceptsReturn = True
        Me.typevoie.BackColor = System.Drawing.SystemColors.Window
        Me.typevoie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typevoie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typevoie.Location = New System.Drawing.Point(100, 163)
        Me.typevoie.MaxLength = 0
        Me.typevoie.Name = "typevoie"
        Me.typevoie.ReadOnly = True
        Me.typevoie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typevoie.Size = New System.Drawing.Size(122, 21)
        Me.typevoie.TabIndex = 30
        '
        '_Label7_5
        '
        Me._Label7_5.BackColor = System.Drawing.Color.Transparent
        Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
        Me._Label7_5.Location = New System.Drawing.Point(10, 114)
        Me._Label7_5.Name = "_Label7_5"
        Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_5.Size = New System.Drawing.Size(72, 17)
        Me._Label7_5.TabIndex = 1
        Me._Label7_5.Text = "Voie"
        '
        '_Label7_4
        '
        Me._Label7_4.BackColor = System.Drawing.Color.Transparent
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(8, 164)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(95, 17)
        Me._Label7_4.TabIndex = 0
        Me._Label7_4.Text = "Type de voie"
        '
        '_Label4_5
        '
        Me._Label4_5.BackColor = System.Drawing.Color.Transparent
        Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
        Me._Label4_5.Location = New System.Drawing.Point(740, 123)
        Me._Label4_5.Name = "_Label4_5"
        Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_5.Size = New System.Drawing.Size(95, 17)
        Me._Label4_5.TabIndex = 28
        Me._Label4_5.Text = "Pop fictive"
        Me._Label4_5.Visible = False
        '
        '_Label4_4
        '
        Me._Label4_4.BackColor = System.Drawing.Color.Transparent
        Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
        Me._Label4_4.Location = New System.Drawing.Point(737, 86)
        Me._Label4_4.Name = "_Label4_4"
        Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_4.Size = New System.Drawing.Size(95, 17)
        Me._Label4_4.TabIndex = 27
        Me._Label4_4.Text = "Nb hab compt"
        Me._Label4_4.Visible = False
        '
        '_Label4_3
        '
        Me._Label4_3.BackColor = System.Drawing.Color.Transparent
        Me._Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_3, CType(3, Short))
        Me._Label4_3.Location = New System.Drawing.Point(738, 43)
        Me._Label4_3.Name = "_Label4_3"
        Me._Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_3.Size = New System.Drawing.Size(95, 17)
        Me._Label4_3.TabIndex = 26
        Me._Label4_3.Text = "Nb hab recensé"
        Me._Label4_3.Visible = False
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.Transparent
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(666, 389)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(95, 17)
        Me._Label4_2.TabIndex = 25
        Me._Label4_2.Text = "Recencé"
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.Transparent
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
        Me._Label4_1.Location = New System.Drawing.Point(666, 359)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(95, 17)
        Me._Label4_1.TabIndex = 24
        Me._Label4_1.Text = "Type commune"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(666, 329)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(95, 17)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Clef MAJIC2"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(682, 268)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(55, 15)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Annulation"
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.Transparent
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
        Me._Label4_0.Location = New System.Drawing.Point(681, 242)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(95, 17)
        Me._Label4_0.TabIndex = 14
        Me._Label4_0.Text = "Date création article"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(682, 296)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(95, 17)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Date annulation"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(730, 180)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(69, 17)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Mot classant"
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.Color.Transparent
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(8, 67)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(95, 17)
        Me._Label7_2.TabIndex = 6
        Me._Label7_2.Text = "Code rivoli"
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.Color.Transparent
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(256, 67)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(81, 17)
        Me._Label7_3.TabIndex = 5
        Me._Label7_3.Text = "Code voie"
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.Color.Transparent
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(256, 31)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(81, 17)
        Me._Label7_1.TabIndex = 4
        Me._Label7_1.Text = "Nom de la voie"
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.Color.Transparent
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(7, 33)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(95, 17)
        Me._Label7_0.TabIndex = 3
        Me._Label7_0.Text = "Nature de la voie"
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
        Me.lblTitre.TabIndex = 2
        Me.lblTitre.Text = "VOIE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmVoie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(635, 456)
        Me.Controls.Add(Me.prive_public)
        Me.Controls.Add(Me.typvoie)
        Me.Controls.Add(Me.popfictive)
        Me.Controls.Add(Me.nbhabcompt)
        Me.Controls.Add(Me.nbhabrecen)
        Me.Controls.Add(Me.inf3000h)
        Me.Controls.Add(Me.recence)
        Me.Controls.Add(Me.typecommune)
        Me.Controls.Add(Me.clemajic2)
        Me.Controls.Add(Me.datecreation)
        Me.Controls.Add(Me.voieannulee)
        Me.Controls.Add(Me.dataannulation)
        Me.Controls.Add(Me.lieudit)
        Me.Controls.Add(Me.motclassant)
        Me.Controls.Add(Me.ccoriv)
        Me.Controls.Add(Me.ccovoi)
        Me.Controls.Add(Me.Libelle)
        Me.Controls.Add(Me.typevoie)
        Me.Controls.Add(Me._Label7_5)
        Me.Controls.Add(Me._Label7_4)
        Me.Controls.Add(Me._Label4_5)
        Me.Controls.Add(Me._Label4_4)
        Me.Controls.Add(Me._Label4_3)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me._Label7_2)
        Me.Controls.Add(Me._Label7_3)
        Me.Controls.Add(Me._Label7_1)
        Me.Controls.Add(Me._Label7_0)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmVoie"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
