Partial Class frmCommuneAgregatTH
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.lbl_Surface = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.totbitsea = New System.Windows.Forms.TextBox
		Me.totctsea = New System.Windows.Forms.TextBox
		Me.totbitse = New System.Windows.Forms.TextBox
		Me.totctse2 = New System.Windows.Forms.TextBox
		Me.totPlaft = New System.Windows.Forms.TextBox
		Me.paslissagetse = New System.Windows.Forms.TextBox
		Me.paslissageic = New System.Windows.Forms.TextBox
		Me.paslissagesynd = New System.Windows.Forms.TextBox
		Me.paslissagecne = New System.Windows.Forms.TextBox
		Me.paslissagegp = New System.Windows.Forms.TextBox
		Me.paslissagegemapi = New System.Windows.Forms.TextBox
		Me.totexorefth = New System.Windows.Forms.TextBox
		Me.libgemapi = New System.Windows.Forms.TextBox
		Me.totcgemapithlv = New System.Windows.Forms.TextBox
		Me.totbgemapithlv = New System.Windows.Forms.TextBox
		Me.totFrais = New System.Windows.Forms.TextBox
		Me.totcgemapi = New System.Windows.Forms.TextBox
		Me.totbgemapi = New System.Windows.Forms.TextBox
		Me.codorigthlv = New System.Windows.Forms.TextBox
		Me.totbicthlv = New System.Windows.Forms.TextBox
		Me.totcicthlv = New System.Windows.Forms.TextBox
		Me.totBTSEgp = New System.Windows.Forms.TextBox
		Me.totCTSEgp = New System.Windows.Forms.TextBox
		Me.totprelev15 = New System.Windows.Forms.TextBox
		Me.totcsyndthlv = New System.Windows.Forms.TextBox
		Me.totbsyndthlv = New System.Windows.Forms.TextBox
		Me.totMERthlv = New System.Windows.Forms.TextBox
		Me.totfraisthlv = New System.Windows.Forms.TextBox
		Me.cotistotalthlv = New System.Windows.Forms.TextBox
		Me.totccnethlv = New System.Windows.Forms.TextBox
		Me.totbcnethlv = New System.Windows.Forms.TextBox
		Me.TotPrelevthlv = New System.Windows.Forms.TextBox
		Me.totCTSEn = New System.Windows.Forms.TextBox
		Me.totBTSEn = New System.Windows.Forms.TextBox
		Me.totDEGred = New System.Windows.Forms.TextBox
		Me.totMerRed = New System.Windows.Forms.TextBox
		Me.ifp = New System.Windows.Forms.TextBox
		Me.libcom = New System.Windows.Forms.TextBox
		Me.ccocom = New System.Windows.Forms.TextBox
		Me.libInterCo = New System.Windows.Forms.TextBox
		Me.libdir = New System.Windows.Forms.TextBox
		Me.ccodep = New System.Windows.Forms.TextBox
		Me.label11 = New System.Windows.Forms.TextBox
		Me.typtrait = New System.Windows.Forms.TextBox
		Me.numgrp = New System.Windows.Forms.TextBox
		Me.typgrp = New System.Windows.Forms.TextBox
		Me.text3 = New System.Windows.Forms.TextBox
		Me.ccodir = New System.Windows.Forms.TextBox
		Me.AnneeTrait = New System.Windows.Forms.TextBox
		Me.dtmajo1 = New System.Windows.Forms.TextBox
		Me.dtrecouv1 = New System.Windows.Forms.TextBox
		Me.numrol1 = New System.Windows.Forms.TextBox
		Me.numrol2 = New System.Windows.Forms.TextBox
		Me.dtrecouv2 = New System.Windows.Forms.TextBox
		Me.dtmajo2 = New System.Windows.Forms.TextBox
		Me.TotPrelev = New System.Windows.Forms.TextBox
		Me.totBCne = New System.Windows.Forms.TextBox
		Me.totCCne = New System.Windows.Forms.TextBox
		Me.totBSynd = New System.Windows.Forms.TextBox
		Me.totCSynd = New System.Windows.Forms.TextBox
		Me.totBIC = New System.Windows.Forms.TextBox
		Me.totCIC = New System.Windows.Forms.TextBox
		Me.totBDept = New System.Windows.Forms.TextBox
		Me.totCDept = New System.Windows.Forms.TextBox
		Me.totBTSE = New System.Windows.Forms.TextBox
		Me.totCTSE = New System.Windows.Forms.TextBox
		Me.totDegMUG = New System.Windows.Forms.TextBox
		Me.totNV = New System.Windows.Forms.TextBox
		Me.cotistotal = New System.Windows.Forms.TextBox
		Me.totmths = New System.Windows.Forms.TextBox
		Me.totMER = New System.Windows.Forms.TextBox
		Me._Label1_39 = New System.Windows.Forms.Label
		Me._Label1_38 = New System.Windows.Forms.Label
		Me._Label1_17 = New System.Windows.Forms.Label
		Me._Label1_37 = New System.Windows.Forms.Label
		Me._Label1_36 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label1_20 = New System.Windows.Forms.Label
		Me._Label1_34 = New System.Windows.Forms.Label
		Me._Label1_16 = New System.Windows.Forms.Label
		Me._Label1_33 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me._Label1_19 = New System.Windows.Forms.Label
		Me._Label1_14 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me.lbl_Label1 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._Label1_30 = New System.Windows.Forms.Label
		Me._Label1_28 = New System.Windows.Forms.Label
		Me._Label1_27 = New System.Windows.Forms.Label
		Me._Label1_26 = New System.Windows.Forms.Label
		Me._Label1_24 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Label1_29 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me.lbl_totDEGred = New System.Windows.Forms.Label
		Me.lbl_totMerRed = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me.lbllibcom = New System.Windows.Forms.Label
		Me.lblccocom = New System.Windows.Forms.Label
		Me.lblLiccollec = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label9_0 = New System.Windows.Forms.Label
		Me.lbltyptrait = New System.Windows.Forms.Label
		Me.lbltypgrp = New System.Windows.Forms.Label
		Me._Label10_0 = New System.Windows.Forms.Label
		Me.lblccodir = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me.lbldmajo = New System.Windows.Forms.Label
		Me.lbldmer = New System.Windows.Forms.Label
		Me.lblnumrol = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._Label1_18 = New System.Windows.Forms.Label
		Me._Label1_22 = New System.Windows.Forms.Label
		Me._Label1_23 = New System.Windows.Forms.Label
		Me._Label1_25 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_21 = New System.Windows.Forms.Label
		Me._Label1_31 = New System.Windows.Forms.Label
		Me._Label1_32 = New System.Windows.Forms.Label
		Me._Label1_35 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label10 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1, Me._Surface_3, Me.lbl_Surface, Me._Surface_4, Me._Surface_2})
		Me.ShapeContainer1.Size = New System.Drawing.Size(1032, 855)
		Me.ShapeContainer1.TabIndex = 135
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		Me._Surface_0.Location = New System.Drawing.Point(8, 516)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(628, 61)
		'
		'_Surface_1
		'
		Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_1.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
		Me._Surface_1.Location = New System.Drawing.Point(8, 583)
		Me._Surface_1.Name = "_Surface_1"
		Me._Surface_1.Size = New System.Drawing.Size(628, 106)
		'
		'_Surface_3
		'
		Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_3.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
		Me._Surface_3.Location = New System.Drawing.Point(1, 20)
		Me._Surface_3.Name = "_Surface_3"
		Me._Surface_3.Size = New System.Drawing.Size(658, 25)
		'
		'lbl_Surface
		'
		Me.lbl_Surface.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.lbl_Surface.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me.lbl_Surface.BorderColor = System.Drawing.SystemColors.WindowText
		Me.lbl_Surface.FillColor = System.Drawing.Color.Black
		Me.lbl_Surface.Location = New System.Drawing.Point(8, 416)
		Me.lbl_Surface.Name = "lbl_Surface"
		Me.lbl_Surface.Size = New System.Drawing.Size(628, 42)
		Me.lbl_Surface.Visible = False
		'
		'_Surface_4
		'
		Me._Surface_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_4.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_4.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_4, CType(4, Short))
		Me._Surface_4.Location = New System.Drawing.Point(0, 272)
		Me._Surface_4.Name = "_Surface_4"
		Me._Surface_4.Size = New System.Drawing.Size(658, 86)
		'
		'totbitsea
		'
		Me.totbitsea.AcceptsReturn = True
		Me.totbitsea.BackColor = System.Drawing.SystemColors.Window
		Me.totbitsea.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totbitsea.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totbitsea.Location = New System.Drawing.Point(447, 360)
		Me.totbitsea.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totbitsea.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totbitsea.MaxLength = 0
		Me.totbitsea.Name = "totbitsea"
		Me.totbitsea.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totbitsea.Size = New System.Drawing.Size(92, 22)
		Me.totbitsea.TabIndex = 133
		Me.totbitsea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totctsea
		'
		Me.totctsea.AcceptsReturn = True
		Me.totctsea.BackColor = System.Drawing.SystemColors.Window
		Me.totctsea.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totctsea.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totctsea.Location = New System.Drawing.Point(447, 384)
		Me.totctsea.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totctsea.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totctsea.MaxLength = 0
		Me.totctsea.Name = "totctsea"
		Me.totctsea.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totctsea.Size = New System.Drawing.Size(92, 22)
		Me.totctsea.TabIndex = 132
		Me.totctsea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totbitse
		'
		Me.totbitse.AcceptsReturn = True
		Me.totbitse.BackColor = System.Drawing.SystemColors.Window
		Me.totbitse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totbitse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totbitse.Location = New System.Drawing.Point(357, 360)
		Me.totbitse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totbitse.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totbitse.MaxLength = 0
		Me.totbitse.Name = "totbitse"
		Me.totbitse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totbitse.Size = New System.Drawing.Size(84, 22)
		Me.totbitse.TabIndex = 130
		Me.totbitse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totctse2
		'
		Me.totctse2.AcceptsReturn = True
		Me.totctse2.BackColor = System.Drawing.SystemColors.Window
		Me.totctse2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totctse2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totctse2.Location = New System.Drawing.Point(357, 384)
		Me.totctse2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totctse2.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totctse2.MaxLength = 0
		Me.totctse2.Name = "totctse2"
		Me.totctse2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totctse2.Size = New System.Drawing.Size(84, 22)
		Me.totctse2.TabIndex = 129
		Me.totctse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totPlaft
		'
		Me.totPlaft.AcceptsReturn = True
		Me.totPlaft.BackColor = System.Drawing.SystemColors.Window
		Me.totPlaft.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totPlaft.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totPlaft.Location = New System.Drawing.Point(643, 591)
		Me.totPlaft.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totPlaft.MaxLength = 0
		Me.totPlaft.Name = "totPlaft"
		Me.totPlaft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totPlaft.Size = New System.Drawing.Size(112, 22)
		Me.totPlaft.TabIndex = 127
		Me.totPlaft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totPlaft.Visible = False
		'
		'paslissagetse
		'
		Me.paslissagetse.AcceptsReturn = True
		Me.paslissagetse.BackColor = System.Drawing.SystemColors.Window
		Me.paslissagetse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.paslissagetse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.paslissagetse.Location = New System.Drawing.Point(483, 108)
		Me.paslissagetse.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.paslissagetse.MaximumSize = New System.Drawing.Size(145, 23)
		Me.paslissagetse.MaxLength = 0
		Me.paslissagetse.Name = "paslissagetse"
		Me.paslissagetse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.paslissagetse.Size = New System.Drawing.Size(105, 22)
		Me.paslissagetse.TabIndex = 125
		Me.paslissagetse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'paslissageic
		'
		Me.paslissageic.AcceptsReturn = True
		Me.paslissageic.BackColor = System.Drawing.SystemColors.Window
		Me.paslissageic.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.paslissageic.ForeColor = System.Drawing.SystemColors.WindowText
		Me.paslissageic.Location = New System.Drawing.Point(372, 108)
		Me.paslissageic.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.paslissageic.MaximumSize = New System.Drawing.Size(145, 23)
		Me.paslissageic.MaxLength = 0
		Me.paslissageic.Name = "paslissageic"
		Me.paslissageic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.paslissageic.Size = New System.Drawing.Size(105, 22)
		Me.paslissageic.TabIndex = 124
		Me.paslissageic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'paslissagesynd
		'
		Me.paslissagesynd.AcceptsReturn = True
		Me.paslissagesynd.BackColor = System.Drawing.SystemColors.Window
		Me.paslissagesynd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.paslissagesynd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.paslissagesynd.Location = New System.Drawing.Point(259, 108)
		Me.paslissagesynd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.paslissagesynd.MaximumSize = New System.Drawing.Size(145, 23)
		Me.paslissagesynd.MaxLength = 0
		Me.paslissagesynd.Name = "paslissagesynd"
		Me.paslissagesynd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.paslissagesynd.Size = New System.Drawing.Size(105, 22)
		Me.paslissagesynd.TabIndex = 123
		Me.paslissagesynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'paslissagecne
		'
		Me.paslissagecne.AcceptsReturn = True
		Me.paslissagecne.BackColor = System.Drawing.SystemColors.Window
		Me.paslissagecne.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.paslissagecne.ForeColor = System.Drawing.SystemColors.WindowText
		Me.paslissagecne.Location = New System.Drawing.Point(147, 108)
		Me.paslissagecne.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.paslissagecne.MaximumSize = New System.Drawing.Size(145, 23)
		Me.paslissagecne.MaxLength = 0
		Me.paslissagecne.Name = "paslissagecne"
		Me.paslissagecne.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.paslissagecne.Size = New System.Drawing.Size(105, 22)
		Me.paslissagecne.TabIndex = 122
		Me.paslissagecne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'paslissagegp
		'
		Me.paslissagegp.AcceptsReturn = True
		Me.paslissagegp.BackColor = System.Drawing.SystemColors.Window
		Me.paslissagegp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.paslissagegp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.paslissagegp.Location = New System.Drawing.Point(596, 108)
		Me.paslissagegp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.paslissagegp.MaximumSize = New System.Drawing.Size(185, 23)
		Me.paslissagegp.MaxLength = 0
		Me.paslissagegp.Name = "paslissagegp"
		Me.paslissagegp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.paslissagegp.Size = New System.Drawing.Size(141, 22)
		Me.paslissagegp.TabIndex = 121
		Me.paslissagegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'paslissagegemapi
		'
		Me.paslissagegemapi.AcceptsReturn = True
		Me.paslissagegemapi.BackColor = System.Drawing.SystemColors.Window
		Me.paslissagegemapi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.paslissagegemapi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.paslissagegemapi.Location = New System.Drawing.Point(747, 108)
		Me.paslissagegemapi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.paslissagegemapi.MaximumSize = New System.Drawing.Size(195, 23)
		Me.paslissagegemapi.MaxLength = 0
		Me.paslissagegemapi.Name = "paslissagegemapi"
		Me.paslissagegemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.paslissagegemapi.Size = New System.Drawing.Size(121, 22)
		Me.paslissagegemapi.TabIndex = 120
		Me.paslissagegemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totexorefth
		'
		Me.totexorefth.AcceptsReturn = True
		Me.totexorefth.BackColor = System.Drawing.SystemColors.Window
		Me.totexorefth.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totexorefth.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totexorefth.Location = New System.Drawing.Point(896, 566)
		Me.totexorefth.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totexorefth.MaxLength = 0
		Me.totexorefth.Name = "totexorefth"
		Me.totexorefth.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totexorefth.Size = New System.Drawing.Size(112, 22)
		Me.totexorefth.TabIndex = 118
		Me.totexorefth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totexorefth.Visible = False
		'
		'libgemapi
		'
		Me.libgemapi.AcceptsReturn = True
		Me.libgemapi.BackColor = System.Drawing.SystemColors.Window
		Me.libgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.libgemapi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.libgemapi.Location = New System.Drawing.Point(779, 817)
		Me.libgemapi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.libgemapi.MaxLength = 0
		Me.libgemapi.Name = "libgemapi"
		Me.libgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.libgemapi.Size = New System.Drawing.Size(96, 22)
		Me.libgemapi.TabIndex = 116
		'
		'totcgemapithlv
		'
		Me.totcgemapithlv.AcceptsReturn = True
		Me.totcgemapithlv.BackColor = System.Drawing.SystemColors.Window
		Me.totcgemapithlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totcgemapithlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totcgemapithlv.Location = New System.Drawing.Point(545, 384)
		Me.totcgemapithlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totcgemapithlv.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totcgemapithlv.MaxLength = 0
		Me.totcgemapithlv.Name = "totcgemapithlv"
		Me.totcgemapithlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totcgemapithlv.Size = New System.Drawing.Size(92, 22)
		Me.totcgemapithlv.TabIndex = 115
		Me.totcgemapithlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totbgemapithlv
		'
		Me.totbgemapithlv.AcceptsReturn = True
		Me.totbgemapithlv.BackColor = System.Drawing.SystemColors.Window
		Me.totbgemapithlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totbgemapithlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totbgemapithlv.Location = New System.Drawing.Point(545, 360)
		Me.totbgemapithlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totbgemapithlv.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totbgemapithlv.MaxLength = 0
		Me.totbgemapithlv.Name = "totbgemapithlv"
		Me.totbgemapithlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totbgemapithlv.Size = New System.Drawing.Size(92, 22)
		Me.totbgemapithlv.TabIndex = 114
		Me.totbgemapithlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totFrais
		'
		Me.totFrais.AcceptsReturn = True
		Me.totFrais.BackColor = System.Drawing.SystemColors.Window
		Me.totFrais.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totFrais.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totFrais.Location = New System.Drawing.Point(695, 214)
		Me.totFrais.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totFrais.MaxLength = 0
		Me.totFrais.Name = "totFrais"
		Me.totFrais.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totFrais.Size = New System.Drawing.Size(112, 22)
		Me.totFrais.TabIndex = 110
		Me.totFrais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totcgemapi
		'
		Me.totcgemapi.AcceptsReturn = True
		Me.totcgemapi.BackColor = System.Drawing.SystemColors.Window
		Me.totcgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totcgemapi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totcgemapi.Location = New System.Drawing.Point(748, 135)
		Me.totcgemapi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totcgemapi.MaximumSize = New System.Drawing.Size(195, 23)
		Me.totcgemapi.MaxLength = 0
		Me.totcgemapi.Name = "totcgemapi"
		Me.totcgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totcgemapi.Size = New System.Drawing.Size(121, 22)
		Me.totcgemapi.TabIndex = 109
		Me.totcgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totbgemapi
		'
		Me.totbgemapi.AcceptsReturn = True
		Me.totbgemapi.BackColor = System.Drawing.SystemColors.Window
		Me.totbgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totbgemapi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totbgemapi.Location = New System.Drawing.Point(748, 82)
		Me.totbgemapi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totbgemapi.MaximumSize = New System.Drawing.Size(195, 23)
		Me.totbgemapi.MaxLength = 0
		Me.totbgemapi.Name = "totbgemapi"
		Me.totbgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totbgemapi.Size = New System.Drawing.Size(121, 22)
		Me.totbgemapi.TabIndex = 108
		Me.totbgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'codorigthlv
		'
		Me.codorigthlv.AcceptsReturn = True
		Me.codorigthlv.BackColor = System.Drawing.SystemColors.Window
		Me.codorigthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.codorigthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.codorigthlv.Location = New System.Drawing.Point(896, 817)
		Me.codorigthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.codorigthlv.MaxLength = 0
		Me.codorigthlv.Name = "codorigthlv"
		Me.codorigthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.codorigthlv.Size = New System.Drawing.Size(96, 22)
		Me.codorigthlv.TabIndex = 105
		'
		'totbicthlv
		'
		Me.totbicthlv.AcceptsReturn = True
		Me.totbicthlv.BackColor = System.Drawing.SystemColors.Window
		Me.totbicthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totbicthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totbicthlv.Location = New System.Drawing.Point(269, 360)
		Me.totbicthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totbicthlv.MaximumSize = New System.Drawing.Size(105, 22)
		Me.totbicthlv.MaxLength = 0
		Me.totbicthlv.Name = "totbicthlv"
		Me.totbicthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totbicthlv.Size = New System.Drawing.Size(84, 22)
		Me.totbicthlv.TabIndex = 104
		Me.totbicthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totcicthlv
		'
		Me.totcicthlv.AcceptsReturn = True
		Me.totcicthlv.BackColor = System.Drawing.SystemColors.Window
		Me.totcicthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totcicthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totcicthlv.Location = New System.Drawing.Point(269, 384)
		Me.totcicthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totcicthlv.MaximumSize = New System.Drawing.Size(105, 22)
		Me.totcicthlv.MaxLength = 0
		Me.totcicthlv.Name = "totcicthlv"
		Me.totcicthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totcicthlv.Size = New System.Drawing.Size(84, 22)
		Me.totcicthlv.TabIndex = 103
		Me.totcicthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totBTSEgp
		'
		Me.totBTSEgp.AcceptsReturn = True
		Me.totBTSEgp.BackColor = System.Drawing.SystemColors.Window
		Me.totBTSEgp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totBTSEgp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totBTSEgp.Location = New System.Drawing.Point(596, 82)
		Me.totBTSEgp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totBTSEgp.MaximumSize = New System.Drawing.Size(185, 23)
		Me.totBTSEgp.MaxLength = 0
		Me.totBTSEgp.Name = "totBTSEgp"
		Me.totBTSEgp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totBTSEgp.Size = New System.Drawing.Size(141, 22)
		Me.totBTSEgp.TabIndex = 100
		Me.totBTSEgp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totCTSEgp
		'
		Me.totCTSEgp.AcceptsReturn = True
		Me.totCTSEgp.BackColor = System.Drawing.SystemColors.Window
		Me.totCTSEgp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totCTSEgp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totCTSEgp.Location = New System.Drawing.Point(596, 135)
		Me.totCTSEgp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totCTSEgp.MaximumSize = New System.Drawing.Size(185, 23)
		Me.totCTSEgp.MaxLength = 0
		Me.totCTSEgp.Name = "totCTSEgp"
		Me.totCTSEgp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totCTSEgp.Size = New System.Drawing.Size(141, 22)
		Me.totCTSEgp.TabIndex = 98
		Me.totCTSEgp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totprelev15
		'
		Me.totprelev15.AcceptsReturn = True
		Me.totprelev15.BackColor = System.Drawing.SystemColors.Window
		Me.totprelev15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totprelev15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totprelev15.Location = New System.Drawing.Point(225, 598)
		Me.totprelev15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totprelev15.MaxLength = 0
		Me.totprelev15.Name = "totprelev15"
		Me.totprelev15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totprelev15.Size = New System.Drawing.Size(112, 22)
		Me.totprelev15.TabIndex = 96
		Me.totprelev15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totprelev15.Visible = False
		'
		'totcsyndthlv
		'
		Me.totcsyndthlv.AcceptsReturn = True
		Me.totcsyndthlv.BackColor = System.Drawing.SystemColors.Window
		Me.totcsyndthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totcsyndthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totcsyndthlv.Location = New System.Drawing.Point(180, 384)
		Me.totcsyndthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totcsyndthlv.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totcsyndthlv.MaxLength = 0
		Me.totcsyndthlv.Name = "totcsyndthlv"
		Me.totcsyndthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totcsyndthlv.Size = New System.Drawing.Size(84, 22)
		Me.totcsyndthlv.TabIndex = 94
		Me.totcsyndthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totbsyndthlv
		'
		Me.totbsyndthlv.AcceptsReturn = True
		Me.totbsyndthlv.BackColor = System.Drawing.SystemColors.Window
		Me.totbsyndthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totbsyndthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totbsyndthlv.Location = New System.Drawing.Point(180, 360)
		Me.totbsyndthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totbsyndthlv.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totbsyndthlv.MaxLength = 0
		Me.totbsyndthlv.Name = "totbsyndthlv"
		Me.totbsyndthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totbsyndthlv.Size = New System.Drawing.Size(84, 22)
		Me.totbsyndthlv.TabIndex = 93
		Me.totbsyndthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totMERthlv
		'
		Me.totMERthlv.AcceptsReturn = True
		Me.totMERthlv.BackColor = System.Drawing.SystemColors.Window
		Me.totMERthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totMERthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totMERthlv.Location = New System.Drawing.Point(779, 410)
		Me.totMERthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totMERthlv.MaximumSize = New System.Drawing.Size(120, 23)
		Me.totMERthlv.MaxLength = 0
		Me.totMERthlv.Name = "totMERthlv"
		Me.totMERthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totMERthlv.Size = New System.Drawing.Size(88, 22)
		Me.totMERthlv.TabIndex = 82
		Me.totMERthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totfraisthlv
		'
		Me.totfraisthlv.AcceptsReturn = True
		Me.totfraisthlv.BackColor = System.Drawing.SystemColors.Window
		Me.totfraisthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totfraisthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totfraisthlv.Location = New System.Drawing.Point(779, 367)
		Me.totfraisthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totfraisthlv.MaximumSize = New System.Drawing.Size(120, 23)
		Me.totfraisthlv.MaxLength = 0
		Me.totfraisthlv.Name = "totfraisthlv"
		Me.totfraisthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totfraisthlv.Size = New System.Drawing.Size(88, 22)
		Me.totfraisthlv.TabIndex = 81
		Me.totfraisthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cotistotalthlv
		'
		Me.cotistotalthlv.AcceptsReturn = True
		Me.cotistotalthlv.BackColor = System.Drawing.SystemColors.Window
		Me.cotistotalthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cotistotalthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cotistotalthlv.Location = New System.Drawing.Point(779, 342)
		Me.cotistotalthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.cotistotalthlv.MaximumSize = New System.Drawing.Size(120, 23)
		Me.cotistotalthlv.MaxLength = 0
		Me.cotistotalthlv.Name = "cotistotalthlv"
		Me.cotistotalthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cotistotalthlv.Size = New System.Drawing.Size(88, 22)
		Me.cotistotalthlv.TabIndex = 80
		Me.cotistotalthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totccnethlv
		'
		Me.totccnethlv.AcceptsReturn = True
		Me.totccnethlv.BackColor = System.Drawing.SystemColors.Window
		Me.totccnethlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totccnethlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totccnethlv.Location = New System.Drawing.Point(91, 384)
		Me.totccnethlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totccnethlv.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totccnethlv.MaxLength = 0
		Me.totccnethlv.Name = "totccnethlv"
		Me.totccnethlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totccnethlv.Size = New System.Drawing.Size(84, 22)
		Me.totccnethlv.TabIndex = 79
		Me.totccnethlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totbcnethlv
		'
		Me.totbcnethlv.AcceptsReturn = True
		Me.totbcnethlv.BackColor = System.Drawing.SystemColors.Window
		Me.totbcnethlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totbcnethlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totbcnethlv.Location = New System.Drawing.Point(91, 360)
		Me.totbcnethlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totbcnethlv.MaximumSize = New System.Drawing.Size(120, 22)
		Me.totbcnethlv.MaxLength = 0
		Me.totbcnethlv.Name = "totbcnethlv"
		Me.totbcnethlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totbcnethlv.Size = New System.Drawing.Size(84, 22)
		Me.totbcnethlv.TabIndex = 78
		Me.totbcnethlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotPrelevthlv
		'
		Me.TotPrelevthlv.AcceptsReturn = True
		Me.TotPrelevthlv.BackColor = System.Drawing.SystemColors.Window
		Me.TotPrelevthlv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TotPrelevthlv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TotPrelevthlv.Location = New System.Drawing.Point(459, 571)
		Me.TotPrelevthlv.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.TotPrelevthlv.MaxLength = 0
		Me.TotPrelevthlv.Name = "TotPrelevthlv"
		Me.TotPrelevthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TotPrelevthlv.Size = New System.Drawing.Size(112, 22)
		Me.TotPrelevthlv.TabIndex = 77
		Me.TotPrelevthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TotPrelevthlv.Visible = False
		'
		'totCTSEn
		'
		Me.totCTSEn.AcceptsReturn = True
		Me.totCTSEn.BackColor = System.Drawing.SystemColors.Window
		Me.totCTSEn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totCTSEn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totCTSEn.Location = New System.Drawing.Point(900, 741)
		Me.totCTSEn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totCTSEn.MaxLength = 0
		Me.totCTSEn.Name = "totCTSEn"
		Me.totCTSEn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totCTSEn.Size = New System.Drawing.Size(105, 22)
		Me.totCTSEn.TabIndex = 75
		Me.totCTSEn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totCTSEn.Visible = False
		'
		'totBTSEn
		'
		Me.totBTSEn.AcceptsReturn = True
		Me.totBTSEn.BackColor = System.Drawing.SystemColors.Window
		Me.totBTSEn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totBTSEn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totBTSEn.Location = New System.Drawing.Point(900, 716)
		Me.totBTSEn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totBTSEn.MaxLength = 0
		Me.totBTSEn.Name = "totBTSEn"
		Me.totBTSEn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totBTSEn.Size = New System.Drawing.Size(105, 22)
		Me.totBTSEn.TabIndex = 74
		Me.totBTSEn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totBTSEn.Visible = False
		'
		'totDEGred
		'
		Me.totDEGred.AcceptsReturn = True
		Me.totDEGred.BackColor = System.Drawing.SystemColors.Window
		Me.totDEGred.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totDEGred.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totDEGred.Location = New System.Drawing.Point(249, 540)
		Me.totDEGred.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totDEGred.MaxLength = 0
		Me.totDEGred.Name = "totDEGred"
		Me.totDEGred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totDEGred.Size = New System.Drawing.Size(112, 22)
		Me.totDEGred.TabIndex = 69
		Me.totDEGred.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totDEGred.Visible = False
		'
		'totMerRed
		'
		Me.totMerRed.AcceptsReturn = True
		Me.totMerRed.BackColor = System.Drawing.SystemColors.Window
		Me.totMerRed.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totMerRed.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totMerRed.Location = New System.Drawing.Point(688, 540)
		Me.totMerRed.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totMerRed.MaxLength = 0
		Me.totMerRed.Name = "totMerRed"
		Me.totMerRed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totMerRed.Size = New System.Drawing.Size(112, 22)
		Me.totMerRed.TabIndex = 68
		Me.totMerRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totMerRed.Visible = False
		'
		'ifp
		'
		Me.ifp.AcceptsReturn = True
		Me.ifp.BackColor = System.Drawing.SystemColors.Window
		Me.ifp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ifp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ifp.Location = New System.Drawing.Point(265, 30)
		Me.ifp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.ifp.MaximumSize = New System.Drawing.Size(30, 20)
		Me.ifp.MaxLength = 0
		Me.ifp.Name = "ifp"
		Me.ifp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ifp.Size = New System.Drawing.Size(38, 25)
		Me.ifp.TabIndex = 66
		'
		'libcom
		'
		Me.libcom.AcceptsReturn = True
		Me.libcom.BackColor = System.Drawing.SystemColors.Window
		Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.libcom.Location = New System.Drawing.Point(396, 30)
		Me.libcom.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.libcom.MaximumSize = New System.Drawing.Size(350, 20)
		Me.libcom.MaxLength = 0
		Me.libcom.Name = "libcom"
		Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.libcom.Size = New System.Drawing.Size(347, 22)
		Me.libcom.TabIndex = 63
		'
		'ccocom
		'
		Me.ccocom.AcceptsReturn = True
		Me.ccocom.BackColor = System.Drawing.SystemColors.Window
		Me.ccocom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccocom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccocom.Location = New System.Drawing.Point(84, 30)
		Me.ccocom.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.ccocom.MaximumSize = New System.Drawing.Size(120, 20)
		Me.ccocom.MaxLength = 0
		Me.ccocom.Name = "ccocom"
		Me.ccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccocom.Size = New System.Drawing.Size(68, 22)
		Me.ccocom.TabIndex = 62
		Me.ccocom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'libInterCo
		'
		Me.libInterCo.AcceptsReturn = True
		Me.libInterCo.BackColor = System.Drawing.SystemColors.Window
		Me.libInterCo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.libInterCo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.libInterCo.Location = New System.Drawing.Point(467, 780)
		Me.libInterCo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.libInterCo.MaxLength = 0
		Me.libInterCo.Name = "libInterCo"
		Me.libInterCo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.libInterCo.Size = New System.Drawing.Size(375, 22)
		Me.libInterCo.TabIndex = 54
		'
		'libdir
		'
		Me.libdir.AcceptsReturn = True
		Me.libdir.BackColor = System.Drawing.SystemColors.Window
		Me.libdir.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.libdir.ForeColor = System.Drawing.SystemColors.WindowText
		Me.libdir.Location = New System.Drawing.Point(467, 722)
		Me.libdir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.libdir.MaxLength = 0
		Me.libdir.Name = "libdir"
		Me.libdir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.libdir.Size = New System.Drawing.Size(375, 22)
		Me.libdir.TabIndex = 53
		'
		'ccodep
		'
		Me.ccodep.AcceptsReturn = True
		Me.ccodep.BackColor = System.Drawing.SystemColors.Window
		Me.ccodep.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccodep.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccodep.Location = New System.Drawing.Point(105, 722)
		Me.ccodep.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.ccodep.MaxLength = 0
		Me.ccodep.Name = "ccodep"
		Me.ccodep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccodep.Size = New System.Drawing.Size(35, 22)
		Me.ccodep.TabIndex = 52
		'
		'label11
		'
		Me.label11.AcceptsReturn = True
		Me.label11.BackColor = System.Drawing.SystemColors.Window
		Me.label11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.label11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.label11.Location = New System.Drawing.Point(467, 750)
		Me.label11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.label11.MaxLength = 0
		Me.label11.Name = "label11"
		Me.label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.label11.Size = New System.Drawing.Size(375, 22)
		Me.label11.TabIndex = 51
		'
		'typtrait
		'
		Me.typtrait.AcceptsReturn = True
		Me.typtrait.BackColor = System.Drawing.SystemColors.Window
		Me.typtrait.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.typtrait.ForeColor = System.Drawing.SystemColors.WindowText
		Me.typtrait.Location = New System.Drawing.Point(164, 817)
		Me.typtrait.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.typtrait.MaxLength = 0
		Me.typtrait.Name = "typtrait"
		Me.typtrait.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.typtrait.Size = New System.Drawing.Size(231, 22)
		Me.typtrait.TabIndex = 50
		'
		'numgrp
		'
		Me.numgrp.AcceptsReturn = True
		Me.numgrp.BackColor = System.Drawing.SystemColors.Window
		Me.numgrp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.numgrp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.numgrp.Location = New System.Drawing.Point(105, 780)
		Me.numgrp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.numgrp.MaxLength = 0
		Me.numgrp.Name = "numgrp"
		Me.numgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numgrp.Size = New System.Drawing.Size(51, 22)
		Me.numgrp.TabIndex = 49
		'
		'typgrp
		'
		Me.typgrp.AcceptsReturn = True
		Me.typgrp.BackColor = System.Drawing.SystemColors.Window
		Me.typgrp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.typgrp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.typgrp.Location = New System.Drawing.Point(160, 780)
		Me.typgrp.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.typgrp.MaxLength = 0
		Me.typgrp.Name = "typgrp"
		Me.typgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.typgrp.Size = New System.Drawing.Size(235, 22)
		Me.typgrp.TabIndex = 48
		'
		'text3
		'
		Me.text3.AcceptsReturn = True
		Me.text3.BackColor = System.Drawing.SystemColors.Window
		Me.text3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.text3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.text3.Location = New System.Drawing.Point(105, 752)
		Me.text3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.text3.MaxLength = 0
		Me.text3.Name = "text3"
		Me.text3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.text3.Size = New System.Drawing.Size(68, 22)
		Me.text3.TabIndex = 47
		'
		'ccodir
		'
		Me.ccodir.AcceptsReturn = True
		Me.ccodir.BackColor = System.Drawing.SystemColors.Window
		Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccodir.Location = New System.Drawing.Point(147, 722)
		Me.ccodir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.ccodir.MaxLength = 0
		Me.ccodir.Name = "ccodir"
		Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccodir.Size = New System.Drawing.Size(29, 22)
		Me.ccodir.TabIndex = 46
		'
		'AnneeTrait
		'
		Me.AnneeTrait.AcceptsReturn = True
		Me.AnneeTrait.BackColor = System.Drawing.SystemColors.Window
		Me.AnneeTrait.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.AnneeTrait.ForeColor = System.Drawing.SystemColors.WindowText
		Me.AnneeTrait.Location = New System.Drawing.Point(109, 641)
		Me.AnneeTrait.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.AnneeTrait.MaxLength = 0
		Me.AnneeTrait.Name = "AnneeTrait"
		Me.AnneeTrait.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AnneeTrait.Size = New System.Drawing.Size(43, 22)
		Me.AnneeTrait.TabIndex = 38
		Me.AnneeTrait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'dtmajo1
		'
		Me.dtmajo1.AcceptsReturn = True
		Me.dtmajo1.BackColor = System.Drawing.SystemColors.Window
		Me.dtmajo1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dtmajo1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dtmajo1.Location = New System.Drawing.Point(740, 641)
		Me.dtmajo1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.dtmajo1.MaxLength = 0
		Me.dtmajo1.Name = "dtmajo1"
		Me.dtmajo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dtmajo1.Size = New System.Drawing.Size(104, 22)
		Me.dtmajo1.TabIndex = 37
		Me.dtmajo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'dtrecouv1
		'
		Me.dtrecouv1.AcceptsReturn = True
		Me.dtrecouv1.BackColor = System.Drawing.SystemColors.Window
		Me.dtrecouv1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dtrecouv1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dtrecouv1.Location = New System.Drawing.Point(511, 642)
		Me.dtrecouv1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.dtrecouv1.MaxLength = 0
		Me.dtrecouv1.Name = "dtrecouv1"
		Me.dtrecouv1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dtrecouv1.Size = New System.Drawing.Size(104, 22)
		Me.dtrecouv1.TabIndex = 36
		Me.dtrecouv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'numrol1
		'
		Me.numrol1.AcceptsReturn = True
		Me.numrol1.BackColor = System.Drawing.SystemColors.Window
		Me.numrol1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.numrol1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.numrol1.Location = New System.Drawing.Point(285, 642)
		Me.numrol1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.numrol1.MaxLength = 0
		Me.numrol1.Name = "numrol1"
		Me.numrol1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numrol1.Size = New System.Drawing.Size(75, 22)
		Me.numrol1.TabIndex = 35
		Me.numrol1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'numrol2
		'
		Me.numrol2.AcceptsReturn = True
		Me.numrol2.BackColor = System.Drawing.SystemColors.Window
		Me.numrol2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.numrol2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.numrol2.Location = New System.Drawing.Point(285, 676)
		Me.numrol2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.numrol2.MaxLength = 0
		Me.numrol2.Name = "numrol2"
		Me.numrol2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.numrol2.Size = New System.Drawing.Size(75, 22)
		Me.numrol2.TabIndex = 34
		Me.numrol2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'dtrecouv2
		'
		Me.dtrecouv2.AcceptsReturn = True
		Me.dtrecouv2.BackColor = System.Drawing.SystemColors.Window
		Me.dtrecouv2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dtrecouv2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dtrecouv2.Location = New System.Drawing.Point(511, 676)
		Me.dtrecouv2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.dtrecouv2.MaxLength = 0
		Me.dtrecouv2.Name = "dtrecouv2"
		Me.dtrecouv2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dtrecouv2.Size = New System.Drawing.Size(104, 22)
		Me.dtrecouv2.TabIndex = 33
		Me.dtrecouv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'dtmajo2
		'
		Me.dtmajo2.AcceptsReturn = True
		Me.dtmajo2.BackColor = System.Drawing.SystemColors.Window
		Me.dtmajo2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.dtmajo2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.dtmajo2.Location = New System.Drawing.Point(740, 674)
		Me.dtmajo2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.dtmajo2.MaxLength = 0
		Me.dtmajo2.Name = "dtmajo2"
		Me.dtmajo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dtmajo2.Size = New System.Drawing.Size(104, 22)
		Me.dtmajo2.TabIndex = 32
		Me.dtmajo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TotPrelev
		'
		Me.TotPrelev.AcceptsReturn = True
		Me.TotPrelev.BackColor = System.Drawing.SystemColors.Window
		Me.TotPrelev.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TotPrelev.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TotPrelev.Location = New System.Drawing.Point(225, 574)
		Me.TotPrelev.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.TotPrelev.MaxLength = 0
		Me.TotPrelev.Name = "TotPrelev"
		Me.TotPrelev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TotPrelev.Size = New System.Drawing.Size(112, 22)
		Me.TotPrelev.TabIndex = 30
		Me.TotPrelev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TotPrelev.Visible = False
		'
		'totBCne
		'
		Me.totBCne.AcceptsReturn = True
		Me.totBCne.BackColor = System.Drawing.SystemColors.Window
		Me.totBCne.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totBCne.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totBCne.Location = New System.Drawing.Point(147, 82)
		Me.totBCne.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totBCne.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totBCne.MaxLength = 0
		Me.totBCne.Name = "totBCne"
		Me.totBCne.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totBCne.Size = New System.Drawing.Size(105, 22)
		Me.totBCne.TabIndex = 14
		Me.totBCne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totCCne
		'
		Me.totCCne.AcceptsReturn = True
		Me.totCCne.BackColor = System.Drawing.SystemColors.Window
		Me.totCCne.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totCCne.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totCCne.Location = New System.Drawing.Point(147, 135)
		Me.totCCne.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totCCne.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totCCne.MaxLength = 0
		Me.totCCne.Name = "totCCne"
		Me.totCCne.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totCCne.Size = New System.Drawing.Size(105, 22)
		Me.totCCne.TabIndex = 13
		Me.totCCne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totBSynd
		'
		Me.totBSynd.AcceptsReturn = True
		Me.totBSynd.BackColor = System.Drawing.SystemColors.Window
		Me.totBSynd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totBSynd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totBSynd.Location = New System.Drawing.Point(259, 82)
		Me.totBSynd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totBSynd.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totBSynd.MaxLength = 0
		Me.totBSynd.Name = "totBSynd"
		Me.totBSynd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totBSynd.Size = New System.Drawing.Size(105, 22)
		Me.totBSynd.TabIndex = 12
		Me.totBSynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totCSynd
		'
		Me.totCSynd.AcceptsReturn = True
		Me.totCSynd.BackColor = System.Drawing.SystemColors.Window
		Me.totCSynd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totCSynd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totCSynd.Location = New System.Drawing.Point(259, 135)
		Me.totCSynd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totCSynd.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totCSynd.MaxLength = 0
		Me.totCSynd.Name = "totCSynd"
		Me.totCSynd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totCSynd.Size = New System.Drawing.Size(105, 22)
		Me.totCSynd.TabIndex = 11
		Me.totCSynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totBIC
		'
		Me.totBIC.AcceptsReturn = True
		Me.totBIC.BackColor = System.Drawing.SystemColors.Window
		Me.totBIC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totBIC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totBIC.Location = New System.Drawing.Point(373, 82)
		Me.totBIC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totBIC.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totBIC.MaxLength = 0
		Me.totBIC.Name = "totBIC"
		Me.totBIC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totBIC.Size = New System.Drawing.Size(105, 22)
		Me.totBIC.TabIndex = 10
		Me.totBIC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totCIC
		'
		Me.totCIC.AcceptsReturn = True
		Me.totCIC.BackColor = System.Drawing.SystemColors.Window
		Me.totCIC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totCIC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totCIC.Location = New System.Drawing.Point(372, 135)
		Me.totCIC.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totCIC.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totCIC.MaxLength = 0
		Me.totCIC.Name = "totCIC"
		Me.totCIC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totCIC.Size = New System.Drawing.Size(105, 22)
		Me.totCIC.TabIndex = 9
		Me.totCIC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totBDept
		'
		Me.totBDept.AcceptsReturn = True
		Me.totBDept.BackColor = System.Drawing.SystemColors.Window
		Me.totBDept.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totBDept.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totBDept.Location = New System.Drawing.Point(900, 628)
		Me.totBDept.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totBDept.MaxLength = 0
		Me.totBDept.Name = "totBDept"
		Me.totBDept.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totBDept.Size = New System.Drawing.Size(105, 22)
		Me.totBDept.TabIndex = 8
		Me.totBDept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totBDept.Visible = False
		'
		'totCDept
		'
		Me.totCDept.AcceptsReturn = True
		Me.totCDept.BackColor = System.Drawing.SystemColors.Window
		Me.totCDept.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totCDept.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totCDept.Location = New System.Drawing.Point(900, 652)
		Me.totCDept.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totCDept.MaxLength = 0
		Me.totCDept.Name = "totCDept"
		Me.totCDept.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totCDept.Size = New System.Drawing.Size(105, 22)
		Me.totCDept.TabIndex = 7
		Me.totCDept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.totCDept.Visible = False
		'
		'totBTSE
		'
		Me.totBTSE.AcceptsReturn = True
		Me.totBTSE.BackColor = System.Drawing.SystemColors.Window
		Me.totBTSE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totBTSE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totBTSE.Location = New System.Drawing.Point(483, 82)
		Me.totBTSE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totBTSE.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totBTSE.MaxLength = 0
		Me.totBTSE.Name = "totBTSE"
		Me.totBTSE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totBTSE.Size = New System.Drawing.Size(105, 22)
		Me.totBTSE.TabIndex = 6
		Me.totBTSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totCTSE
		'
		Me.totCTSE.AcceptsReturn = True
		Me.totCTSE.BackColor = System.Drawing.SystemColors.Window
		Me.totCTSE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totCTSE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totCTSE.Location = New System.Drawing.Point(483, 135)
		Me.totCTSE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totCTSE.MaximumSize = New System.Drawing.Size(145, 23)
		Me.totCTSE.MaxLength = 0
		Me.totCTSE.Name = "totCTSE"
		Me.totCTSE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totCTSE.Size = New System.Drawing.Size(105, 22)
		Me.totCTSE.TabIndex = 5
		Me.totCTSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totDegMUG
		'
		Me.totDegMUG.AcceptsReturn = True
		Me.totDegMUG.BackColor = System.Drawing.SystemColors.Window
		Me.totDegMUG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totDegMUG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totDegMUG.Location = New System.Drawing.Point(245, 170)
		Me.totDegMUG.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totDegMUG.MaxLength = 0
		Me.totDegMUG.Name = "totDegMUG"
		Me.totDegMUG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totDegMUG.Size = New System.Drawing.Size(112, 22)
		Me.totDegMUG.TabIndex = 4
		Me.totDegMUG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totNV
		'
		Me.totNV.AcceptsReturn = True
		Me.totNV.BackColor = System.Drawing.SystemColors.Window
		Me.totNV.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totNV.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totNV.Location = New System.Drawing.Point(245, 247)
		Me.totNV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totNV.MaxLength = 0
		Me.totNV.Name = "totNV"
		Me.totNV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totNV.Size = New System.Drawing.Size(112, 22)
		Me.totNV.TabIndex = 3
		Me.totNV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cotistotal
		'
		Me.cotistotal.AcceptsReturn = True
		Me.cotistotal.BackColor = System.Drawing.SystemColors.Window
		Me.cotistotal.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cotistotal.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cotistotal.Location = New System.Drawing.Point(695, 165)
		Me.cotistotal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.cotistotal.MaximumSize = New System.Drawing.Size(150, 23)
		Me.cotistotal.MaxLength = 0
		Me.cotistotal.Name = "cotistotal"
		Me.cotistotal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cotistotal.Size = New System.Drawing.Size(112, 22)
		Me.cotistotal.TabIndex = 2
		Me.cotistotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totmths
		'
		Me.totmths.AcceptsReturn = True
		Me.totmths.BackColor = System.Drawing.SystemColors.Window
		Me.totmths.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totmths.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totmths.Location = New System.Drawing.Point(695, 187)
		Me.totmths.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totmths.MaximumSize = New System.Drawing.Size(150, 23)
		Me.totmths.MaxLength = 0
		Me.totmths.Name = "totmths"
		Me.totmths.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totmths.Size = New System.Drawing.Size(112, 22)
		Me.totmths.TabIndex = 1
		Me.totmths.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'totMER
		'
		Me.totMER.AcceptsReturn = True
		Me.totMER.BackColor = System.Drawing.SystemColors.Window
		Me.totMER.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.totMER.ForeColor = System.Drawing.SystemColors.WindowText
		Me.totMER.Location = New System.Drawing.Point(695, 247)
		Me.totMER.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.totMER.MaximumSize = New System.Drawing.Size(150, 23)
		Me.totMER.MaxLength = 0
		Me.totMER.Name = "totMER"
		Me.totMER.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.totMER.Size = New System.Drawing.Size(112, 22)
		Me.totMER.TabIndex = 0
		Me.totMER.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label1_39
		'
		Me._Label1_39.BackColor = System.Drawing.Color.Transparent
		Me._Label1_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_39, CType(39, Short))
		Me._Label1_39.Location = New System.Drawing.Point(445, 356)
		Me._Label1_39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_39.Name = "_Label1_39"
		Me._Label1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_39.Size = New System.Drawing.Size(98, 84)
		Me._Label1_39.TabIndex = 134
		Me._Label1_39.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_38
		'
		Me._Label1_38.BackColor = System.Drawing.Color.Transparent
		Me._Label1_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_38, CType(38, Short))
		Me._Label1_38.Location = New System.Drawing.Point(355, 356)
		Me._Label1_38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_38.Name = "_Label1_38"
		Me._Label1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_38.Size = New System.Drawing.Size(91, 84)
		Me._Label1_38.TabIndex = 131
		Me._Label1_38.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_17
		'
		Me._Label1_17.BackColor = System.Drawing.Color.Transparent
		Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
		Me._Label1_17.Location = New System.Drawing.Point(405, 597)
		Me._Label1_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_17.Name = "_Label1_17"
		Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_17.Size = New System.Drawing.Size(67, 16)
		Me._Label1_17.TabIndex = 128
		Me._Label1_17.Text = "Tot Plaft"
		Me._Label1_17.Visible = False
		'
		'_Label1_37
		'
		Me._Label1_37.BackColor = System.Drawing.Color.Transparent
		Me._Label1_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_37, CType(37, Short))
		Me._Label1_37.Location = New System.Drawing.Point(7, 111)
		Me._Label1_37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_37.Name = "_Label1_37"
		Me._Label1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_37.Size = New System.Drawing.Size(84, 16)
		Me._Label1_37.TabIndex = 126
		Me._Label1_37.Text = "Lissage"
		'
		'_Label1_36
		'
		Me._Label1_36.BackColor = System.Drawing.Color.Transparent
		Me._Label1_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_36.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_36, CType(36, Short))
		Me._Label1_36.Location = New System.Drawing.Point(659, 572)
		Me._Label1_36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_36.Name = "_Label1_36"
		Me._Label1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_36.Size = New System.Drawing.Size(173, 16)
		Me._Label1_36.TabIndex = 119
		Me._Label1_36.Text = "Tot Exo Réforme TH "
		Me._Label1_36.Visible = False
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.Color.Transparent
		Me._Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
		Me._Label2_1.Location = New System.Drawing.Point(768, 778)
		Me._Label2_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(113, 77)
		Me._Label2_1.TabIndex = 117
		Me._Label2_1.Text = "Code origine GEMAPI"
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_1.Visible = False
		'
		'_Label1_20
		'
		Me._Label1_20.BackColor = System.Drawing.Color.Transparent
		Me._Label1_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
		Me._Label1_20.Location = New System.Drawing.Point(89, 356)
		Me._Label1_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_20.Name = "_Label1_20"
		Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_20.Size = New System.Drawing.Size(90, 84)
		Me._Label1_20.TabIndex = 112
		Me._Label1_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_34
		'
		Me._Label1_34.BackColor = System.Drawing.Color.Transparent
		Me._Label1_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_34, CType(34, Short))
		Me._Label1_34.Location = New System.Drawing.Point(405, 197)
		Me._Label1_34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_34.Name = "_Label1_34"
		Me._Label1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_34.Size = New System.Drawing.Size(221, 16)
		Me._Label1_34.TabIndex = 111
		Me._Label1_34.Text = "Dont cotis. Majo THS"
		'
		'_Label1_16
		'
		Me._Label1_16.BackColor = System.Drawing.Color.Transparent
		Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
		Me._Label1_16.Location = New System.Drawing.Point(8, 178)
		Me._Label1_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_16.Name = "_Label1_16"
		Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_16.Size = New System.Drawing.Size(189, 16)
		Me._Label1_16.TabIndex = 21
		Me._Label1_16.Text = "Tot Deg total G"
		'
		'_Label1_33
		'
		Me._Label1_33.BackColor = System.Drawing.Color.Transparent
		Me._Label1_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_33, CType(33, Short))
		Me._Label1_33.Location = New System.Drawing.Point(744, 80)
		Me._Label1_33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_33.Name = "_Label1_33"
		Me._Label1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_33.Size = New System.Drawing.Size(134, 82)
		Me._Label1_33.TabIndex = 107
		Me._Label1_33.Text = "GEMAPI"
		Me._Label1_33.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label12.Location = New System.Drawing.Point(885, 778)
		Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(113, 77)
		Me.Label12.TabIndex = 106
		Me.Label12.Text = "Code origine THLV"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label12.Visible = False
		'
		'_Label1_19
		'
		Me._Label1_19.BackColor = System.Drawing.Color.Transparent
		Me._Label1_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
		Me._Label1_19.Location = New System.Drawing.Point(267, 356)
		Me._Label1_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_19.Name = "_Label1_19"
		Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_19.Size = New System.Drawing.Size(89, 84)
		Me._Label1_19.TabIndex = 101
		Me._Label1_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_14
		'
		Me._Label1_14.BackColor = System.Drawing.Color.Transparent
		Me._Label1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
		Me._Label1_14.Location = New System.Drawing.Point(592, 80)
		Me._Label1_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_14.Name = "_Label1_14"
		Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_14.Size = New System.Drawing.Size(151, 82)
		Me._Label1_14.TabIndex = 99
		Me._Label1_14.Text = "TSE * Autres"
		Me._Label1_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_12
		'
		Me._Label1_12.BackColor = System.Drawing.Color.Transparent
		Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
		Me._Label1_12.Location = New System.Drawing.Point(0, 601)
		Me._Label1_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_12.Size = New System.Drawing.Size(179, 16)
		Me._Label1_12.TabIndex = 97
		Me._Label1_12.Text = "Tot Prélèvt suppl. 1.5%"
		Me._Label1_12.Visible = False
		'
		'lbl_Label1
		'
		Me.lbl_Label1.BackColor = System.Drawing.Color.Transparent
		Me.lbl_Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_Label1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_Label1.Location = New System.Drawing.Point(0, 512)
		Me.lbl_Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_Label1.Name = "lbl_Label1"
		Me.lbl_Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_Label1.Size = New System.Drawing.Size(837, 23)
		Me.lbl_Label1.TabIndex = 92
		Me.lbl_Label1.Text = "CONTRIBUTION A L'AUDIOVISUEL PUBLIC"
		Me.lbl_Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lbl_Label1.Visible = False
		'
		'_Label1_11
		'
		Me._Label1_11.BackColor = System.Drawing.Color.Transparent
		Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
		Me._Label1_11.Location = New System.Drawing.Point(773, 335)
		Me._Label1_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_11.Size = New System.Drawing.Size(103, 105)
		Me._Label1_11.TabIndex = 91
		Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_30
		'
		Me._Label1_30.BackColor = System.Drawing.Color.Transparent
		Me._Label1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_30, CType(30, Short))
		Me._Label1_30.Location = New System.Drawing.Point(656, 415)
		Me._Label1_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_30.Name = "_Label1_30"
		Me._Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_30.Size = New System.Drawing.Size(69, 16)
		Me._Label1_30.TabIndex = 88
		Me._Label1_30.Text = "Tot MER"
		Me._Label1_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_28
		'
		Me._Label1_28.BackColor = System.Drawing.Color.Transparent
		Me._Label1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_28, CType(28, Short))
		Me._Label1_28.Location = New System.Drawing.Point(352, 571)
		Me._Label1_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_28.Name = "_Label1_28"
		Me._Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_28.Size = New System.Drawing.Size(85, 16)
		Me._Label1_28.TabIndex = 87
		Me._Label1_28.Text = "Tot Prélèvt"
		Me._Label1_28.Visible = False
		'
		'_Label1_27
		'
		Me._Label1_27.BackColor = System.Drawing.Color.Transparent
		Me._Label1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_27, CType(27, Short))
		Me._Label1_27.Location = New System.Drawing.Point(651, 342)
		Me._Label1_27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_27.Name = "_Label1_27"
		Me._Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_27.Size = New System.Drawing.Size(109, 16)
		Me._Label1_27.TabIndex = 86
		Me._Label1_27.Text = "Tot Cotisations"
		Me._Label1_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_26
		'
		Me._Label1_26.BackColor = System.Drawing.Color.Transparent
		Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_26, CType(26, Short))
		Me._Label1_26.Location = New System.Drawing.Point(21, 384)
		Me._Label1_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_26.Name = "_Label1_26"
		Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_26.Size = New System.Drawing.Size(40, 16)
		Me._Label1_26.TabIndex = 85
		Me._Label1_26.Text = "Cotis"
		Me._Label1_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_24
		'
		Me._Label1_24.BackColor = System.Drawing.Color.Transparent
		Me._Label1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
		Me._Label1_24.Location = New System.Drawing.Point(21, 359)
		Me._Label1_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_24.Name = "_Label1_24"
		Me._Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_24.Size = New System.Drawing.Size(47, 16)
		Me._Label1_24.TabIndex = 84
		Me._Label1_24.Text = "Bases"
		'
		'_Label1_10
		'
		Me._Label1_10.BackColor = System.Drawing.Color.Transparent
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
		Me._Label1_10.Location = New System.Drawing.Point(656, 366)
		Me._Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.Size = New System.Drawing.Size(69, 16)
		Me._Label1_10.TabIndex = 83
		Me._Label1_10.Text = "Tot Frais"
		Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_29
		'
		Me._Label1_29.BackColor = System.Drawing.Color.Transparent
		Me._Label1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_29, CType(29, Short))
		Me._Label1_29.Location = New System.Drawing.Point(2, 299)
		Me._Label1_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_29.Name = "_Label1_29"
		Me._Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_29.Size = New System.Drawing.Size(881, 25)
		Me._Label1_29.TabIndex = 76
		Me._Label1_29.Text = "* TSE = Taxe Spéciale d'Equipement"
		'
		'_Label1_9
		'
		Me._Label1_9.BackColor = System.Drawing.Color.Transparent
		Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
		Me._Label1_9.Location = New System.Drawing.Point(480, 80)
		Me._Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(113, 82)
		Me._Label1_9.TabIndex = 73
		Me._Label1_9.Text = "TSE *"
		Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.Color.Transparent
		Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
		Me._Label1_1.Location = New System.Drawing.Point(896, 690)
		Me._Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(113, 77)
		Me._Label1_1.TabIndex = 72
		Me._Label1_1.Text = "TSE n"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_1.Visible = False
		'
		'lbl_totDEGred
		'
		Me.lbl_totDEGred.BackColor = System.Drawing.Color.Transparent
		Me.lbl_totDEGred.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_totDEGred.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_totDEGred.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_totDEGred.Location = New System.Drawing.Point(1, 537)
		Me.lbl_totDEGred.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_totDEGred.Name = "lbl_totDEGred"
		Me.lbl_totDEGred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_totDEGred.Size = New System.Drawing.Size(215, 29)
		Me.lbl_totDEGred.TabIndex = 71
		Me.lbl_totDEGred.Text = "Tot-DEG"
		Me.lbl_totDEGred.Visible = False
		'
		'lbl_totMerRed
		'
		Me.lbl_totMerRed.BackColor = System.Drawing.Color.Transparent
		Me.lbl_totMerRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_totMerRed.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_totMerRed.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_totMerRed.Location = New System.Drawing.Point(431, 537)
		Me.lbl_totMerRed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_totMerRed.Name = "lbl_totMerRed"
		Me.lbl_totMerRed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_totMerRed.Size = New System.Drawing.Size(177, 29)
		Me.lbl_totMerRed.TabIndex = 70
		Me.lbl_totMerRed.Text = "Tot-MER"
		Me.lbl_totMerRed.Visible = False
		'
		'_Label1_4
		'
		Me._Label1_4.BackColor = System.Drawing.Color.Transparent
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
		Me._Label1_4.Location = New System.Drawing.Point(180, 32)
		Me._Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(76, 16)
		Me._Label1_4.TabIndex = 67
		Me._Label1_4.Text = "Code IFP"
		'
		'lbllibcom
		'
		Me.lbllibcom.BackColor = System.Drawing.Color.Transparent
		Me.lbllibcom.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbllibcom.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbllibcom.Location = New System.Drawing.Point(340, 32)
		Me.lbllibcom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbllibcom.Name = "lbllibcom"
		Me.lbllibcom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbllibcom.Size = New System.Drawing.Size(51, 16)
		Me.lbllibcom.TabIndex = 65
		Me.lbllibcom.Text = "Libellé"
		'
		'lblccocom
		'
		Me.lblccocom.BackColor = System.Drawing.Color.Transparent
		Me.lblccocom.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblccocom.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblccocom.Location = New System.Drawing.Point(5, 32)
		Me.lblccocom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblccocom.Name = "lblccocom"
		Me.lblccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblccocom.Size = New System.Drawing.Size(73, 16)
		Me.lblccocom.TabIndex = 64
		Me.lblccocom.Text = "Commune"
		'
		'lblLiccollec
		'
		Me.lblLiccollec.BackColor = System.Drawing.Color.Transparent
		Me.lblLiccollec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLiccollec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLiccollec.Location = New System.Drawing.Point(412, 783)
		Me.lblLiccollec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblLiccollec.Name = "lblLiccollec"
		Me.lblLiccollec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLiccollec.Size = New System.Drawing.Size(51, 16)
		Me.lblLiccollec.TabIndex = 61
		Me.lblLiccollec.Text = "Libellé"
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.Color.Transparent
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
		Me._Label2_0.Location = New System.Drawing.Point(412, 725)
		Me._Label2_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(51, 16)
		Me._Label2_0.TabIndex = 60
		Me._Label2_0.Text = "Libellé"
		'
		'_Label9_0
		'
		Me._Label9_0.BackColor = System.Drawing.Color.Transparent
		Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(Me._Label9_0, CType(0, Short))
		Me._Label9_0.Location = New System.Drawing.Point(412, 753)
		Me._Label9_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label9_0.Name = "_Label9_0"
		Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_0.Size = New System.Drawing.Size(51, 16)
		Me._Label9_0.TabIndex = 59
		Me._Label9_0.Text = "Libellé"
		'
		'lbltyptrait
		'
		Me.lbltyptrait.BackColor = System.Drawing.Color.Transparent
		Me.lbltyptrait.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltyptrait.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltyptrait.Location = New System.Drawing.Point(16, 818)
		Me.lbltyptrait.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbltyptrait.Name = "lbltyptrait"
		Me.lbltyptrait.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltyptrait.Size = New System.Drawing.Size(143, 16)
		Me.lbltyptrait.TabIndex = 58
		Me.lbltyptrait.Text = "Type de traitement"
		'
		'lbltypgrp
		'
		Me.lbltypgrp.BackColor = System.Drawing.Color.Transparent
		Me.lbltypgrp.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbltypgrp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbltypgrp.Location = New System.Drawing.Point(20, 784)
		Me.lbltypgrp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbltypgrp.Name = "lbltypgrp"
		Me.lbltypgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbltypgrp.Size = New System.Drawing.Size(61, 16)
		Me.lbltypgrp.TabIndex = 57
		Me.lbltypgrp.Text = "Inter-Co"
		'
		'_Label10_0
		'
		Me._Label10_0.BackColor = System.Drawing.Color.Transparent
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.SetIndex(Me._Label10_0, CType(0, Short))
		Me._Label10_0.Location = New System.Drawing.Point(20, 754)
		Me._Label10_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(73, 16)
		Me._Label10_0.TabIndex = 56
		Me._Label10_0.Text = "Commune"
		'
		'lblccodir
		'
		Me.lblccodir.BackColor = System.Drawing.Color.Transparent
		Me.lblccodir.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblccodir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblccodir.Location = New System.Drawing.Point(20, 729)
		Me.lblccodir.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblccodir.Name = "lblccodir"
		Me.lblccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblccodir.Size = New System.Drawing.Size(69, 16)
		Me.lblccodir.TabIndex = 55
		Me.lblccodir.Text = "Direction"
		'
		'_Label3_0
		'
		Me._Label3_0.BackColor = System.Drawing.Color.Transparent
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(20, 638)
		Me._Label3_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(77, 36)
		Me._Label3_0.TabIndex = 45
		Me._Label3_0.Text = "Année imposition"
		'
		'lbldmajo
		'
		Me.lbldmajo.BackColor = System.Drawing.Color.Transparent
		Me.lbldmajo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbldmajo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbldmajo.Location = New System.Drawing.Point(652, 638)
		Me.lbldmajo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbldmajo.Name = "lbldmajo"
		Me.lbldmajo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbldmajo.Size = New System.Drawing.Size(88, 32)
		Me.lbldmajo.TabIndex = 44
		Me.lbldmajo.Text = "Date limite paiement"
		'
		'lbldmer
		'
		Me.lbldmer.BackColor = System.Drawing.Color.Transparent
		Me.lbldmer.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbldmer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbldmer.Location = New System.Drawing.Point(381, 638)
		Me.lbldmer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbldmer.Name = "lbldmer"
		Me.lbldmer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbldmer.Size = New System.Drawing.Size(129, 31)
		Me.lbldmer.TabIndex = 43
		Me.lbldmer.Text = "Date de mise en recouvrement"
		'
		'lblnumrol
		'
		Me.lblnumrol.BackColor = System.Drawing.Color.Transparent
		Me.lblnumrol.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblnumrol.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblnumrol.Location = New System.Drawing.Point(192, 639)
		Me.lblnumrol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblnumrol.Name = "lblnumrol"
		Me.lblnumrol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblnumrol.Size = New System.Drawing.Size(83, 33)
		Me.lblnumrol.TabIndex = 42
		Me.lblnumrol.Text = "Numéro du rôle"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(192, 672)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(88, 32)
		Me.Label4.TabIndex = 41
		Me.Label4.Text = "Numéro du 2è rôle"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(381, 671)
		Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(129, 31)
		Me.Label5.TabIndex = 40
		Me.Label5.Text = "Date de mise en recouvrement"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(652, 671)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(88, 32)
		Me.Label6.TabIndex = 39
		Me.Label6.Text = "Date limite paiement"
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.Color.Transparent
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
		Me._Label1_0.Location = New System.Drawing.Point(0, 571)
		Me._Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(195, 16)
		Me._Label1_0.TabIndex = 31
		Me._Label1_0.Text = "Tot Prélèvt / BNC élevée"
		Me._Label1_0.Visible = False
		'
		'_Label1_8
		'
		Me._Label1_8.BackColor = System.Drawing.Color.Transparent
		Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
		Me._Label1_8.Location = New System.Drawing.Point(896, 602)
		Me._Label1_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(113, 77)
		Me._Label1_8.TabIndex = 29
		Me._Label1_8.Text = "Département"
		Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label1_8.Visible = False
		'
		'_Label1_7
		'
		Me._Label1_7.BackColor = System.Drawing.Color.Transparent
		Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
		Me._Label1_7.Location = New System.Drawing.Point(368, 80)
		Me._Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(113, 82)
		Me._Label1_7.TabIndex = 28
		Me._Label1_7.Text = "Inter-Co"
		Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_6
		'
		Me._Label1_6.BackColor = System.Drawing.Color.Transparent
		Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
		Me._Label1_6.Location = New System.Drawing.Point(256, 80)
		Me._Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(113, 82)
		Me._Label1_6.TabIndex = 27
		Me._Label1_6.Text = "Syndicat"
		Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_5
		'
		Me._Label1_5.BackColor = System.Drawing.Color.Transparent
		Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
		Me._Label1_5.Location = New System.Drawing.Point(144, 58)
		Me._Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(112, 22)
		Me._Label1_5.TabIndex = 26
		Me._Label1_5.Text = "Commune"
		Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(1, 0)
		Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(877, 23)
		Me.lblTitre.TabIndex = 24
		Me.lblTitre.Text = "AGREGATS COMMUNE"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label1_13
		'
		Me._Label1_13.BackColor = System.Drawing.Color.Transparent
		Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
		Me._Label1_13.Location = New System.Drawing.Point(209, 161)
		Me._Label1_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_13.Size = New System.Drawing.Size(190, 137)
		Me._Label1_13.TabIndex = 23
		Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_15
		'
		Me._Label1_15.BackColor = System.Drawing.Color.Transparent
		Me._Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
		Me._Label1_15.Location = New System.Drawing.Point(629, 161)
		Me._Label1_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_15.Name = "_Label1_15"
		Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_15.Size = New System.Drawing.Size(249, 137)
		Me._Label1_15.TabIndex = 22
		Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_18
		'
		Me._Label1_18.BackColor = System.Drawing.Color.Transparent
		Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
		Me._Label1_18.Location = New System.Drawing.Point(8, 247)
		Me._Label1_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_18.Name = "_Label1_18"
		Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_18.Size = New System.Drawing.Size(56, 16)
		Me._Label1_18.TabIndex = 20
		Me._Label1_18.Text = "Tot NV"
		'
		'_Label1_22
		'
		Me._Label1_22.BackColor = System.Drawing.Color.Transparent
		Me._Label1_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
		Me._Label1_22.Location = New System.Drawing.Point(429, 174)
		Me._Label1_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_22.Name = "_Label1_22"
		Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_22.Size = New System.Drawing.Size(168, 16)
		Me._Label1_22.TabIndex = 19
		Me._Label1_22.Text = "Tot Cotisations brutes"
		'
		'_Label1_23
		'
		Me._Label1_23.BackColor = System.Drawing.Color.Transparent
		Me._Label1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_23, CType(23, Short))
		Me._Label1_23.Location = New System.Drawing.Point(429, 220)
		Me._Label1_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_23.Name = "_Label1_23"
		Me._Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_23.Size = New System.Drawing.Size(68, 16)
		Me._Label1_23.TabIndex = 18
		Me._Label1_23.Text = "Tot Frais"
		'
		'_Label1_25
		'
		Me._Label1_25.BackColor = System.Drawing.Color.Transparent
		Me._Label1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_25, CType(25, Short))
		Me._Label1_25.Location = New System.Drawing.Point(429, 247)
		Me._Label1_25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_25.Name = "_Label1_25"
		Me._Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_25.Size = New System.Drawing.Size(69, 16)
		Me._Label1_25.TabIndex = 17
		Me._Label1_25.Text = "Tot MER"
		'
		'_Label1_2
		'
		Me._Label1_2.BackColor = System.Drawing.Color.Transparent
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
		Me._Label1_2.Location = New System.Drawing.Point(7, 87)
		Me._Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(99, 16)
		Me._Label1_2.TabIndex = 16
		Me._Label1_2.Text = "Bases"
		'
		'_Label1_21
		'
		Me._Label1_21.BackColor = System.Drawing.Color.Transparent
		Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
		Me._Label1_21.Location = New System.Drawing.Point(7, 135)
		Me._Label1_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_21.Name = "_Label1_21"
		Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_21.Size = New System.Drawing.Size(84, 16)
		Me._Label1_21.TabIndex = 15
		Me._Label1_21.Text = "Cotisations"
		'
		'_Label1_31
		'
		Me._Label1_31.BackColor = System.Drawing.Color.Transparent
		Me._Label1_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_31, CType(31, Short))
		Me._Label1_31.Location = New System.Drawing.Point(178, 356)
		Me._Label1_31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_31.Name = "_Label1_31"
		Me._Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_31.Size = New System.Drawing.Size(90, 84)
		Me._Label1_31.TabIndex = 89
		Me._Label1_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_32
		'
		Me._Label1_32.BackColor = System.Drawing.Color.Transparent
		Me._Label1_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_32, CType(32, Short))
		Me._Label1_32.Location = New System.Drawing.Point(0, 335)
		Me._Label1_32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_32.Name = "_Label1_32"
		Me._Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_32.Size = New System.Drawing.Size(91, 23)
		Me._Label1_32.TabIndex = 90
		Me._Label1_32.Text = "THLV"
		Me._Label1_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_35
		'
		Me._Label1_35.BackColor = System.Drawing.Color.Transparent
		Me._Label1_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_35, CType(35, Short))
		Me._Label1_35.Location = New System.Drawing.Point(543, 356)
		Me._Label1_35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_35.Name = "_Label1_35"
		Me._Label1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_35.Size = New System.Drawing.Size(99, 84)
		Me._Label1_35.TabIndex = 113
		Me._Label1_35.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_3
		'
		Me._Label1_3.BackColor = System.Drawing.Color.Transparent
		Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
		Me._Label1_3.Location = New System.Drawing.Point(0, 80)
		Me._Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(144, 82)
		Me._Label1_3.TabIndex = 25
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label8.Location = New System.Drawing.Point(1, 58)
		Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label8.MaximumSize = New System.Drawing.Size(182, 104)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(143, 22)
		Me.Label8.TabIndex = 95
		Me.Label8.Text = "TH"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Surface_2
		'
		Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_2.FillColor = System.Drawing.Color.Black
		Me._Surface_2.Location = New System.Drawing.Point(1, 47)
		Me._Surface_2.Name = "_Surface_2"
		Me._Surface_2.Size = New System.Drawing.Size(658, 195)
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.Location = New System.Drawing.Point(144, 80)
		Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(112, 82)
		Me.Label7.TabIndex = 136
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label14.Location = New System.Drawing.Point(256, 58)
		Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(112, 22)
		Me.Label14.TabIndex = 138
		Me.Label14.Text = "Syndicat"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label13.Location = New System.Drawing.Point(368, 58)
		Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(113, 22)
		Me.Label13.TabIndex = 139
		Me.Label13.Text = "Inter-Co"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label15.Location = New System.Drawing.Point(480, 58)
		Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(113, 22)
		Me.Label15.TabIndex = 140
		Me.Label15.Text = "TSE * "
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label16.Location = New System.Drawing.Point(592, 58)
		Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(151, 22)
		Me.Label16.TabIndex = 141
		Me.Label16.Text = "TSE * Autres"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label17.Location = New System.Drawing.Point(744, 58)
		Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(134, 22)
		Me.Label17.TabIndex = 142
		Me.Label17.Text = "GEMAPI"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label18.Location = New System.Drawing.Point(89, 335)
		Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(90, 23)
		Me.Label18.TabIndex = 143
		Me.Label18.Text = "Commune"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.Color.Transparent
		Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label19.Location = New System.Drawing.Point(178, 335)
		Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(90, 23)
		Me.Label19.TabIndex = 144
		Me.Label19.Text = "Syndicat"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.Color.Transparent
		Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label20.Location = New System.Drawing.Point(267, 335)
		Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(89, 23)
		Me.Label20.TabIndex = 145
		Me.Label20.Text = "Inter-Co"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.Transparent
		Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label21.Location = New System.Drawing.Point(355, 335)
		Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(91, 23)
		Me.Label21.TabIndex = 146
		Me.Label21.Text = "TSE *"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.Color.Transparent
		Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label22.Location = New System.Drawing.Point(445, 335)
		Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(98, 23)
		Me.Label22.TabIndex = 147
		Me.Label22.Text = "TSE autres*"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.Transparent
		Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label23.Location = New System.Drawing.Point(544, 335)
		Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(98, 23)
		Me.Label23.TabIndex = 148
		Me.Label23.Text = "GEMAPI"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frmCommuneAgregatTH
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1032, 855)
		Me.Controls.Add(Me.Label23)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Label20)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.totbitsea)
		Me.Controls.Add(Me.totctsea)
		Me.Controls.Add(Me.totbitse)
		Me.Controls.Add(Me.totctse2)
		Me.Controls.Add(Me.totPlaft)
		Me.Controls.Add(Me.paslissagetse)
		Me.Controls.Add(Me.paslissageic)
		Me.Controls.Add(Me.paslissagesynd)
		Me.Controls.Add(Me.paslissagecne)
		Me.Controls.Add(Me.paslissagegp)
		Me.Controls.Add(Me.paslissagegemapi)
		Me.Controls.Add(Me.totexorefth)
		Me.Controls.Add(Me.libgemapi)
		Me.Controls.Add(Me.totcgemapithlv)
		Me.Controls.Add(Me.totbgemapithlv)
		Me.Controls.Add(Me.totFrais)
		Me.Controls.Add(Me.totcgemapi)
		Me.Controls.Add(Me.totbgemapi)
		Me.Controls.Add(Me.codorigthlv)
		Me.Controls.Add(Me.totbicthlv)
		Me.Controls.Add(Me.totcicthlv)
		Me.Controls.Add(Me.totBTSEgp)
		Me.Controls.Add(Me.totCTSEgp)
		Me.Controls.Add(Me.totprelev15)
		Me.Controls.Add(Me.totcsyndthlv)
		Me.Controls.Add(Me.totbsyndthlv)
		Me.Controls.Add(Me.totMERthlv)
		Me.Controls.Add(Me.totfraisthlv)
		Me.Controls.Add(Me.cotistotalthlv)
		Me.Controls.Add(Me.totccnethlv)
		Me.Controls.Add(Me.totbcnethlv)
		Me.Controls.Add(Me.TotPrelevthlv)
		Me.Controls.Add(Me.totCTSEn)
		Me.Controls.Add(Me.totBTSEn)
		Me.Controls.Add(Me.totDEGred)
		Me.Controls.Add(Me.totMerRed)
		Me.Controls.Add(Me.ifp)
		Me.Controls.Add(Me.libcom)
		Me.Controls.Add(Me.ccocom)
		Me.Controls.Add(Me.libInterCo)
		Me.Controls.Add(Me.libdir)
		Me.Controls.Add(Me.ccodep)
		Me.Controls.Add(Me.label11)
		Me.Controls.Add(Me.typtrait)
		Me.Controls.Add(Me.numgrp)
		Me.Controls.Add(Me.typgrp)
		Me.Controls.Add(Me.text3)
		Me.Controls.Add(Me.ccodir)
		Me.Controls.Add(Me.AnneeTrait)
		Me.Controls.Add(Me.dtmajo1)
		Me.Controls.Add(Me.dtrecouv1)
		Me.Controls.Add(Me.numrol1)
		Me.Controls.Add(Me.numrol2)
		Me.Controls.Add(Me.dtrecouv2)
		Me.Controls.Add(Me.dtmajo2)
		Me.Controls.Add(Me.TotPrelev)
		Me.Controls.Add(Me.totBCne)
		Me.Controls.Add(Me.totCCne)
		Me.Controls.Add(Me.totBSynd)
		Me.Controls.Add(Me.totCSynd)
		Me.Controls.Add(Me.totBIC)
		Me.Controls.Add(Me.totCIC)
		Me.Controls.Add(Me.totBDept)
		Me.Controls.Add(Me.totCDept)
		Me.Controls.Add(Me.totBTSE)
		Me.Controls.Add(Me.totCTSE)
		Me.Controls.Add(Me.totDegMUG)
		Me.Controls.Add(Me.totNV)
		Me.Controls.Add(Me.cotistotal)
		Me.Controls.Add(Me.totmths)
		Me.Controls.Add(Me.totMER)
		Me.Controls.Add(Me._Label1_39)
		Me.Controls.Add(Me._Label1_38)
		Me.Controls.Add(Me._Label1_17)
		Me.Controls.Add(Me._Label1_37)
		Me.Controls.Add(Me._Label1_36)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me._Label1_20)
		Me.Controls.Add(Me._Label1_34)
		Me.Controls.Add(Me._Label1_16)
		Me.Controls.Add(Me._Label1_33)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me._Label1_19)
		Me.Controls.Add(Me._Label1_14)
		Me.Controls.Add(Me._Label1_12)
		Me.Controls.Add(Me.lbl_Label1)
		Me.Controls.Add(Me._Label1_11)
		Me.Controls.Add(Me._Label1_30)
		Me.Controls.Add(Me._Label1_28)
		Me.Controls.Add(Me._Label1_27)
		Me.Controls.Add(Me._Label1_26)
		Me.Controls.Add(Me._Label1_24)
		Me.Controls.Add(Me._Label1_10)
		Me.Controls.Add(Me._Label1_29)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me.lbl_totDEGred)
		Me.Controls.Add(Me.lbl_totMerRed)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me.lbllibcom)
		Me.Controls.Add(Me.lblccocom)
		Me.Controls.Add(Me.lblLiccollec)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me._Label9_0)
		Me.Controls.Add(Me.lbltyptrait)
		Me.Controls.Add(Me.lbltypgrp)
		Me.Controls.Add(Me._Label10_0)
		Me.Controls.Add(Me.lblccodir)
		Me.Controls.Add(Me._Label3_0)
		Me.Controls.Add(Me.lbldmajo)
		Me.Controls.Add(Me.lbldmer)
		Me.Controls.Add(Me.lblnumrol)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me._Label1_6)
		Me.Controls.Add(Me._Label1_5)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me._Label1_13)
		Me.Controls.Add(Me._Label1_15)
		Me.Controls.Add(Me._Label1_18)
		Me.Controls.Add(Me._Label1_22)
		Me.Controls.Add(Me._Label1_23)
		Me.Controls.Add(Me._Label1_25)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Label1_21)
		Me.Controls.Add(Me._Label1_31)
		Me.Controls.Add(Me._Label1_32)
		Me.Controls.Add(Me._Label1_35)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmCommuneAgregatTH"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
