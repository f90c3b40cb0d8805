<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBati
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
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
	Public WithEvents ccoifp As System.Windows.Forms.TextBox
	Public WithEvents ccpper As System.Windows.Forms.TextBox
	Public WithEvents typvoie As System.Windows.Forms.TextBox
	Public WithEvents cleinvar As System.Windows.Forms.TextBox
	Public WithEvents gpdl As System.Windows.Forms.TextBox
	Public WithEvents TextLOCINC2 As System.Windows.Forms.TextBox
	Public WithEvents TextCLEINVAR2 As System.Windows.Forms.TextBox
	Public WithEvents ccodir As System.Windows.Forms.TextBox
	Public WithEvents Ccocif As System.Windows.Forms.TextBox
	Public WithEvents CCORIV As System.Windows.Forms.TextBox
	Public WithEvents ccovoi As System.Windows.Forms.TextBox
	Public WithEvents libelle As System.Windows.Forms.TextBox
	Public WithEvents dindic As System.Windows.Forms.TextBox
	Public WithEvents dnvoiri As System.Windows.Forms.TextBox
	Public WithEvents dnbniv As System.Windows.Forms.TextBox
	Public WithEvents jannat As System.Windows.Forms.TextBox
	Public WithEvents dniv As System.Windows.Forms.TextBox
	Public WithEvents Desc As System.Windows.Forms.TextBox
	Public WithEvents dnubat As System.Windows.Forms.TextBox
	Public WithEvents dpor As System.Windows.Forms.TextBox
	Public WithEvents ccosec As System.Windows.Forms.TextBox
	Public WithEvents ccopre As System.Windows.Forms.TextBox
	Public WithEvents dnupla As System.Windows.Forms.TextBox
	Public WithEvents dteloc As System.Windows.Forms.TextBox
	Public WithEvents cconlc As System.Windows.Forms.TextBox
	Public WithEvents invar As System.Windows.Forms.TextBox
	Public WithEvents dnupro As System.Windows.Forms.TextBox
	Public WithEvents _Label7_10 As System.Windows.Forms.Label
	Public WithEvents lbl_gpdl As System.Windows.Forms.Label
	Public WithEvents _Label2_14 As System.Windows.Forms.Label
	Public WithEvents _Label2_13 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents lbl_Ccocif As System.Windows.Forms.Label
	Public WithEvents _Label2_17 As System.Windows.Forms.Label
	Public WithEvents _Label2_15 As System.Windows.Forms.Label
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Label2_16 As System.Windows.Forms.Label
	Public WithEvents lbl_dnbniv As System.Windows.Forms.Label
	Public WithEvents lbl_jannat As System.Windows.Forms.Label
	Public WithEvents _Label2_9 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_8 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label2_11 As System.Windows.Forms.Label
	Public WithEvents _Label2_12 As System.Windows.Forms.Label
	Public WithEvents lblDnubat As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents frmInfo As System.Windows.Forms.Panel
    Public WithEvents toprev As System.Windows.Forms.TextBox
    Public WithEvents dsrpar As System.Windows.Forms.TextBox
    Public WithEvents tbInfo As AxComctlLib.AxTabStrip
	Public WithEvents postel As System.Windows.Forms.TextBox
	Public WithEvents top48a As System.Windows.Forms.TextBox
	Public WithEvents cchpr As System.Windows.Forms.TextBox
	Public WithEvents Text3 As System.Windows.Forms.TextBox
	Public WithEvents janloc As System.Windows.Forms.TextBox
	Public WithEvents ccsloc As System.Windows.Forms.TextBox
	Public WithEvents fburx As System.Windows.Forms.TextBox
	Public WithEvents gimtom As System.Windows.Forms.TextBox
	Public WithEvents dvltrt As System.Windows.Forms.TextBox
	Public WithEvents dvltla As System.Windows.Forms.TextBox
	Public WithEvents dnutbx As System.Windows.Forms.TextBox
	Public WithEvents jdatcgl As System.Windows.Forms.TextBox
	Public WithEvents dnatcg As System.Windows.Forms.TextBox
	Public WithEvents dtaucf As System.Windows.Forms.TextBox
	Public WithEvents gnexcf As System.Windows.Forms.TextBox
	Public WithEvents dnupas As System.Windows.Forms.TextBox
	Public WithEvents gtauom As System.Windows.Forms.TextBox
	Public WithEvents dcomrd As System.Windows.Forms.TextBox
	Public WithEvents dloy48a As System.Windows.Forms.TextBox
	Public WithEvents cc48lc As System.Windows.Forms.TextBox
	Public WithEvents dnufnl As System.Windows.Forms.TextBox
	Public WithEvents ccoape As System.Windows.Forms.TextBox
	Public WithEvents ccoplc As System.Windows.Forms.TextBox
	Public WithEvents ccoeva As System.Windows.Forms.TextBox
	Public WithEvents dnatlc As System.Windows.Forms.TextBox
	Public WithEvents jdatat As System.Windows.Forms.TextBox
	Public WithEvents lbl_postel As System.Windows.Forms.Label
	Public WithEvents _Label2_39 As System.Windows.Forms.Label
	Public WithEvents lbl_gimtom As System.Windows.Forms.Label
	Public WithEvents _Label2_41 As System.Windows.Forms.Label
	Public WithEvents _Label2_40 As System.Windows.Forms.Label
	Public WithEvents _Label2_36 As System.Windows.Forms.Label
	Public WithEvents _Label2_37 As System.Windows.Forms.Label
	Public WithEvents _Label2_38 As System.Windows.Forms.Label
	Public WithEvents _Label2_25 As System.Windows.Forms.Label
	Public WithEvents _Label2_7 As System.Windows.Forms.Label
	Public WithEvents _Label2_34 As System.Windows.Forms.Label
	Public WithEvents _Label2_32 As System.Windows.Forms.Label
	Public WithEvents _Label2_35 As System.Windows.Forms.Label
	Public WithEvents lbl_dtaucf As System.Windows.Forms.Label
	Public WithEvents lbl_gnexcf As System.Windows.Forms.Label
	Public WithEvents lbl_dnupas As System.Windows.Forms.Label
	Public WithEvents lbl_gtauom As System.Windows.Forms.Label
	Public WithEvents lbl_dcomrd As System.Windows.Forms.Label
	Public WithEvents _Label2_29 As System.Windows.Forms.Label
	Public WithEvents _Label2_28 As System.Windows.Forms.Label
	Public WithEvents lbl_dnufnl As System.Windows.Forms.Label
	Public WithEvents lbl_ccoape As System.Windows.Forms.Label
	Public WithEvents _Label2_22 As System.Windows.Forms.Label
	Public WithEvents _Label2_21 As System.Windows.Forms.Label
	Public WithEvents _Label2_20 As System.Windows.Forms.Label
	Public WithEvents lbl_jdatat As System.Windows.Forms.Label
	Public WithEvents _Surface_5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents frmGene As System.Windows.Forms.Panel
	Public WithEvents _Label2_10 As System.Windows.Forms.Label
	Public WithEvents _Label2_6 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBati))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cleinvar = New System.Windows.Forms.TextBox
        Me.invar = New System.Windows.Forms.TextBox
        Me.dnupro = New System.Windows.Forms.TextBox
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ccoifp = New System.Windows.Forms.TextBox
        Me.frmInfo = New System.Windows.Forms.Panel
        Me.ccpper = New System.Windows.Forms.TextBox
        Me.typvoie = New System.Windows.Forms.TextBox
        Me.gpdl = New System.Windows.Forms.TextBox
        Me.TextLOCINC2 = New System.Windows.Forms.TextBox
        Me.TextCLEINVAR2 = New System.Windows.Forms.TextBox
        Me.ccodir = New System.Windows.Forms.TextBox
        Me.Ccocif = New System.Windows.Forms.TextBox
        Me.CCORIV = New System.Windows.Forms.TextBox
        Me.ccovoi = New System.Windows.Forms.TextBox
        Me.libelle = New System.Windows.Forms.TextBox
        Me.dindic = New System.Windows.Forms.TextBox
        Me.dnvoiri = New System.Windows.Forms.TextBox
        Me.dnbniv = New System.Windows.Forms.TextBox
        Me.jannat = New System.Windows.Forms.TextBox
        Me.dniv = New System.Windows.Forms.TextBox
        Me.Desc = New System.Windows.Forms.TextBox
        Me.dnubat = New System.Windows.Forms.TextBox
        Me.dpor = New System.Windows.Forms.TextBox
        Me.ccosec = New System.Windows.Forms.TextBox
        Me.ccopre = New System.Windows.Forms.TextBox
        Me.dnupla = New System.Windows.Forms.TextBox
        Me.dteloc = New System.Windows.Forms.TextBox
        Me.cconlc = New System.Windows.Forms.TextBox
        Me._Label7_10 = New System.Windows.Forms.Label
        Me.lbl_gpdl = New System.Windows.Forms.Label
        Me._Label2_14 = New System.Windows.Forms.Label
        Me._Label2_13 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me.lbl_Ccocif = New System.Windows.Forms.Label
        Me._Label2_17 = New System.Windows.Forms.Label
        Me._Label2_15 = New System.Windows.Forms.Label
        Me._Label2_5 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label2_16 = New System.Windows.Forms.Label
        Me.lbl_dnbniv = New System.Windows.Forms.Label
        Me.lbl_jannat = New System.Windows.Forms.Label
        Me._Label2_9 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label2_8 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label2_11 = New System.Windows.Forms.Label
        Me._Label2_12 = New System.Windows.Forms.Label
        Me.lblDnubat = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.toprev = New System.Windows.Forms.TextBox
        Me.dsrpar = New System.Windows.Forms.TextBox
        Me.tbInfo = New AxComctlLib.AxTabStrip
        Me.frmGene = New System.Windows.Forms.Panel
        Me.postel = New System.Windows.Forms.TextBox
        Me.top48a = New System.Windows.Forms.TextBox
        Me.cchpr = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.janloc = New System.Windows.Forms.TextBox
        Me.ccsloc = New System.Windows.Forms.TextBox
        Me.fburx = New System.Windows.Forms.TextBox
        Me.gimtom = New System.Windows.Forms.TextBox
        Me.dvltrt = New System.Windows.Forms.TextBox
        Me.dvltla = New System.Windows.Forms.TextBox
        Me.dnutbx = New System.Windows.Forms.TextBox
        Me.jdatcgl = New System.Windows.Forms.TextBox
        Me.dnatcg = New System.Windows.Forms.TextBox
        Me.dtaucf = New System.Windows.Forms.TextBox
        Me.gnexcf = New System.Windows.Forms.TextBox
        Me.dnupas = New System.Windows.Forms.TextBox
        Me.gtauom = New System.Windows.Forms.TextBox
        Me.dcomrd = New System.Windows.Forms.TextBox
        Me.dloy48a = New System.Windows.Forms.TextBox
        Me.cc48lc = New System.Windows.Forms.TextBox
        Me.dnufnl = New System.Windows.Forms.TextBox
        Me.ccoape = New System.Windows.Forms.TextBox
        Me.ccoplc = New System.Windows.Forms.TextBox
        Me.ccoeva = New System.Windows.Forms.TextBox
        Me.dnatlc = New System.Windows.Forms.TextBox
        Me.jdatat = New System.Windows.Forms.TextBox
        Me.lbl_postel = New System.Windows.Forms.Label
        Me._Label2_39 = New System.Windows.Forms.Label
        Me.lbl_gimtom = New System.Windows.Forms.Label
        Me._Label2_41 = New System.Windows.Forms.Label
        Me._Label2_40 = New System.Windows.Forms.Label
        Me._Label2_36 = New System.Windows.Forms.Label
        Me._Label2_37 = New System.Windows.Forms.Label
        Me._Label2_38 = New System.Windows.Forms.Label
        Me._Label2_25 = New System.Windows.Forms.Label
        Me._Label2_7 = New System.Windows.Forms.Label
        Me._Label2_34 = New System.Windows.Forms.Label
        Me._Label2_32 = New System.Windows.Forms.Label
        Me._Label2_35 = New System.Windows.Forms.Label
        Me.lbl_dtaucf = New System.Windows.Forms.Label
        Me.lbl_gnexcf = New System.Windows.Forms.Label
        Me.lbl_dnupas = New System.Windows.Forms.Label
        Me.lbl_gtauom = New System.Windows.Forms.Label
        Me.lbl_dcomrd = New System.Windows.Forms.Label
        Me._Label2_29 = New System.Windows.Forms.Label
        Me._Label2_28 = New System.Windows.Forms.Label
        Me.lbl_dnufnl = New System.Windows.Forms.Label
        Me.lbl_ccoape = New System.Windows.Forms.Label
        Me._Label2_22 = New System.Windows.Forms.Label
        Me._Label2_21 = New System.Windows.Forms.Label
        Me._Label2_20 = New System.Windows.Forms.Label
        Me.lbl_jdatat = New System.Windows.Forms.Label
        Me._Label2_10 = New System.Windows.Forms.Label
        Me._Label2_6 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        Me.frmInfo.SuspendLayout()
        CType(Me.tbInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmGene.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cleinvar
        '
        Me.cleinvar.AcceptsReturn = True
        Me.cleinvar.BackColor = System.Drawing.SystemColors.Window
        Me.cleinvar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cleinvar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cleinvar.Location = New System.Drawing.Point(232, 84)
        Me.cleinvar.MaxLength = 0
        Me.cleinvar.Name = "cleinvar"
        Me.cleinvar.ReadOnly = True
        Me.cleinvar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cleinvar.Size = New System.Drawing.Size(45, 20)
        Me.cleinvar.TabIndex = 101
        Me.ToolTip1.SetToolTip(Me.cleinvar, "Numéro invariant référençant le bâtiment")
        '
        'invar
        '
        Me.invar.AcceptsReturn = True
        Me.invar.BackColor = System.Drawing.SystemColors.Window
        Me.invar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invar.Location = New System.Drawing.Point(121, 84)
        Me.invar.MaxLength = 0
        Me.invar.Name = "invar"
        Me.invar.ReadOnly = True
        Me.invar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invar.Size = New System.Drawing.Size(108, 20)
        Me.invar.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.invar, "Numéro invariant référençant le bâtiment")
        '
        'dnupro
        '
        Me.dnupro.AcceptsReturn = True
        Me.dnupro.BackColor = System.Drawing.SystemColors.Window
        Me.dnupro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupro.Location = New System.Drawing.Point(95, 15)
        Me.dnupro.MaxLength = 0
        Me.dnupro.Name = "dnupro"
        Me.dnupro.ReadOnly = True
        Me.dnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupro.Size = New System.Drawing.Size(139, 20)
        Me.dnupro.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.dnupro, "Numéro invariant référençant le bâtiment")
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_5, Me._Surface_4, Me._Surface_3, Me._Surface_7, Me._Surface_10, Me._Surface_6})
        Me.ShapeContainer2.Size = New System.Drawing.Size(678, 620)
        Me.ShapeContainer2.TabIndex = 101
        Me.ShapeContainer2.TabStop = False
        '
        '_Surface_5
        '
        Me._Surface_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_5.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_5.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_5, CType(5, Short))
        Me._Surface_5.Location = New System.Drawing.Point(2, 5)
        Me._Surface_5.Name = "_Surface_5"
        Me._Surface_5.Size = New System.Drawing.Size(314, 196)
        '
        '_Surface_4
        '
        Me._Surface_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_4.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_4.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_4, CType(4, Short))
        Me._Surface_4.Location = New System.Drawing.Point(321, 133)
        Me._Surface_4.Name = "_Surface_4"
        Me._Surface_4.Size = New System.Drawing.Size(309, 51)
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
        Me._Surface_3.Location = New System.Drawing.Point(2, 204)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(314, 91)
        '
        '_Surface_7
        '
        Me._Surface_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_7.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_7.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_7, CType(7, Short))
        Me._Surface_7.Location = New System.Drawing.Point(320, 43)
        Me._Surface_7.Name = "_Surface_7"
        Me._Surface_7.Size = New System.Drawing.Size(309, 86)
        '
        '_Surface_10
        '
        Me._Surface_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_10.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_10.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_10, CType(10, Short))
        Me._Surface_10.Location = New System.Drawing.Point(4, 298)
        Me._Surface_10.Name = "_Surface_10"
        Me._Surface_10.Size = New System.Drawing.Size(310, 55)
        '
        '_Surface_6
        '
        Me._Surface_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_6.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_6.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_6, CType(6, Short))
        Me._Surface_6.Location = New System.Drawing.Point(320, 6)
        Me._Surface_6.Name = "_Surface_6"
        Me._Surface_6.Size = New System.Drawing.Size(310, 34)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_2, Me._Surface_1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(925, 363)
        Me.ShapeContainer1.TabIndex = 109
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(2, 6)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(627, 65)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(3, 241)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(627, 101)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(3, 77)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(627, 156)
        '
        'ccoifp
        '
        Me.ccoifp.AcceptsReturn = True
        Me.ccoifp.BackColor = System.Drawing.SystemColors.Window
        Me.ccoifp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoifp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoifp.Location = New System.Drawing.Point(808, 480)
        Me.ccoifp.MaxLength = 0
        Me.ccoifp.Name = "ccoifp"
        Me.ccoifp.ReadOnly = True
        Me.ccoifp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoifp.Size = New System.Drawing.Size(50, 20)
        Me.ccoifp.TabIndex = 109
        Me.ccoifp.TabStop = False
        '
        'frmInfo
        '
        Me.frmInfo.BackColor = System.Drawing.Color.White
        Me.frmInfo.Controls.Add(Me.ccpper)
        Me.frmInfo.Controls.Add(Me.typvoie)
        Me.frmInfo.Controls.Add(Me.cleinvar)
        Me.frmInfo.Controls.Add(Me.gpdl)
        Me.frmInfo.Controls.Add(Me.TextLOCINC2)
        Me.frmInfo.Controls.Add(Me.TextCLEINVAR2)
        Me.frmInfo.Controls.Add(Me.ccodir)
        Me.frmInfo.Controls.Add(Me.Ccocif)
        Me.frmInfo.Controls.Add(Me.CCORIV)
        Me.frmInfo.Controls.Add(Me.ccovoi)
        Me.frmInfo.Controls.Add(Me.libelle)
        Me.frmInfo.Controls.Add(Me.dindic)
        Me.frmInfo.Controls.Add(Me.dnvoiri)
        Me.frmInfo.Controls.Add(Me.dnbniv)
        Me.frmInfo.Controls.Add(Me.jannat)
        Me.frmInfo.Controls.Add(Me.dniv)
        Me.frmInfo.Controls.Add(Me.Desc)
        Me.frmInfo.Controls.Add(Me.dnubat)
        Me.frmInfo.Controls.Add(Me.dpor)
        Me.frmInfo.Controls.Add(Me.ccosec)
        Me.frmInfo.Controls.Add(Me.ccopre)
        Me.frmInfo.Controls.Add(Me.dnupla)
        Me.frmInfo.Controls.Add(Me.dteloc)
        Me.frmInfo.Controls.Add(Me.cconlc)
        Me.frmInfo.Controls.Add(Me.invar)
        Me.frmInfo.Controls.Add(Me.dnupro)
        Me.frmInfo.Controls.Add(Me._Label7_10)
        Me.frmInfo.Controls.Add(Me.lbl_gpdl)
        Me.frmInfo.Controls.Add(Me._Label2_14)
        Me.frmInfo.Controls.Add(Me._Label2_13)
        Me.frmInfo.Controls.Add(Me._Label2_2)
        Me.frmInfo.Controls.Add(Me._Label2_1)
        Me.frmInfo.Controls.Add(Me.lbl_Ccocif)
        Me.frmInfo.Controls.Add(Me._Label2_17)
        Me.frmInfo.Controls.Add(Me._Label2_15)
        Me.frmInfo.Controls.Add(Me._Label2_5)
        Me.frmInfo.Controls.Add(Me._Label2_4)
        Me.frmInfo.Controls.Add(Me._Label2_16)
        Me.frmInfo.Controls.Add(Me.lbl_dnbniv)
        Me.frmInfo.Controls.Add(Me.lbl_jannat)
        Me.frmInfo.Controls.Add(Me._Label2_9)
        Me.frmInfo.Controls.Add(Me._Label2_0)
        Me.frmInfo.Controls.Add(Me._Label1_0)
        Me.frmInfo.Controls.Add(Me._Label2_8)
        Me.frmInfo.Controls.Add(Me._Label2_3)
        Me.frmInfo.Controls.Add(Me._Label2_11)
        Me.frmInfo.Controls.Add(Me._Label2_12)
        Me.frmInfo.Controls.Add(Me.lblDnubat)
        Me.frmInfo.Controls.Add(Me.Label3)
        Me.frmInfo.Controls.Add(Me.ShapeContainer1)
        Me.frmInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmInfo.Location = New System.Drawing.Point(4, 45)
        Me.frmInfo.Name = "frmInfo"
        Me.frmInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmInfo.Size = New System.Drawing.Size(925, 363)
        Me.frmInfo.TabIndex = 1
        '
        'ccpper
        '
        Me.ccpper.AcceptsReturn = True
        Me.ccpper.BackColor = System.Drawing.SystemColors.Window
        Me.ccpper.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccpper.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccpper.Location = New System.Drawing.Point(368, 15)
        Me.ccpper.MaxLength = 0
        Me.ccpper.Name = "ccpper"
        Me.ccpper.ReadOnly = True
        Me.ccpper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccpper.Size = New System.Drawing.Size(50, 20)
        Me.ccpper.TabIndex = 108
        Me.ccpper.TabStop = False
        '
        'typvoie
        '
        Me.typvoie.AcceptsReturn = True
        Me.typvoie.BackColor = System.Drawing.SystemColors.Window
        Me.typvoie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typvoie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typvoie.Location = New System.Drawing.Point(127, 270)
        Me.typvoie.MaxLength = 0
        Me.typvoie.Name = "typvoie"
        Me.typvoie.ReadOnly = True
        Me.typvoie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typvoie.Size = New System.Drawing.Size(80, 20)
        Me.typvoie.TabIndex = 102
        '
        'gpdl
        '
        Me.gpdl.AcceptsReturn = True
        Me.gpdl.BackColor = System.Drawing.SystemColors.Window
        Me.gpdl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gpdl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gpdl.Location = New System.Drawing.Point(530, 15)
        Me.gpdl.MaxLength = 0
        Me.gpdl.Name = "gpdl"
        Me.gpdl.ReadOnly = True
        Me.gpdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gpdl.Size = New System.Drawing.Size(49, 20)
        Me.gpdl.TabIndex = 92
        Me.gpdl.TabStop = False
        '
        'TextLOCINC2
        '
        Me.TextLOCINC2.AcceptsReturn = True
        Me.TextLOCINC2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextLOCINC2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextLOCINC2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextLOCINC2.Location = New System.Drawing.Point(782, 292)
        Me.TextLOCINC2.MaxLength = 0
        Me.TextLOCINC2.Name = "TextLOCINC2"
        Me.TextLOCINC2.ReadOnly = True
        Me.TextLOCINC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLOCINC2.Size = New System.Drawing.Size(41, 20)
        Me.TextLOCINC2.TabIndex = 43
        Me.TextLOCINC2.TabStop = False
        Me.TextLOCINC2.Visible = False
        '
        'TextCLEINVAR2
        '
        Me.TextCLEINVAR2.AcceptsReturn = True
        Me.TextCLEINVAR2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextCLEINVAR2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextCLEINVAR2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextCLEINVAR2.Location = New System.Drawing.Point(782, 254)
        Me.TextCLEINVAR2.MaxLength = 0
        Me.TextCLEINVAR2.Name = "TextCLEINVAR2"
        Me.TextCLEINVAR2.ReadOnly = True
        Me.TextCLEINVAR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextCLEINVAR2.Size = New System.Drawing.Size(41, 20)
        Me.TextCLEINVAR2.TabIndex = 42
        Me.TextCLEINVAR2.TabStop = False
        Me.TextCLEINVAR2.Visible = False
        '
        'ccodir
        '
        Me.ccodir.AcceptsReturn = True
        Me.ccodir.BackColor = System.Drawing.SystemColors.Window
        Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodir.Location = New System.Drawing.Point(784, 220)
        Me.ccodir.MaxLength = 0
        Me.ccodir.Name = "ccodir"
        Me.ccodir.ReadOnly = True
        Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodir.Size = New System.Drawing.Size(81, 20)
        Me.ccodir.TabIndex = 40
        Me.ccodir.TabStop = False
        Me.ccodir.Visible = False
        '
        'Ccocif
        '
        Me.Ccocif.AcceptsReturn = True
        Me.Ccocif.BackColor = System.Drawing.SystemColors.Window
        Me.Ccocif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Ccocif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Ccocif.Location = New System.Drawing.Point(531, 44)
        Me.Ccocif.MaxLength = 0
        Me.Ccocif.Name = "Ccocif"
        Me.Ccocif.ReadOnly = True
        Me.Ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Ccocif.Size = New System.Drawing.Size(81, 20)
        Me.Ccocif.TabIndex = 37
        Me.Ccocif.TabStop = False
        Me.Ccocif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Ccocif.Visible = False
        '
        'CCORIV
        '
        Me.CCORIV.AcceptsReturn = True
        Me.CCORIV.BackColor = System.Drawing.SystemColors.Window
        Me.CCORIV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CCORIV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CCORIV.Location = New System.Drawing.Point(10, 316)
        Me.CCORIV.MaxLength = 0
        Me.CCORIV.Name = "CCORIV"
        Me.CCORIV.ReadOnly = True
        Me.CCORIV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CCORIV.Size = New System.Drawing.Size(86, 20)
        Me.CCORIV.TabIndex = 34
        Me.CCORIV.TabStop = False
        '
        'ccovoi
        '
        Me.ccovoi.AcceptsReturn = True
        Me.ccovoi.BackColor = System.Drawing.SystemColors.Window
        Me.ccovoi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccovoi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccovoi.Location = New System.Drawing.Point(123, 317)
        Me.ccovoi.MaxLength = 0
        Me.ccovoi.Name = "ccovoi"
        Me.ccovoi.ReadOnly = True
        Me.ccovoi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccovoi.Size = New System.Drawing.Size(86, 20)
        Me.ccovoi.TabIndex = 33
        Me.ccovoi.TabStop = False
        '
        'libelle
        '
        Me.libelle.AcceptsReturn = True
        Me.libelle.BackColor = System.Drawing.SystemColors.Window
        Me.libelle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libelle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libelle.Location = New System.Drawing.Point(211, 270)
        Me.libelle.MaxLength = 0
        Me.libelle.Name = "libelle"
        Me.libelle.ReadOnly = True
        Me.libelle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libelle.Size = New System.Drawing.Size(412, 20)
        Me.libelle.TabIndex = 31
        Me.libelle.TabStop = False
        '
        'dindic
        '
        Me.dindic.AcceptsReturn = True
        Me.dindic.BackColor = System.Drawing.SystemColors.Window
        Me.dindic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dindic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dindic.Location = New System.Drawing.Point(73, 271)
        Me.dindic.MaxLength = 0
        Me.dindic.Name = "dindic"
        Me.dindic.ReadOnly = True
        Me.dindic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dindic.Size = New System.Drawing.Size(52, 20)
        Me.dindic.TabIndex = 29
        Me.dindic.TabStop = False
        '
        'dnvoiri
        '
        Me.dnvoiri.AcceptsReturn = True
        Me.dnvoiri.BackColor = System.Drawing.SystemColors.Window
        Me.dnvoiri.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnvoiri.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnvoiri.Location = New System.Drawing.Point(8, 270)
        Me.dnvoiri.MaxLength = 0
        Me.dnvoiri.Name = "dnvoiri"
        Me.dnvoiri.ReadOnly = True
        Me.dnvoiri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnvoiri.Size = New System.Drawing.Size(61, 20)
        Me.dnvoiri.TabIndex = 27
        Me.dnvoiri.TabStop = False
        '
        'dnbniv
        '
        Me.dnbniv.AcceptsReturn = True
        Me.dnbniv.BackColor = System.Drawing.SystemColors.Window
        Me.dnbniv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbniv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbniv.Location = New System.Drawing.Point(112, 200)
        Me.dnbniv.MaxLength = 0
        Me.dnbniv.Name = "dnbniv"
        Me.dnbniv.ReadOnly = True
        Me.dnbniv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbniv.Size = New System.Drawing.Size(41, 20)
        Me.dnbniv.TabIndex = 25
        Me.dnbniv.TabStop = False
        Me.dnbniv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'jannat
        '
        Me.jannat.AcceptsReturn = True
        Me.jannat.BackColor = System.Drawing.SystemColors.Window
        Me.jannat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.jannat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.jannat.Location = New System.Drawing.Point(317, 198)
        Me.jannat.MaxLength = 0
        Me.jannat.Name = "jannat"
        Me.jannat.ReadOnly = True
        Me.jannat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jannat.Size = New System.Drawing.Size(64, 20)
        Me.jannat.TabIndex = 23
        Me.jannat.TabStop = False
        Me.jannat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dniv
        '
        Me.dniv.AcceptsReturn = True
        Me.dniv.BackColor = System.Drawing.SystemColors.Window
        Me.dniv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dniv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dniv.Location = New System.Drawing.Point(386, 159)
        Me.dniv.MaxLength = 0
        Me.dniv.Name = "dniv"
        Me.dniv.ReadOnly = True
        Me.dniv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dniv.Size = New System.Drawing.Size(64, 20)
        Me.dniv.TabIndex = 21
        Me.dniv.TabStop = False
        Me.dniv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Desc
        '
        Me.Desc.AcceptsReturn = True
        Me.Desc.BackColor = System.Drawing.SystemColors.Window
        Me.Desc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Desc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Desc.Location = New System.Drawing.Point(233, 159)
        Me.Desc.MaxLength = 0
        Me.Desc.Name = "Desc"
        Me.Desc.ReadOnly = True
        Me.Desc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Desc.Size = New System.Drawing.Size(64, 20)
        Me.Desc.TabIndex = 19
        Me.Desc.TabStop = False
        Me.Desc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnubat
        '
        Me.dnubat.AcceptsReturn = True
        Me.dnubat.BackColor = System.Drawing.SystemColors.Window
        Me.dnubat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnubat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnubat.Location = New System.Drawing.Point(75, 159)
        Me.dnubat.MaxLength = 0
        Me.dnubat.Name = "dnubat"
        Me.dnubat.ReadOnly = True
        Me.dnubat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnubat.Size = New System.Drawing.Size(64, 20)
        Me.dnubat.TabIndex = 17
        Me.dnubat.TabStop = False
        Me.dnubat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dpor
        '
        Me.dpor.AcceptsReturn = True
        Me.dpor.BackColor = System.Drawing.SystemColors.Window
        Me.dpor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dpor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dpor.Location = New System.Drawing.Point(539, 157)
        Me.dpor.MaxLength = 0
        Me.dpor.Name = "dpor"
        Me.dpor.ReadOnly = True
        Me.dpor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dpor.Size = New System.Drawing.Size(65, 20)
        Me.dpor.TabIndex = 15
        Me.dpor.TabStop = False
        Me.dpor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccosec
        '
        Me.ccosec.AcceptsReturn = True
        Me.ccosec.BackColor = System.Drawing.SystemColors.Window
        Me.ccosec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccosec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccosec.Location = New System.Drawing.Point(167, 121)
        Me.ccosec.MaxLength = 0
        Me.ccosec.Name = "ccosec"
        Me.ccosec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccosec.Size = New System.Drawing.Size(34, 20)
        Me.ccosec.TabIndex = 13
        '
        'ccopre
        '
        Me.ccopre.AcceptsReturn = True
        Me.ccopre.BackColor = System.Drawing.SystemColors.Window
        Me.ccopre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccopre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccopre.Location = New System.Drawing.Point(119, 121)
        Me.ccopre.MaxLength = 0
        Me.ccopre.Name = "ccopre"
        Me.ccopre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccopre.Size = New System.Drawing.Size(43, 20)
        Me.ccopre.TabIndex = 12
        '
        'dnupla
        '
        Me.dnupla.AcceptsReturn = True
        Me.dnupla.BackColor = System.Drawing.SystemColors.Window
        Me.dnupla.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupla.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupla.Location = New System.Drawing.Point(208, 121)
        Me.dnupla.MaxLength = 0
        Me.dnupla.Name = "dnupla"
        Me.dnupla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupla.Size = New System.Drawing.Size(62, 20)
        Me.dnupla.TabIndex = 11
        '
        'dteloc
        '
        Me.dteloc.AcceptsReturn = True
        Me.dteloc.BackColor = System.Drawing.SystemColors.Window
        Me.dteloc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dteloc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dteloc.Location = New System.Drawing.Point(776, 187)
        Me.dteloc.MaxLength = 0
        Me.dteloc.Name = "dteloc"
        Me.dteloc.ReadOnly = True
        Me.dteloc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dteloc.Size = New System.Drawing.Size(243, 20)
        Me.dteloc.TabIndex = 9
        Me.dteloc.TabStop = False
        Me.dteloc.Visible = False
        '
        'cconlc
        '
        Me.cconlc.AcceptsReturn = True
        Me.cconlc.BackColor = System.Drawing.SystemColors.Window
        Me.cconlc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cconlc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cconlc.Location = New System.Drawing.Point(94, 41)
        Me.cconlc.MaxLength = 0
        Me.cconlc.Name = "cconlc"
        Me.cconlc.ReadOnly = True
        Me.cconlc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cconlc.Size = New System.Drawing.Size(262, 20)
        Me.cconlc.TabIndex = 7
        Me.cconlc.TabStop = False
        '
        '_Label7_10
        '
        Me._Label7_10.BackColor = System.Drawing.Color.Transparent
        Me._Label7_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_10, CType(10, Short))
        Me._Label7_10.Location = New System.Drawing.Point(130, 252)
        Me._Label7_10.Name = "_Label7_10"
        Me._Label7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_10.Size = New System.Drawing.Size(54, 17)
        Me._Label7_10.TabIndex = 103
        Me._Label7_10.Text = "Nature"
        '
        'lbl_gpdl
        '
        Me.lbl_gpdl.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gpdl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_gpdl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_gpdl.Location = New System.Drawing.Point(433, 15)
        Me.lbl_gpdl.Name = "lbl_gpdl"
        Me.lbl_gpdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_gpdl.Size = New System.Drawing.Size(91, 15)
        Me.lbl_gpdl.TabIndex = 93
        Me.lbl_gpdl.Text = "Appartient à un lot"
        '
        '_Label2_14
        '
        Me._Label2_14.BackColor = System.Drawing.Color.Transparent
        Me._Label2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_14, CType(14, Short))
        Me._Label2_14.Location = New System.Drawing.Point(782, 278)
        Me._Label2_14.Name = "_Label2_14"
        Me._Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_14.Size = New System.Drawing.Size(137, 25)
        Me._Label2_14.TabIndex = 45
        Me._Label2_14.Text = "Code local sans évaluation"
        Me._Label2_14.Visible = False
        '
        '_Label2_13
        '
        Me._Label2_13.BackColor = System.Drawing.Color.Transparent
        Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_13, CType(13, Short))
        Me._Label2_13.Location = New System.Drawing.Point(782, 240)
        Me._Label2_13.Name = "_Label2_13"
        Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_13.Size = New System.Drawing.Size(111, 25)
        Me._Label2_13.TabIndex = 44
        Me._Label2_13.Text = "Clé alpha no invariant"
        Me._Label2_13.Visible = False
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(785, 206)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(151, 15)
        Me._Label2_2.TabIndex = 41
        Me._Label2_2.Text = "Code direction"
        Me._Label2_2.Visible = False
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(274, 14)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(91, 15)
        Me._Label2_1.TabIndex = 39
        Me._Label2_1.Text = "Code trésorerie"
        '
        'lbl_Ccocif
        '
        Me.lbl_Ccocif.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ccocif.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Ccocif.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Ccocif.Location = New System.Drawing.Point(368, 46)
        Me.lbl_Ccocif.Name = "lbl_Ccocif"
        Me.lbl_Ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Ccocif.Size = New System.Drawing.Size(168, 15)
        Me.lbl_Ccocif.TabIndex = 38
        Me.lbl_Ccocif.Text = "Service de rattachement (SAGES)"
        Me.lbl_Ccocif.Visible = False
        '
        '_Label2_17
        '
        Me._Label2_17.BackColor = System.Drawing.Color.Transparent
        Me._Label2_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_17, CType(17, Short))
        Me._Label2_17.Location = New System.Drawing.Point(10, 298)
        Me._Label2_17.Name = "_Label2_17"
        Me._Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_17.Size = New System.Drawing.Size(76, 15)
        Me._Label2_17.TabIndex = 36
        Me._Label2_17.Text = "Code rivoli"
        '
        '_Label2_15
        '
        Me._Label2_15.BackColor = System.Drawing.Color.Transparent
        Me._Label2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_15, CType(15, Short))
        Me._Label2_15.Location = New System.Drawing.Point(124, 300)
        Me._Label2_15.Name = "_Label2_15"
        Me._Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_15.Size = New System.Drawing.Size(102, 15)
        Me._Label2_15.TabIndex = 35
        Me._Label2_15.Text = "Code voie MAJIC 2"
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.Transparent
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
        Me._Label2_5.Location = New System.Drawing.Point(212, 253)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(132, 13)
        Me._Label2_5.TabIndex = 32
        Me._Label2_5.Text = "Libellé de la voie"
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.Transparent
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
        Me._Label2_4.Location = New System.Drawing.Point(74, 253)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(50, 15)
        Me._Label2_4.TabIndex = 30
        Me._Label2_4.Text = "B/T/Q"
        '
        '_Label2_16
        '
        Me._Label2_16.BackColor = System.Drawing.Color.Transparent
        Me._Label2_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_16, CType(16, Short))
        Me._Label2_16.Location = New System.Drawing.Point(8, 253)
        Me._Label2_16.Name = "_Label2_16"
        Me._Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_16.Size = New System.Drawing.Size(59, 15)
        Me._Label2_16.TabIndex = 28
        Me._Label2_16.Text = "Numéro"
        '
        'lbl_dnbniv
        '
        Me.lbl_dnbniv.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dnbniv.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dnbniv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dnbniv.Location = New System.Drawing.Point(8, 201)
        Me.lbl_dnbniv.Name = "lbl_dnbniv"
        Me.lbl_dnbniv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dnbniv.Size = New System.Drawing.Size(95, 19)
        Me.lbl_dnbniv.TabIndex = 26
        Me.lbl_dnbniv.Text = "Nombre de niveau"
        '
        'lbl_jannat
        '
        Me.lbl_jannat.BackColor = System.Drawing.Color.Transparent
        Me.lbl_jannat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_jannat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_jannat.Location = New System.Drawing.Point(184, 200)
        Me.lbl_jannat.Name = "lbl_jannat"
        Me.lbl_jannat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_jannat.Size = New System.Drawing.Size(115, 15)
        Me.lbl_jannat.TabIndex = 24
        Me.lbl_jannat.Text = "Année de construction"
        '
        '_Label2_9
        '
        Me._Label2_9.BackColor = System.Drawing.Color.Transparent
        Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
        Me._Label2_9.Location = New System.Drawing.Point(340, 161)
        Me._Label2_9.Name = "_Label2_9"
        Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_9.Size = New System.Drawing.Size(52, 17)
        Me._Label2_9.TabIndex = 22
        Me._Label2_9.Text = "Niveau"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(190, 161)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(55, 17)
        Me._Label2_0.TabIndex = 20
        Me._Label2_0.Text = "Escalier"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(8, 161)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(73, 15)
        Me._Label1_0.TabIndex = 18
        Me._Label1_0.Text = "Bâtiment"
        '
        '_Label2_8
        '
        Me._Label2_8.BackColor = System.Drawing.Color.Transparent
        Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
        Me._Label2_8.Location = New System.Drawing.Point(499, 160)
        Me._Label2_8.Name = "_Label2_8"
        Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_8.Size = New System.Drawing.Size(39, 15)
        Me._Label2_8.TabIndex = 16
        Me._Label2_8.Text = "Local"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(11, 123)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(113, 15)
        Me._Label2_3.TabIndex = 14
        Me._Label2_3.Text = "Référence cadastrale"
        '
        '_Label2_11
        '
        Me._Label2_11.BackColor = System.Drawing.Color.Transparent
        Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_11, CType(11, Short))
        Me._Label2_11.Location = New System.Drawing.Point(775, 167)
        Me._Label2_11.Name = "_Label2_11"
        Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_11.Size = New System.Drawing.Size(67, 17)
        Me._Label2_11.TabIndex = 10
        Me._Label2_11.Text = "Type de local"
        Me._Label2_11.Visible = False
        '
        '_Label2_12
        '
        Me._Label2_12.BackColor = System.Drawing.Color.Transparent
        Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_12, CType(12, Short))
        Me._Label2_12.Location = New System.Drawing.Point(8, 43)
        Me._Label2_12.Name = "_Label2_12"
        Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_12.Size = New System.Drawing.Size(83, 15)
        Me._Label2_12.TabIndex = 8
        Me._Label2_12.Text = "Nature de local"
        '
        'lblDnubat
        '
        Me.lblDnubat.BackColor = System.Drawing.Color.Transparent
        Me.lblDnubat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDnubat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDnubat.Location = New System.Drawing.Point(9, 87)
        Me.lblDnubat.Name = "lblDnubat"
        Me.lblDnubat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDnubat.Size = New System.Drawing.Size(78, 12)
        Me.lblDnubat.TabIndex = 6
        Me.lblDnubat.Text = "N° invariant"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(8, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(71, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "N° compte propriétaire"
        '
        'toprev
        '
        Me.toprev.AcceptsReturn = True
        Me.toprev.BackColor = System.Drawing.SystemColors.Window
        Me.toprev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.toprev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.toprev.Location = New System.Drawing.Point(856, 440)
        Me.toprev.MaxLength = 0
        Me.toprev.Name = "toprev"
        Me.toprev.ReadOnly = True
        Me.toprev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.toprev.Size = New System.Drawing.Size(34, 20)
        Me.toprev.TabIndex = 106
        Me.toprev.TabStop = False
        Me.toprev.Visible = False
        '
        'dsrpar
        '
        Me.dsrpar.AcceptsReturn = True
        Me.dsrpar.BackColor = System.Drawing.SystemColors.Window
        Me.dsrpar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsrpar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsrpar.Location = New System.Drawing.Point(808, 440)
        Me.dsrpar.MaxLength = 0
        Me.dsrpar.Name = "dsrpar"
        Me.dsrpar.ReadOnly = True
        Me.dsrpar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsrpar.Size = New System.Drawing.Size(34, 20)
        Me.dsrpar.TabIndex = 104
        Me.dsrpar.TabStop = False
        Me.dsrpar.Visible = False
        '
        'tbInfo
        '
        Me.tbInfo.Location = New System.Drawing.Point(2, 23)
        Me.tbInfo.Name = "tbInfo"
        Me.tbInfo.OcxState = CType(resources.GetObject("tbInfo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.tbInfo.Size = New System.Drawing.Size(634, 23)
        Me.tbInfo.TabIndex = 2
        '
        'frmGene
        '
        Me.frmGene.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.frmGene.Controls.Add(Me.postel)
        Me.frmGene.Controls.Add(Me.top48a)
        Me.frmGene.Controls.Add(Me.cchpr)
        Me.frmGene.Controls.Add(Me.Text3)
        Me.frmGene.Controls.Add(Me.janloc)
        Me.frmGene.Controls.Add(Me.ccsloc)
        Me.frmGene.Controls.Add(Me.fburx)
        Me.frmGene.Controls.Add(Me.gimtom)
        Me.frmGene.Controls.Add(Me.dvltrt)
        Me.frmGene.Controls.Add(Me.dvltla)
        Me.frmGene.Controls.Add(Me.dnutbx)
        Me.frmGene.Controls.Add(Me.jdatcgl)
        Me.frmGene.Controls.Add(Me.dnatcg)
        Me.frmGene.Controls.Add(Me.dtaucf)
        Me.frmGene.Controls.Add(Me.gnexcf)
        Me.frmGene.Controls.Add(Me.dnupas)
        Me.frmGene.Controls.Add(Me.gtauom)
        Me.frmGene.Controls.Add(Me.dcomrd)
        Me.frmGene.Controls.Add(Me.dloy48a)
        Me.frmGene.Controls.Add(Me.cc48lc)
        Me.frmGene.Controls.Add(Me.dnufnl)
        Me.frmGene.Controls.Add(Me.ccoape)
        Me.frmGene.Controls.Add(Me.ccoplc)
        Me.frmGene.Controls.Add(Me.ccoeva)
        Me.frmGene.Controls.Add(Me.dnatlc)
        Me.frmGene.Controls.Add(Me.jdatat)
        Me.frmGene.Controls.Add(Me.lbl_postel)
        Me.frmGene.Controls.Add(Me._Label2_39)
        Me.frmGene.Controls.Add(Me.lbl_gimtom)
        Me.frmGene.Controls.Add(Me._Label2_41)
        Me.frmGene.Controls.Add(Me._Label2_40)
        Me.frmGene.Controls.Add(Me._Label2_36)
        Me.frmGene.Controls.Add(Me._Label2_37)
        Me.frmGene.Controls.Add(Me._Label2_38)
        Me.frmGene.Controls.Add(Me._Label2_25)
        Me.frmGene.Controls.Add(Me._Label2_7)
        Me.frmGene.Controls.Add(Me._Label2_34)
        Me.frmGene.Controls.Add(Me._Label2_32)
        Me.frmGene.Controls.Add(Me._Label2_35)
        Me.frmGene.Controls.Add(Me.lbl_dtaucf)
        Me.frmGene.Controls.Add(Me.lbl_gnexcf)
        Me.frmGene.Controls.Add(Me.lbl_dnupas)
        Me.frmGene.Controls.Add(Me.lbl_gtauom)
        Me.frmGene.Controls.Add(Me.lbl_dcomrd)
        Me.frmGene.Controls.Add(Me._Label2_29)
        Me.frmGene.Controls.Add(Me._Label2_28)
        Me.frmGene.Controls.Add(Me.lbl_dnufnl)
        Me.frmGene.Controls.Add(Me.lbl_ccoape)
        Me.frmGene.Controls.Add(Me._Label2_22)
        Me.frmGene.Controls.Add(Me._Label2_21)
        Me.frmGene.Controls.Add(Me._Label2_20)
        Me.frmGene.Controls.Add(Me.lbl_jdatat)
        Me.frmGene.Controls.Add(Me.ShapeContainer2)
        Me.frmGene.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmGene.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGene.Location = New System.Drawing.Point(3, 45)
        Me.frmGene.Name = "frmGene"
        Me.frmGene.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGene.Size = New System.Drawing.Size(678, 620)
        Me.frmGene.TabIndex = 46
        '
        'postel
        '
        Me.postel.AcceptsReturn = True
        Me.postel.BackColor = System.Drawing.SystemColors.Window
        Me.postel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.postel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.postel.Location = New System.Drawing.Point(330, 156)
        Me.postel.MaxLength = 0
        Me.postel.Name = "postel"
        Me.postel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.postel.Size = New System.Drawing.Size(287, 20)
        Me.postel.TabIndex = 99
        '
        'top48a
        '
        Me.top48a.AcceptsReturn = True
        Me.top48a.BackColor = System.Drawing.SystemColors.Window
        Me.top48a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.top48a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.top48a.Location = New System.Drawing.Point(328, 105)
        Me.top48a.MaxLength = 0
        Me.top48a.Name = "top48a"
        Me.top48a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.top48a.Size = New System.Drawing.Size(290, 20)
        Me.top48a.TabIndex = 97
        '
        'cchpr
        '
        Me.cchpr.AcceptsReturn = True
        Me.cchpr.BackColor = System.Drawing.SystemColors.Window
        Me.cchpr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cchpr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cchpr.Location = New System.Drawing.Point(485, 523)
        Me.cchpr.MaxLength = 0
        Me.cchpr.Name = "cchpr"
        Me.cchpr.ReadOnly = True
        Me.cchpr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cchpr.Size = New System.Drawing.Size(102, 20)
        Me.cchpr.TabIndex = 94
        Me.cchpr.TabStop = False
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(284, 525)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(77, 20)
        Me.Text3.TabIndex = 90
        Me.Text3.TabStop = False
        '
        'janloc
        '
        Me.janloc.AcceptsReturn = True
        Me.janloc.BackColor = System.Drawing.SystemColors.Window
        Me.janloc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.janloc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.janloc.Location = New System.Drawing.Point(410, 527)
        Me.janloc.MaxLength = 0
        Me.janloc.Name = "janloc"
        Me.janloc.ReadOnly = True
        Me.janloc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.janloc.Size = New System.Drawing.Size(41, 20)
        Me.janloc.TabIndex = 86
        Me.janloc.TabStop = False
        '
        'ccsloc
        '
        Me.ccsloc.AcceptsReturn = True
        Me.ccsloc.BackColor = System.Drawing.SystemColors.Window
        Me.ccsloc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccsloc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccsloc.Location = New System.Drawing.Point(375, 565)
        Me.ccsloc.MaxLength = 0
        Me.ccsloc.Name = "ccsloc"
        Me.ccsloc.ReadOnly = True
        Me.ccsloc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccsloc.Size = New System.Drawing.Size(92, 20)
        Me.ccsloc.TabIndex = 85
        Me.ccsloc.TabStop = False
        '
        'fburx
        '
        Me.fburx.AcceptsReturn = True
        Me.fburx.BackColor = System.Drawing.SystemColors.Window
        Me.fburx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fburx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fburx.Location = New System.Drawing.Point(281, 562)
        Me.fburx.MaxLength = 0
        Me.fburx.Name = "fburx"
        Me.fburx.ReadOnly = True
        Me.fburx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fburx.Size = New System.Drawing.Size(66, 20)
        Me.fburx.TabIndex = 84
        Me.fburx.TabStop = False
        '
        'gimtom
        '
        Me.gimtom.AcceptsReturn = True
        Me.gimtom.BackColor = System.Drawing.SystemColors.Window
        Me.gimtom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gimtom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gimtom.Location = New System.Drawing.Point(169, 241)
        Me.gimtom.MaxLength = 0
        Me.gimtom.Name = "gimtom"
        Me.gimtom.ReadOnly = True
        Me.gimtom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gimtom.Size = New System.Drawing.Size(145, 20)
        Me.gimtom.TabIndex = 83
        Me.gimtom.TabStop = False
        '
        'dvltrt
        '
        Me.dvltrt.AcceptsReturn = True
        Me.dvltrt.BackColor = System.Drawing.SystemColors.Window
        Me.dvltrt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvltrt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvltrt.Location = New System.Drawing.Point(525, 13)
        Me.dvltrt.MaxLength = 0
        Me.dvltrt.Name = "dvltrt"
        Me.dvltrt.ReadOnly = True
        Me.dvltrt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvltrt.Size = New System.Drawing.Size(98, 20)
        Me.dvltrt.TabIndex = 80
        Me.dvltrt.TabStop = False
        Me.dvltrt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dvltla
        '
        Me.dvltla.AcceptsReturn = True
        Me.dvltla.BackColor = System.Drawing.SystemColors.Window
        Me.dvltla.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvltla.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvltla.Location = New System.Drawing.Point(485, 568)
        Me.dvltla.MaxLength = 0
        Me.dvltla.Name = "dvltla"
        Me.dvltla.ReadOnly = True
        Me.dvltla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvltla.Size = New System.Drawing.Size(104, 20)
        Me.dvltla.TabIndex = 79
        Me.dvltla.TabStop = False
        '
        'dnutbx
        '
        Me.dnutbx.AcceptsReturn = True
        Me.dnutbx.BackColor = System.Drawing.SystemColors.Window
        Me.dnutbx.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnutbx.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnutbx.Location = New System.Drawing.Point(377, 490)
        Me.dnutbx.MaxLength = 0
        Me.dnutbx.Name = "dnutbx"
        Me.dnutbx.ReadOnly = True
        Me.dnutbx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnutbx.Size = New System.Drawing.Size(77, 20)
        Me.dnutbx.TabIndex = 72
        Me.dnutbx.TabStop = False
        '
        'jdatcgl
        '
        Me.jdatcgl.AcceptsReturn = True
        Me.jdatcgl.BackColor = System.Drawing.SystemColors.Window
        Me.jdatcgl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.jdatcgl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.jdatcgl.Location = New System.Drawing.Point(283, 491)
        Me.jdatcgl.MaxLength = 0
        Me.jdatcgl.Name = "jdatcgl"
        Me.jdatcgl.ReadOnly = True
        Me.jdatcgl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jdatcgl.Size = New System.Drawing.Size(77, 20)
        Me.jdatcgl.TabIndex = 71
        Me.jdatcgl.TabStop = False
        '
        'dnatcg
        '
        Me.dnatcg.AcceptsReturn = True
        Me.dnatcg.BackColor = System.Drawing.SystemColors.Window
        Me.dnatcg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnatcg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnatcg.Location = New System.Drawing.Point(494, 490)
        Me.dnatcg.MaxLength = 0
        Me.dnatcg.Name = "dnatcg"
        Me.dnatcg.ReadOnly = True
        Me.dnatcg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnatcg.Size = New System.Drawing.Size(77, 20)
        Me.dnatcg.TabIndex = 70
        Me.dnatcg.TabStop = False
        '
        'dtaucf
        '
        Me.dtaucf.AcceptsReturn = True
        Me.dtaucf.BackColor = System.Drawing.SystemColors.Window
        Me.dtaucf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtaucf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dtaucf.Location = New System.Drawing.Point(10, 321)
        Me.dtaucf.MaxLength = 0
        Me.dtaucf.Name = "dtaucf"
        Me.dtaucf.ReadOnly = True
        Me.dtaucf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtaucf.Size = New System.Drawing.Size(77, 20)
        Me.dtaucf.TabIndex = 69
        Me.dtaucf.TabStop = False
        Me.dtaucf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gnexcf
        '
        Me.gnexcf.AcceptsReturn = True
        Me.gnexcf.BackColor = System.Drawing.SystemColors.Window
        Me.gnexcf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gnexcf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gnexcf.Location = New System.Drawing.Point(195, 323)
        Me.gnexcf.MaxLength = 0
        Me.gnexcf.Name = "gnexcf"
        Me.gnexcf.ReadOnly = True
        Me.gnexcf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gnexcf.Size = New System.Drawing.Size(77, 20)
        Me.gnexcf.TabIndex = 68
        Me.gnexcf.TabStop = False
        '
        'dnupas
        '
        Me.dnupas.AcceptsReturn = True
        Me.dnupas.BackColor = System.Drawing.SystemColors.Window
        Me.dnupas.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupas.Location = New System.Drawing.Point(174, 109)
        Me.dnupas.MaxLength = 0
        Me.dnupas.Name = "dnupas"
        Me.dnupas.ReadOnly = True
        Me.dnupas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupas.Size = New System.Drawing.Size(77, 20)
        Me.dnupas.TabIndex = 67
        Me.dnupas.TabStop = False
        '
        'gtauom
        '
        Me.gtauom.AcceptsReturn = True
        Me.gtauom.BackColor = System.Drawing.SystemColors.Window
        Me.gtauom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gtauom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gtauom.Location = New System.Drawing.Point(169, 214)
        Me.gtauom.MaxLength = 0
        Me.gtauom.Name = "gtauom"
        Me.gtauom.ReadOnly = True
        Me.gtauom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gtauom.Size = New System.Drawing.Size(145, 20)
        Me.gtauom.TabIndex = 64
        Me.gtauom.TabStop = False
        '
        'dcomrd
        '
        Me.dcomrd.AcceptsReturn = True
        Me.dcomrd.BackColor = System.Drawing.SystemColors.Window
        Me.dcomrd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcomrd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcomrd.Location = New System.Drawing.Point(169, 267)
        Me.dcomrd.MaxLength = 0
        Me.dcomrd.Name = "dcomrd"
        Me.dcomrd.ReadOnly = True
        Me.dcomrd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcomrd.Size = New System.Drawing.Size(145, 20)
        Me.dcomrd.TabIndex = 63
        Me.dcomrd.TabStop = False
        '
        'dloy48a
        '
        Me.dloy48a.AcceptsReturn = True
        Me.dloy48a.BackColor = System.Drawing.SystemColors.Window
        Me.dloy48a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dloy48a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dloy48a.Location = New System.Drawing.Point(455, 66)
        Me.dloy48a.MaxLength = 0
        Me.dloy48a.Name = "dloy48a"
        Me.dloy48a.ReadOnly = True
        Me.dloy48a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dloy48a.Size = New System.Drawing.Size(83, 20)
        Me.dloy48a.TabIndex = 60
        Me.dloy48a.TabStop = False
        Me.dloy48a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cc48lc
        '
        Me.cc48lc.AcceptsReturn = True
        Me.cc48lc.BackColor = System.Drawing.SystemColors.Window
        Me.cc48lc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cc48lc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cc48lc.Location = New System.Drawing.Point(328, 64)
        Me.cc48lc.MaxLength = 0
        Me.cc48lc.Name = "cc48lc"
        Me.cc48lc.ReadOnly = True
        Me.cc48lc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cc48lc.Size = New System.Drawing.Size(51, 20)
        Me.cc48lc.TabIndex = 59
        Me.cc48lc.TabStop = False
        '
        'dnufnl
        '
        Me.dnufnl.AcceptsReturn = True
        Me.dnufnl.BackColor = System.Drawing.SystemColors.Window
        Me.dnufnl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnufnl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnufnl.Location = New System.Drawing.Point(9, 171)
        Me.dnufnl.MaxLength = 0
        Me.dnufnl.Name = "dnufnl"
        Me.dnufnl.ReadOnly = True
        Me.dnufnl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnufnl.Size = New System.Drawing.Size(75, 20)
        Me.dnufnl.TabIndex = 57
        Me.dnufnl.TabStop = False
        '
        'ccoape
        '
        Me.ccoape.AcceptsReturn = True
        Me.ccoape.BackColor = System.Drawing.SystemColors.Window
        Me.ccoape.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoape.Location = New System.Drawing.Point(177, 171)
        Me.ccoape.MaxLength = 0
        Me.ccoape.Name = "ccoape"
        Me.ccoape.ReadOnly = True
        Me.ccoape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoape.Size = New System.Drawing.Size(41, 20)
        Me.ccoape.TabIndex = 55
        Me.ccoape.TabStop = False
        Me.ccoape.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccoplc
        '
        Me.ccoplc.AcceptsReturn = True
        Me.ccoplc.BackColor = System.Drawing.SystemColors.Window
        Me.ccoplc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoplc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoplc.Location = New System.Drawing.Point(8, 66)
        Me.ccoplc.MaxLength = 0
        Me.ccoplc.Name = "ccoplc"
        Me.ccoplc.ReadOnly = True
        Me.ccoplc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoplc.Size = New System.Drawing.Size(301, 20)
        Me.ccoplc.TabIndex = 53
        Me.ccoplc.TabStop = False
        '
        'ccoeva
        '
        Me.ccoeva.AcceptsReturn = True
        Me.ccoeva.BackColor = System.Drawing.SystemColors.Window
        Me.ccoeva.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoeva.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoeva.Location = New System.Drawing.Point(8, 27)
        Me.ccoeva.MaxLength = 0
        Me.ccoeva.Name = "ccoeva"
        Me.ccoeva.ReadOnly = True
        Me.ccoeva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoeva.Size = New System.Drawing.Size(301, 20)
        Me.ccoeva.TabIndex = 51
        Me.ccoeva.TabStop = False
        '
        'dnatlc
        '
        Me.dnatlc.AcceptsReturn = True
        Me.dnatlc.BackColor = System.Drawing.SystemColors.Window
        Me.dnatlc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnatlc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnatlc.Location = New System.Drawing.Point(277, 599)
        Me.dnatlc.MaxLength = 0
        Me.dnatlc.Name = "dnatlc"
        Me.dnatlc.ReadOnly = True
        Me.dnatlc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnatlc.Size = New System.Drawing.Size(301, 20)
        Me.dnatlc.TabIndex = 49
        Me.dnatlc.TabStop = False
        '
        'jdatat
        '
        Me.jdatat.AcceptsReturn = True
        Me.jdatat.BackColor = System.Drawing.SystemColors.Window
        Me.jdatat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.jdatat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.jdatat.Location = New System.Drawing.Point(8, 103)
        Me.jdatat.MaxLength = 0
        Me.jdatat.Name = "jdatat"
        Me.jdatat.ReadOnly = True
        Me.jdatat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jdatat.Size = New System.Drawing.Size(78, 20)
        Me.jdatat.TabIndex = 47
        Me.jdatat.TabStop = False
        '
        'lbl_postel
        '
        Me.lbl_postel.BackColor = System.Drawing.Color.Transparent
        Me.lbl_postel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_postel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_postel.Location = New System.Drawing.Point(332, 137)
        Me.lbl_postel.Name = "lbl_postel"
        Me.lbl_postel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_postel.Size = New System.Drawing.Size(179, 17)
        Me.lbl_postel.TabIndex = 100
        Me.lbl_postel.Text = "Appartenance à Poste / Télécom"
        '
        '_Label2_39
        '
        Me._Label2_39.BackColor = System.Drawing.Color.Transparent
        Me._Label2_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_39, CType(39, Short))
        Me._Label2_39.Location = New System.Drawing.Point(328, 89)
        Me._Label2_39.Name = "_Label2_39"
        Me._Label2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_39.Size = New System.Drawing.Size(179, 17)
        Me._Label2_39.TabIndex = 98
        Me._Label2_39.Text = "La base de la taxation est assise sur :"
        '
        'lbl_gimtom
        '
        Me.lbl_gimtom.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gimtom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_gimtom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_gimtom.Location = New System.Drawing.Point(11, 246)
        Me.lbl_gimtom.Name = "lbl_gimtom"
        Me.lbl_gimtom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_gimtom.Size = New System.Drawing.Size(173, 18)
        Me.lbl_gimtom.TabIndex = 96
        Me.lbl_gimtom.Text = "Motif d'exonération"
        '
        '_Label2_41
        '
        Me._Label2_41.BackColor = System.Drawing.Color.Transparent
        Me._Label2_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_41, CType(41, Short))
        Me._Label2_41.Location = New System.Drawing.Point(486, 509)
        Me._Label2_41.Name = "_Label2_41"
        Me._Label2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_41.Size = New System.Drawing.Size(99, 15)
        Me._Label2_41.TabIndex = 95
        Me._Label2_41.Text = "Mutation propriétaire"
        '
        '_Label2_40
        '
        Me._Label2_40.BackColor = System.Drawing.Color.Transparent
        Me._Label2_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_40, CType(40, Short))
        Me._Label2_40.Location = New System.Drawing.Point(284, 511)
        Me._Label2_40.Name = "_Label2_40"
        Me._Label2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_40.Size = New System.Drawing.Size(131, 22)
        Me._Label2_40.TabIndex = 91
        Me._Label2_40.Text = "Appartient HLM ou SEM"
        '
        '_Label2_36
        '
        Me._Label2_36.BackColor = System.Drawing.Color.Transparent
        Me._Label2_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_36, CType(36, Short))
        Me._Label2_36.Location = New System.Drawing.Point(406, 511)
        Me._Label2_36.Name = "_Label2_36"
        Me._Label2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_36.Size = New System.Drawing.Size(73, 22)
        Me._Label2_36.TabIndex = 89
        Me._Label2_36.Text = "Année création"
        '
        '_Label2_37
        '
        Me._Label2_37.BackColor = System.Drawing.Color.Transparent
        Me._Label2_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_37, CType(37, Short))
        Me._Label2_37.Location = New System.Drawing.Point(368, 547)
        Me._Label2_37.Name = "_Label2_37"
        Me._Label2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_37.Size = New System.Drawing.Size(118, 18)
        Me._Label2_37.TabIndex = 88
        Me._Label2_37.Text = "Cause création du local"
        '
        '_Label2_38
        '
        Me._Label2_38.BackColor = System.Drawing.Color.Transparent
        Me._Label2_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_38, CType(38, Short))
        Me._Label2_38.Location = New System.Drawing.Point(281, 546)
        Me._Label2_38.Name = "_Label2_38"
        Me._Label2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_38.Size = New System.Drawing.Size(89, 18)
        Me._Label2_38.TabIndex = 87
        Me._Label2_38.Text = "Présence bureaux"
        '
        '_Label2_25
        '
        Me._Label2_25.BackColor = System.Drawing.Color.Transparent
        Me._Label2_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_25, CType(25, Short))
        Me._Label2_25.Location = New System.Drawing.Point(326, 16)
        Me._Label2_25.Name = "_Label2_25"
        Me._Label2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_25.Size = New System.Drawing.Size(195, 17)
        Me._Label2_25.TabIndex = 82
        Me._Label2_25.Text = "Valeur locative 70 totale retenue "
        '
        '_Label2_7
        '
        Me._Label2_7.BackColor = System.Drawing.Color.Transparent
        Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
        Me._Label2_7.Location = New System.Drawing.Point(487, 544)
        Me._Label2_7.Name = "_Label2_7"
        Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_7.Size = New System.Drawing.Size(83, 27)
        Me._Label2_7.TabIndex = 81
        Me._Label2_7.Text = "VL totale du local actualisée"
        '
        '_Label2_34
        '
        Me._Label2_34.BackColor = System.Drawing.Color.Transparent
        Me._Label2_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_34, CType(34, Short))
        Me._Label2_34.Location = New System.Drawing.Point(379, 464)
        Me._Label2_34.Name = "_Label2_34"
        Me._Label2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_34.Size = New System.Drawing.Size(109, 25)
        Me._Label2_34.TabIndex = 78
        Me._Label2_34.Text = "N° gestionnaire déclarant taxe bureaux :"
        '
        '_Label2_32
        '
        Me._Label2_32.BackColor = System.Drawing.Color.Transparent
        Me._Label2_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_32, CType(32, Short))
        Me._Label2_32.Location = New System.Drawing.Point(283, 464)
        Me._Label2_32.Name = "_Label2_32"
        Me._Label2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_32.Size = New System.Drawing.Size(98, 28)
        Me._Label2_32.TabIndex = 77
        Me._Label2_32.Text = "Date constatation changement"
        '
        '_Label2_35
        '
        Me._Label2_35.BackColor = System.Drawing.Color.Transparent
        Me._Label2_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_35, CType(35, Short))
        Me._Label2_35.Location = New System.Drawing.Point(493, 464)
        Me._Label2_35.Name = "_Label2_35"
        Me._Label2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_35.Size = New System.Drawing.Size(119, 27)
        Me._Label2_35.TabIndex = 76
        Me._Label2_35.Text = "Code nature du changement évaluation"
        '
        'lbl_dtaucf
        '
        Me.lbl_dtaucf.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dtaucf.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dtaucf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dtaucf.Location = New System.Drawing.Point(8, 303)
        Me.lbl_dtaucf.Name = "lbl_dtaucf"
        Me.lbl_dtaucf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dtaucf.Size = New System.Drawing.Size(73, 17)
        Me.lbl_dtaucf.TabIndex = 75
        Me.lbl_dtaucf.Text = "Taux EXO ECF"
        '
        'lbl_gnexcf
        '
        Me.lbl_gnexcf.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gnexcf.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_gnexcf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_gnexcf.Location = New System.Drawing.Point(194, 304)
        Me.lbl_gnexcf.Name = "lbl_gnexcf"
        Me.lbl_gnexcf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_gnexcf.Size = New System.Drawing.Size(107, 16)
        Me.lbl_gnexcf.TabIndex = 74
        Me.lbl_gnexcf.Text = "Code nature EXO ECF"
        '
        'lbl_dnupas
        '
        Me.lbl_dnupas.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dnupas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dnupas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dnupas.Location = New System.Drawing.Point(175, 88)
        Me.lbl_dnupas.Name = "lbl_dnupas"
        Me.lbl_dnupas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dnupas.Size = New System.Drawing.Size(108, 17)
        Me.lbl_dnupas.TabIndex = 73
        Me.lbl_dnupas.Text = "No passerelle TH/TP"
        '
        'lbl_gtauom
        '
        Me.lbl_gtauom.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gtauom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_gtauom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_gtauom.Location = New System.Drawing.Point(9, 214)
        Me.lbl_gtauom.Name = "lbl_gtauom"
        Me.lbl_gtauom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_gtauom.Size = New System.Drawing.Size(186, 27)
        Me.lbl_gtauom.TabIndex = 66
        Me.lbl_gtauom.Text = "Zone de ramassage des ordures ménagères"
        '
        'lbl_dcomrd
        '
        Me.lbl_dcomrd.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dcomrd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dcomrd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dcomrd.Location = New System.Drawing.Point(10, 272)
        Me.lbl_dcomrd.Name = "lbl_dcomrd"
        Me.lbl_dcomrd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dcomrd.Size = New System.Drawing.Size(173, 18)
        Me.lbl_dcomrd.TabIndex = 65
        Me.lbl_dcomrd.Text = "Coefficient de réduction sur TOM"
        '
        '_Label2_29
        '
        Me._Label2_29.BackColor = System.Drawing.Color.Transparent
        Me._Label2_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_29, CType(29, Short))
        Me._Label2_29.Location = New System.Drawing.Point(454, 47)
        Me._Label2_29.Name = "_Label2_29"
        Me._Label2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_29.Size = New System.Drawing.Size(169, 20)
        Me._Label2_29.TabIndex = 62
        Me._Label2_29.Text = "Loyer de 48 en valeur de l'année"
        '
        '_Label2_28
        '
        Me._Label2_28.BackColor = System.Drawing.Color.Transparent
        Me._Label2_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_28, CType(28, Short))
        Me._Label2_28.Location = New System.Drawing.Point(327, 47)
        Me._Label2_28.Name = "_Label2_28"
        Me._Label2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_28.Size = New System.Drawing.Size(127, 15)
        Me._Label2_28.TabIndex = 61
        Me._Label2_28.Text = "Catégorie de loi de 48"
        '
        'lbl_dnufnl
        '
        Me.lbl_dnufnl.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dnufnl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dnufnl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dnufnl.Location = New System.Drawing.Point(6, 137)
        Me.lbl_dnufnl.Name = "lbl_dnufnl"
        Me.lbl_dnufnl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dnufnl.Size = New System.Drawing.Size(114, 33)
        Me.lbl_dnufnl.TabIndex = 58
        Me.lbl_dnufnl.Text = "Compte communal de fonctionnaire logé"
        '
        'lbl_ccoape
        '
        Me.lbl_ccoape.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ccoape.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_ccoape.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ccoape.Location = New System.Drawing.Point(174, 137)
        Me.lbl_ccoape.Name = "lbl_ccoape"
        Me.lbl_ccoape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_ccoape.Size = New System.Drawing.Size(105, 31)
        Me.lbl_ccoape.TabIndex = 56
        Me.lbl_ccoape.Text = "Code NAF (locaux professionnels)"
        '
        '_Label2_22
        '
        Me._Label2_22.BackColor = System.Drawing.Color.Transparent
        Me._Label2_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_22, CType(22, Short))
        Me._Label2_22.Location = New System.Drawing.Point(8, 51)
        Me._Label2_22.Name = "_Label2_22"
        Me._Label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_22.Size = New System.Drawing.Size(175, 13)
        Me._Label2_22.TabIndex = 54
        Me._Label2_22.Text = "Construction particulière"
        '
        '_Label2_21
        '
        Me._Label2_21.BackColor = System.Drawing.Color.Transparent
        Me._Label2_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_21, CType(21, Short))
        Me._Label2_21.Location = New System.Drawing.Point(8, 10)
        Me._Label2_21.Name = "_Label2_21"
        Me._Label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_21.Size = New System.Drawing.Size(160, 17)
        Me._Label2_21.TabIndex = 52
        Me._Label2_21.Text = "Méthode d'évaluation"
        '
        '_Label2_20
        '
        Me._Label2_20.BackColor = System.Drawing.Color.Transparent
        Me._Label2_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_20, CType(20, Short))
        Me._Label2_20.Location = New System.Drawing.Point(278, 582)
        Me._Label2_20.Name = "_Label2_20"
        Me._Label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_20.Size = New System.Drawing.Size(105, 17)
        Me._Label2_20.TabIndex = 50
        Me._Label2_20.Text = "Nature d'occupation"
        '
        'lbl_jdatat
        '
        Me.lbl_jdatat.BackColor = System.Drawing.Color.Transparent
        Me.lbl_jdatat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_jdatat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_jdatat.Location = New System.Drawing.Point(8, 88)
        Me.lbl_jdatat.Name = "lbl_jdatat"
        Me.lbl_jdatat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_jdatat.Size = New System.Drawing.Size(90, 15)
        Me.lbl_jdatat.TabIndex = 48
        Me.lbl_jdatat.Text = "Acte de mutation"
        '
        '_Label2_10
        '
        Me._Label2_10.BackColor = System.Drawing.Color.Transparent
        Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
        Me._Label2_10.Location = New System.Drawing.Point(848, 416)
        Me._Label2_10.Name = "_Label2_10"
        Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_10.Size = New System.Drawing.Size(67, 17)
        Me._Label2_10.TabIndex = 107
        Me._Label2_10.Text = "TopRev"
        Me._Label2_10.Visible = False
        '
        '_Label2_6
        '
        Me._Label2_6.BackColor = System.Drawing.Color.Transparent
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
        Me._Label2_6.Location = New System.Drawing.Point(800, 416)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(67, 17)
        Me._Label2_6.TabIndex = 105
        Me._Label2_6.Text = "série rôle"
        Me._Label2_6.Visible = False
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(2, 3)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(637, 19)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "LOCAL"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1093, 670)
        Me.Controls.Add(Me.ccoifp)
        Me.Controls.Add(Me.frmInfo)
        Me.Controls.Add(Me.toprev)
        Me.Controls.Add(Me.dsrpar)
        Me.Controls.Add(Me.tbInfo)
        Me.Controls.Add(Me.frmGene)
        Me.Controls.Add(Me._Label2_10)
        Me.Controls.Add(Me._Label2_6)
        Me.Controls.Add(Me.lblTitre)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBati"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.frmInfo.ResumeLayout(False)
        Me.frmInfo.PerformLayout()
        CType(Me.tbInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmGene.ResumeLayout(False)
        Me.frmGene.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
