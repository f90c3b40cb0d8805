Option Strict Off
Option Explicit On
Partial Class frmCotisIFER
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.nbsnr3 = New System.Windows.Forms.TextBox
		Me.nbsn03 = New System.Windows.Forms.TextBox
		Me.nbtpr4_ = New System.Windows.Forms.TextBox
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.cadre_total_ifer = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.frmIFERquaterA = New System.Windows.Forms.Panel
		Me.bn10ad = New System.Windows.Forms.TextBox
		Me.nbsn10 = New System.Windows.Forms.TextBox
		Me.txeimr = New System.Windows.Forms.TextBox
		Me.mctpmr = New System.Windows.Forms.TextBox
		Me.frm_iferquaterA = New System.Windows.Forms.Panel
		Me.lbl_iferquaterA = New System.Windows.Forms.Label
		Me.mntpm8 = New System.Windows.Forms.TextBox
		Me.mntpm9 = New System.Windows.Forms.TextBox
		Me.nbsn09 = New System.Windows.Forms.TextBox
		Me.nbsn08 = New System.Windows.Forms.TextBox
		Me.mnsnr2 = New System.Windows.Forms.TextBox
		Me.mnsnr4 = New System.Windows.Forms.TextBox
		Me.mnsnr3 = New System.Windows.Forms.TextBox
		Me.mnsnr1 = New System.Windows.Forms.TextBox
		Me.nbsnr2 = New System.Windows.Forms.TextBox
		Me.nbsnr4 = New System.Windows.Forms.TextBox
		Me.nbsnr1 = New System.Windows.Forms.TextBox
		Me.mosnfg = New System.Windows.Forms.TextBox
		Me.bn10af = New System.Windows.Forms.TextBox
		Me.mntprp = New System.Windows.Forms.TextBox
		Me.nbsn06 = New System.Windows.Forms.TextBox
		Me.nbsn07 = New System.Windows.Forms.TextBox
		Me.lib_ref_mntpva = New System.Windows.Forms.Label
		Me._Label7_13 = New System.Windows.Forms.Label
		Me.nbsn05 = New System.Windows.Forms.TextBox
		Me._Label7_12 = New System.Windows.Forms.Label
		Me.mntpm1 = New System.Windows.Forms.TextBox
		Me._Label7_11 = New System.Windows.Forms.Label
		Me.mntpm3 = New System.Windows.Forms.TextBox
		Me.mntpm4 = New System.Windows.Forms.TextBox
		Me.mntpm2 = New System.Windows.Forms.TextBox
		Me.mntpm5 = New System.Windows.Forms.TextBox
		Me.mntpm7 = New System.Windows.Forms.TextBox
		Me.mntpm6 = New System.Windows.Forms.TextBox
		Me.nbsn01 = New System.Windows.Forms.TextBox
		Me.nbsn04 = New System.Windows.Forms.TextBox
		Me.nbsn02 = New System.Windows.Forms.TextBox
		Me.lbl_anneeparcourskm = New System.Windows.Forms.Label
		Me._Label5_32 = New System.Windows.Forms.Label
		Me._Label5_21 = New System.Windows.Forms.Label
		Me._Label5_24 = New System.Windows.Forms.Label
		Me._Label5_9 = New System.Windows.Forms.Label
		Me._Label5_6 = New System.Windows.Forms.Label
		Me._Label5_14 = New System.Windows.Forms.Label
		Me._Label5_13 = New System.Windows.Forms.Label
		Me._Label5_17 = New System.Windows.Forms.Label
		Me._Label5_18 = New System.Windows.Forms.Label
		Me._Label5_19 = New System.Windows.Forms.Label
		Me._Label5_20 = New System.Windows.Forms.Label
		Me._Label5_15 = New System.Windows.Forms.Label
		Me._Label5_16 = New System.Windows.Forms.Label
		Me._Label5_10 = New System.Windows.Forms.Label
		Me.lbl_mntpmr = New System.Windows.Forms.Label
		Me.titre_cotisation = New System.Windows.Forms.Label
		Me._Label5_5 = New System.Windows.Forms.Label
		Me._Label5_7 = New System.Windows.Forms.Label
		Me._Label5_8 = New System.Windows.Forms.Label
		Me.titre_elementsAssiette = New System.Windows.Forms.Label
		Me._Label5_29 = New System.Windows.Forms.Label
		Me._Label5_28 = New System.Windows.Forms.Label
		Me._Label5_27 = New System.Windows.Forms.Label
		Me._Label5_26 = New System.Windows.Forms.Label
		Me._Label5_25 = New System.Windows.Forms.Label
		Me._Label5_23 = New System.Windows.Forms.Label
		Me._Label5_22 = New System.Windows.Forms.Label
		Me._Label4_5 = New System.Windows.Forms.Label
		Me._Label5_2 = New System.Windows.Forms.Label
		Me._Label5_0 = New System.Windows.Forms.Label
		Me._Label5_3 = New System.Windows.Forms.Label
		Me._Label5_4 = New System.Windows.Forms.Label
		Me._Label5_11 = New System.Windows.Forms.Label
		Me._Label5_12 = New System.Windows.Forms.Label
		Me.titre_IFER_quaterA = New System.Windows.Forms.Label
		Me._Label5_30 = New System.Windows.Forms.Label
		Me.titre_tarifUnitaire = New System.Windows.Forms.Label
		Me._Label4_100 = New System.Windows.Forms.Label
		Me.frmIFERGquaterB = New System.Windows.Forms.Panel
		Me.morgoep2 = New System.Windows.Forms.TextBox
		Me.mocnoep2 = New System.Windows.Forms.TextBox
		Me.motpoep2 = New System.Windows.Forms.TextBox
		Me.bn10ae = New System.Windows.Forms.TextBox
		Me.quetge = New System.Windows.Forms.TextBox
		Me.mntpoep2 = New System.Windows.Forms.TextBox
		Me.mntpr6 = New System.Windows.Forms.TextBox
		Me.nbtpr6 = New System.Windows.Forms.TextBox
		Me.mntpr4 = New System.Windows.Forms.TextBox
		Me.nbtpr4 = New System.Windows.Forms.TextBox
		Me.bn10ag = New System.Windows.Forms.TextBox
		Me.bn10ah = New System.Windows.Forms.TextBox
		Me.motprp = New System.Windows.Forms.TextBox
		Me.nbtpr2 = New System.Windows.Forms.TextBox
		Me.mntpr2 = New System.Windows.Forms.TextBox
		Me.mntpt1 = New System.Windows.Forms.TextBox
		Me.mntpt2 = New System.Windows.Forms.TextBox
		Me.quett2 = New System.Windows.Forms.TextBox
		Me.quett1 = New System.Windows.Forms.TextBox
		Me.mntpt3 = New System.Windows.Forms.TextBox
		Me.quett3 = New System.Windows.Forms.TextBox
		Me.motpte = New System.Windows.Forms.TextBox
		Me.mctpte = New System.Windows.Forms.TextBox
		Me.mocnte = New System.Windows.Forms.TextBox
		Me.mocute = New System.Windows.Forms.TextBox
		Me._Label4_6 = New System.Windows.Forms.Label
		Me._Label3_29 = New System.Windows.Forms.Label
		Me._Label3_26 = New System.Windows.Forms.Label
		Me._Label3_28 = New System.Windows.Forms.Label
		Me._Label3_27 = New System.Windows.Forms.Label
		Me._Label3_25 = New System.Windows.Forms.Label
		Me._Label3_24 = New System.Windows.Forms.Label
		Me._Label3_22 = New System.Windows.Forms.Label
		Me._Label3_4 = New System.Windows.Forms.Label
		Me._Label3_3 = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._Label3_99 = New System.Windows.Forms.Label
		Me._Label3_19 = New System.Windows.Forms.Label
		Me._Label3_114 = New System.Windows.Forms.Label
		Me._Label3_155 = New System.Windows.Forms.Label
		Me._Label3_158 = New System.Windows.Forms.Label
		Me._Label3_167 = New System.Windows.Forms.Label
		Me._Label3_12 = New System.Windows.Forms.Label
		Me._Label3_13 = New System.Windows.Forms.Label
		Me._Label3_17 = New System.Windows.Forms.Label
		Me._Label3_18 = New System.Windows.Forms.Label
		Me._Label3_21 = New System.Windows.Forms.Label
		Me._Label3_15 = New System.Windows.Forms.Label
		Me._Label3_16 = New System.Windows.Forms.Label
		Me._Label3_14 = New System.Windows.Forms.Label
		Me._Label3_170 = New System.Windows.Forms.Label
		Me._Label3_168 = New System.Windows.Forms.Label
		Me._Label3_23 = New System.Windows.Forms.Label
		Me._Label3_171 = New System.Windows.Forms.Label
		Me._Label3_20 = New System.Windows.Forms.Label
		Me._Label3_169 = New System.Windows.Forms.Label
		Me.frmIFERA = New System.Windows.Forms.Panel
		Me.bn07aa = New System.Windows.Forms.TextBox
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.mntpg6 = New System.Windows.Forms.TextBox
		Me.qutpg6 = New System.Windows.Forms.TextBox
		Me.modpg6 = New System.Windows.Forms.TextBox
		Me.mocug6 = New System.Windows.Forms.TextBox
		Me.mocng6 = New System.Windows.Forms.TextBox
		Me.mctpgz = New System.Windows.Forms.TextBox
		Me.motpgn = New System.Windows.Forms.TextBox
		Me.bn10ac = New System.Windows.Forms.TextBox
		Me.mocng5 = New System.Windows.Forms.TextBox
		Me.mocug5 = New System.Windows.Forms.TextBox
		Me.modpg5 = New System.Windows.Forms.TextBox
		Me.mocug4 = New System.Windows.Forms.TextBox
		Me.mocng4 = New System.Windows.Forms.TextBox
		Me.modpg3 = New System.Windows.Forms.TextBox
		Me.mocug3 = New System.Windows.Forms.TextBox
		Me.mocng3 = New System.Windows.Forms.TextBox
		Me.mocug1 = New System.Windows.Forms.TextBox
		Me.mocng1 = New System.Windows.Forms.TextBox
		Me.mocng2 = New System.Windows.Forms.TextBox
		Me.mocug2 = New System.Windows.Forms.TextBox
		Me.modpg2 = New System.Windows.Forms.TextBox
		Me.qutpg5 = New System.Windows.Forms.TextBox
		Me.mntpg5 = New System.Windows.Forms.TextBox
		Me.txcng4 = New System.Windows.Forms.TextBox
		Me.qutpg4 = New System.Windows.Forms.TextBox
		Me.mntpg4 = New System.Windows.Forms.TextBox
		Me.qutpg3 = New System.Windows.Forms.TextBox
		Me.mntpg3 = New System.Windows.Forms.TextBox
		Me.txcng2 = New System.Windows.Forms.TextBox
		Me.qutpg2 = New System.Windows.Forms.TextBox
		Me.mntpg2 = New System.Windows.Forms.TextBox
		Me.txcng1 = New System.Windows.Forms.TextBox
		Me.qutpg1 = New System.Windows.Forms.TextBox
		Me.mntpg1 = New System.Windows.Forms.TextBox
		Me._Label4_4 = New System.Windows.Forms.Label
		Me._Label7_17 = New System.Windows.Forms.Label
		Me._Label7_10 = New System.Windows.Forms.Label
		Me._Label7_4 = New System.Windows.Forms.Label
		Me.lbl_mctpgz = New System.Windows.Forms.Label
		Me.lbl_bn10ac = New System.Windows.Forms.Label
		Me._Label7_16 = New System.Windows.Forms.Label
		Me._Label7_15 = New System.Windows.Forms.Label
		Me._Label7_14 = New System.Windows.Forms.Label
		Me._Label7_9 = New System.Windows.Forms.Label
		Me._Label7_8 = New System.Windows.Forms.Label
		Me._Label7_7 = New System.Windows.Forms.Label
		Me._Label7_6 = New System.Windows.Forms.Label
		Me._Label7_5 = New System.Windows.Forms.Label
		Me._Label7_2 = New System.Windows.Forms.Label
		Me._Label7_0 = New System.Windows.Forms.Label
		Me._Label7_142 = New System.Windows.Forms.Label
		Me._Label7_141 = New System.Windows.Forms.Label
		Me._Label7_140 = New System.Windows.Forms.Label
		Me._Label7_136 = New System.Windows.Forms.Label
		Me._Label7_134 = New System.Windows.Forms.Label
		Me._Label7_132 = New System.Windows.Forms.Label
		Me._Label7_130 = New System.Windows.Forms.Label
		Me._Label7_125 = New System.Windows.Forms.Label
		Me._Label7_123 = New System.Windows.Forms.Label
		Me._Label7_131 = New System.Windows.Forms.Label
		Me._Label7_133 = New System.Windows.Forms.Label
		Me._Label3_135 = New System.Windows.Forms.Label
		Me._Label7_129 = New System.Windows.Forms.Label
		Me._Label7_127 = New System.Windows.Forms.Label
		Me._Label7_137 = New System.Windows.Forms.Label
		Me.lbl_motpgn = New System.Windows.Forms.Label
		Me._Label7_126 = New System.Windows.Forms.Label
		Me._Label7_3 = New System.Windows.Forms.Label
		Me._Label7_18 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.frmIFERDEF = New System.Windows.Forms.Panel
		Me.Label48 = New System.Windows.Forms.Label
		Me.daetaa1 = New System.Windows.Forms.TextBox
		Me.bn07d = New System.Windows.Forms.TextBox
		Me.daetaa = New System.Windows.Forms.TextBox
		Me.mocnfpp2 = New System.Windows.Forms.TextBox
		Me.txetch = New System.Windows.Forms.TextBox
		Me.mocnf1 = New System.Windows.Forms.TextBox
		Me.mocuf1 = New System.Windows.Forms.TextBox
		Me.modpf1 = New System.Windows.Forms.TextBox
		Me.mocnd1 = New System.Windows.Forms.TextBox
		Me.mocud1 = New System.Windows.Forms.TextBox
		Me.modpd1 = New System.Windows.Forms.TextBox
		Me.modpe1 = New System.Windows.Forms.TextBox
		Me.mocue1 = New System.Windows.Forms.TextBox
		Me.mocne1 = New System.Windows.Forms.TextBox
		Me.quetnu = New System.Windows.Forms.TextBox
		Me.mctpnu = New System.Windows.Forms.TextBox
		Me.motpnu = New System.Windows.Forms.TextBox
		Me.mntpnu = New System.Windows.Forms.TextBox
		Me.mntpcp = New System.Windows.Forms.TextBox
		Me.mntphp = New System.Windows.Forms.TextBox
		Me.mctpey = New System.Windows.Forms.TextBox
		Me.mntpeo = New System.Windows.Forms.TextBox
		Me.mntpch = New System.Windows.Forms.TextBox
		Me.mntphy = New System.Windows.Forms.TextBox
		Me.mctphp = New System.Windows.Forms.TextBox
		Me.quetch = New System.Windows.Forms.TextBox
		Me.quethy = New System.Windows.Forms.TextBox
		Me.quetcp = New System.Windows.Forms.TextBox
		Me.mntpey = New System.Windows.Forms.TextBox
		Me.queteo = New System.Windows.Forms.TextBox
		Me._Label3_30 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label3_179 = New System.Windows.Forms.Label
		Me._Label3_166 = New System.Windows.Forms.Label
		Me._Label3_165 = New System.Windows.Forms.Label
		Me._Label3_163 = New System.Windows.Forms.Label
		Me._Label3_162 = New System.Windows.Forms.Label
		Me._Label3_161 = New System.Windows.Forms.Label
		Me._Label3_11 = New System.Windows.Forms.Label
		Me._Label3_9 = New System.Windows.Forms.Label
		Me._Label3_5 = New System.Windows.Forms.Label
		Me._Label3_8 = New System.Windows.Forms.Label
		Me._Label3_7 = New System.Windows.Forms.Label
		Me._Label3_6 = New System.Windows.Forms.Label
		Me._Label4_2 = New System.Windows.Forms.Label
		Me._Label3_113 = New System.Windows.Forms.Label
		Me._Label3_112 = New System.Windows.Forms.Label
		Me._Label3_85 = New System.Windows.Forms.Label
		Me._Label3_79 = New System.Windows.Forms.Label
		Me._Label3_58 = New System.Windows.Forms.Label
		Me._Label3_57 = New System.Windows.Forms.Label
		Me._Label3_56 = New System.Windows.Forms.Label
		Me._Label3_75 = New System.Windows.Forms.Label
		Me._Label3_71 = New System.Windows.Forms.Label
		Me._Label3_59 = New System.Windows.Forms.Label
		Me._Label3_61 = New System.Windows.Forms.Label
		Me._Label3_84 = New System.Windows.Forms.Label
		Me._Label3_62 = New System.Windows.Forms.Label
		Me._Label3_10 = New System.Windows.Forms.Label
		Me._Label3_66 = New System.Windows.Forms.Label
		Me._Label3_164 = New System.Windows.Forms.Label
		Me._Label3_81 = New System.Windows.Forms.Label
		Me._Label3_64 = New System.Windows.Forms.Label
		Me._Label3_177 = New System.Windows.Forms.Label
		Me._Label3_178 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.Label46 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.tbInfo = New System.Windows.Forms.TabControl
		Me.TabIFERDEF = New System.Windows.Forms.TabPage
		Me.TabIFERGquaterB = New System.Windows.Forms.TabPage
		Me.TabIFERHA = New System.Windows.Forms.TabPage
		Me.TabIFERA = New System.Windows.Forms.TabPage
		Me.mntpr3 = New System.Windows.Forms.TextBox
		Me.mntpr4_ = New System.Windows.Forms.TextBox
		Me.nbtpr3 = New System.Windows.Forms.TextBox
		Me.bn10acp4 = New System.Windows.Forms.TextBox
		Me.mntpmr = New System.Windows.Forms.TextBox
		Me.nbtpsn = New System.Windows.Forms.TextBox
		Me.bn10ab = New System.Windows.Forms.TextBox
		Me.bn10aap2 = New System.Windows.Forms.TextBox
		Me.bn10aap3 = New System.Windows.Forms.TextBox
		Me.bn10aep4 = New System.Windows.Forms.TextBox
		Me.mntpva = New System.Windows.Forms.TextBox
		Me._bn10b_0 = New System.Windows.Forms.TextBox
		Me.bn10a = New System.Windows.Forms.TextBox
		Me.mbbsav = New System.Windows.Forms.TextBox
		Me.mntpisomme = New System.Windows.Forms.TextBox
		Me.lib_mntpva = New System.Windows.Forms.TextBox
		Me._Label3_160 = New System.Windows.Forms.Label
		Me._Label3_159 = New System.Windows.Forms.Label
		Me._Label3_157 = New System.Windows.Forms.Label
		Me._Label3_156 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.bn10b = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		Me.frmIFERquaterA.SuspendLayout()
		Me.frm_iferquaterA.SuspendLayout()
		Me.frmIFERGquaterB.SuspendLayout()
		Me.frmIFERA.SuspendLayout()
		Me.frmIFERDEF.SuspendLayout()
		Me.tbInfo.SuspendLayout()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bn10b, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'nbsnr3
		'
		Me.nbsnr3.AcceptsReturn = True
		Me.nbsnr3.BackColor = System.Drawing.SystemColors.Window
		Me.nbsnr3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsnr3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsnr3.Location = New System.Drawing.Point(416, 355)
		Me.nbsnr3.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsnr3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsnr3.MaxLength = 0
		Me.nbsnr3.Name = "nbsnr3"
		Me.nbsnr3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsnr3.Size = New System.Drawing.Size(120, 22)
		Me.nbsnr3.TabIndex = 139
		Me.nbsnr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.nbsnr3, "Biens affectés à la recherche")
		'
		'nbsn03
		'
		Me.nbsn03.AcceptsReturn = True
		Me.nbsn03.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn03.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn03.Location = New System.Drawing.Point(416, 68)
		Me.nbsn03.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn03.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn03.MaxLength = 0
		Me.nbsn03.Name = "nbsn03"
		Me.nbsn03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn03.Size = New System.Drawing.Size(120, 22)
		Me.nbsn03.TabIndex = 52
		Me.nbsn03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.nbsn03, "Biens affectés à la recherche")
		'
		'nbtpr4_
		'
		Me.nbtpr4_.AcceptsReturn = True
		Me.nbtpr4_.BackColor = System.Drawing.SystemColors.Window
		Me.nbtpr4_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbtpr4_.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbtpr4_.Location = New System.Drawing.Point(1269, 871)
		Me.nbtpr4_.Margin = New System.Windows.Forms.Padding(4)
		Me.nbtpr4_.MaxLength = 0
		Me.nbtpr4_.Name = "nbtpr4_"
		Me.nbtpr4_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbtpr4_.Size = New System.Drawing.Size(120, 22)
		Me.nbtpr4_.TabIndex = 262
		Me.nbtpr4_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.nbtpr4_, "Biens affectés à la recherche")
		Me.nbtpr4_.Visible = False
		'
		'ShapeContainer2
		'
		Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer2.Name = "ShapeContainer2"
		Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_15, Me.cadre_total_ifer})
		Me.ShapeContainer2.Size = New System.Drawing.Size(1068, 612)
		Me.ShapeContainer2.TabIndex = 295
		Me.ShapeContainer2.TabStop = False
		'
		'_Surface_15
		'
		Me._Surface_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_15.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_15.FillColor = System.Drawing.Color.Black
		Me._Surface_15.Location = New System.Drawing.Point(0, 0)
		Me._Surface_15.Name = "_Surface_15"
		Me._Surface_15.Size = New System.Drawing.Size(365, 30)
		'
		'cadre_total_ifer
		'
		Me.cadre_total_ifer.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.cadre_total_ifer.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me.cadre_total_ifer.BorderColor = System.Drawing.SystemColors.WindowText
		Me.cadre_total_ifer.FillColor = System.Drawing.Color.Black
		Me.cadre_total_ifer.Location = New System.Drawing.Point(92, 469)
		Me.cadre_total_ifer.Name = "cadre_total_ifer"
		Me.cadre_total_ifer.Size = New System.Drawing.Size(630, 52)
		'
		'frmIFERquaterA
		'
		Me.frmIFERquaterA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.frmIFERquaterA.Controls.Add(Me.bn10ad)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn10)
		Me.frmIFERquaterA.Controls.Add(Me.txeimr)
		Me.frmIFERquaterA.Controls.Add(Me.mctpmr)
		Me.frmIFERquaterA.Controls.Add(Me.frm_iferquaterA)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm8)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm9)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn09)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn08)
		Me.frmIFERquaterA.Controls.Add(Me.mnsnr2)
		Me.frmIFERquaterA.Controls.Add(Me.mnsnr4)
		Me.frmIFERquaterA.Controls.Add(Me.mnsnr3)
		Me.frmIFERquaterA.Controls.Add(Me.mnsnr1)
		Me.frmIFERquaterA.Controls.Add(Me.nbsnr2)
		Me.frmIFERquaterA.Controls.Add(Me.nbsnr3)
		Me.frmIFERquaterA.Controls.Add(Me.nbsnr4)
		Me.frmIFERquaterA.Controls.Add(Me.nbsnr1)
		Me.frmIFERquaterA.Controls.Add(Me.mosnfg)
		Me.frmIFERquaterA.Controls.Add(Me.bn10af)
		Me.frmIFERquaterA.Controls.Add(Me.mntprp)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn06)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn07)
		Me.frmIFERquaterA.Controls.Add(Me.lib_ref_mntpva)
		Me.frmIFERquaterA.Controls.Add(Me._Label7_13)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn05)
		Me.frmIFERquaterA.Controls.Add(Me._Label7_12)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm1)
		Me.frmIFERquaterA.Controls.Add(Me._Label7_11)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm3)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm4)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm2)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm5)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm7)
		Me.frmIFERquaterA.Controls.Add(Me.mntpm6)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn01)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn04)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn03)
		Me.frmIFERquaterA.Controls.Add(Me.nbsn02)
		Me.frmIFERquaterA.Controls.Add(Me.lbl_anneeparcourskm)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_32)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_21)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_24)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_9)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_6)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_14)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_13)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_17)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_18)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_19)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_20)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_15)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_16)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_10)
		Me.frmIFERquaterA.Controls.Add(Me.lbl_mntpmr)
		Me.frmIFERquaterA.Controls.Add(Me.titre_cotisation)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_5)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_7)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_8)
		Me.frmIFERquaterA.Controls.Add(Me.titre_elementsAssiette)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_29)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_28)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_27)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_26)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_25)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_23)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_22)
		Me.frmIFERquaterA.Controls.Add(Me._Label4_5)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_2)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_0)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_3)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_4)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_11)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_12)
		Me.frmIFERquaterA.Controls.Add(Me.titre_IFER_quaterA)
		Me.frmIFERquaterA.Controls.Add(Me._Label5_30)
		Me.frmIFERquaterA.Controls.Add(Me.titre_tarifUnitaire)
		Me.frmIFERquaterA.Controls.Add(Me._Label4_100)
		Me.frmIFERquaterA.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmIFERquaterA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmIFERquaterA.Location = New System.Drawing.Point(0, 49)
		Me.frmIFERquaterA.Margin = New System.Windows.Forms.Padding(4)
		Me.frmIFERquaterA.Name = "frmIFERquaterA"
		Me.frmIFERquaterA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmIFERquaterA.Size = New System.Drawing.Size(1100, 582)
		Me.frmIFERquaterA.TabIndex = 39
		Me.frmIFERquaterA.Text = "Frame1"
		'
		'bn10ad
		'
		Me.bn10ad.AcceptsReturn = True
		Me.bn10ad.BackColor = System.Drawing.SystemColors.Window
		Me.bn10ad.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10ad.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10ad.Location = New System.Drawing.Point(725, 231)
		Me.bn10ad.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10ad.MaximumSize = New System.Drawing.Size(160, 22)
		Me.bn10ad.MaxLength = 0
		Me.bn10ad.Name = "bn10ad"
		Me.bn10ad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10ad.Size = New System.Drawing.Size(99, 22)
		Me.bn10ad.TabIndex = 257
		Me.bn10ad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn10
		'
		Me.nbsn10.AcceptsReturn = True
		Me.nbsn10.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn10.Location = New System.Drawing.Point(416, 256)
		Me.nbsn10.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn10.MaximumSize = New System.Drawing.Size(160, 23)
		Me.nbsn10.MaxLength = 0
		Me.nbsn10.Name = "nbsn10"
		Me.nbsn10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn10.Size = New System.Drawing.Size(120, 22)
		Me.nbsn10.TabIndex = 256
		Me.nbsn10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txeimr
		'
		Me.txeimr.AcceptsReturn = True
		Me.txeimr.BackColor = System.Drawing.SystemColors.Window
		Me.txeimr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txeimr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txeimr.Location = New System.Drawing.Point(725, 256)
		Me.txeimr.Margin = New System.Windows.Forms.Padding(4)
		Me.txeimr.MaximumSize = New System.Drawing.Size(160, 22)
		Me.txeimr.MaxLength = 0
		Me.txeimr.Name = "txeimr"
		Me.txeimr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txeimr.Size = New System.Drawing.Size(99, 22)
		Me.txeimr.TabIndex = 255
		Me.txeimr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mctpmr
		'
		Me.mctpmr.AcceptsReturn = True
		Me.mctpmr.BackColor = System.Drawing.SystemColors.Window
		Me.mctpmr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctpmr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctpmr.Location = New System.Drawing.Point(725, 283)
		Me.mctpmr.Margin = New System.Windows.Forms.Padding(4)
		Me.mctpmr.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mctpmr.MaxLength = 0
		Me.mctpmr.Name = "mctpmr"
		Me.mctpmr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctpmr.Size = New System.Drawing.Size(99, 22)
		Me.mctpmr.TabIndex = 213
		Me.mctpmr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'frm_iferquaterA
		'
		Me.frm_iferquaterA.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.frm_iferquaterA.Controls.Add(Me.lbl_iferquaterA)
		Me.frm_iferquaterA.Cursor = System.Windows.Forms.Cursors.Default
		Me.frm_iferquaterA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frm_iferquaterA.Location = New System.Drawing.Point(171, 473)
		Me.frm_iferquaterA.Margin = New System.Windows.Forms.Padding(4)
		Me.frm_iferquaterA.Name = "frm_iferquaterA"
		Me.frm_iferquaterA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frm_iferquaterA.Size = New System.Drawing.Size(204, 119)
		Me.frm_iferquaterA.TabIndex = 210
		Me.frm_iferquaterA.Text = "Frame1"
		Me.frm_iferquaterA.Visible = False
		'
		'lbl_iferquaterA
		'
		Me.lbl_iferquaterA.AutoSize = True
		Me.lbl_iferquaterA.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.lbl_iferquaterA.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_iferquaterA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_iferquaterA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_iferquaterA.Location = New System.Drawing.Point(0, 0)
		Me.lbl_iferquaterA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_iferquaterA.Name = "lbl_iferquaterA"
		Me.lbl_iferquaterA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_iferquaterA.Size = New System.Drawing.Size(317, 17)
		Me.lbl_iferquaterA.TabIndex = 211
		Me.lbl_iferquaterA.Text = "Vous n'avez pas accès à ces informations."
		Me.lbl_iferquaterA.Visible = False
		'
		'mntpm8
		'
		Me.mntpm8.AcceptsReturn = True
		Me.mntpm8.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm8.Location = New System.Drawing.Point(725, 138)
		Me.mntpm8.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm8.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm8.MaxLength = 0
		Me.mntpm8.Name = "mntpm8"
		Me.mntpm8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm8.Size = New System.Drawing.Size(99, 22)
		Me.mntpm8.TabIndex = 199
		Me.mntpm8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpm9
		'
		Me.mntpm9.AcceptsReturn = True
		Me.mntpm9.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm9.Location = New System.Drawing.Point(725, 208)
		Me.mntpm9.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm9.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm9.MaxLength = 0
		Me.mntpm9.Name = "mntpm9"
		Me.mntpm9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm9.Size = New System.Drawing.Size(99, 22)
		Me.mntpm9.TabIndex = 198
		Me.mntpm9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn09
		'
		Me.nbsn09.AcceptsReturn = True
		Me.nbsn09.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn09.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn09.Location = New System.Drawing.Point(416, 208)
		Me.nbsn09.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn09.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn09.MaxLength = 0
		Me.nbsn09.Name = "nbsn09"
		Me.nbsn09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn09.Size = New System.Drawing.Size(120, 22)
		Me.nbsn09.TabIndex = 197
		Me.nbsn09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn08
		'
		Me.nbsn08.AcceptsReturn = True
		Me.nbsn08.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn08.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn08.Location = New System.Drawing.Point(416, 138)
		Me.nbsn08.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn08.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn08.MaxLength = 0
		Me.nbsn08.Name = "nbsn08"
		Me.nbsn08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn08.Size = New System.Drawing.Size(120, 22)
		Me.nbsn08.TabIndex = 196
		Me.nbsn08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnsnr2
		'
		Me.mnsnr2.AcceptsReturn = True
		Me.mnsnr2.BackColor = System.Drawing.SystemColors.Window
		Me.mnsnr2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnsnr2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnsnr2.Location = New System.Drawing.Point(725, 332)
		Me.mnsnr2.Margin = New System.Windows.Forms.Padding(4)
		Me.mnsnr2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnsnr2.MaxLength = 0
		Me.mnsnr2.Name = "mnsnr2"
		Me.mnsnr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnsnr2.Size = New System.Drawing.Size(99, 22)
		Me.mnsnr2.TabIndex = 144
		Me.mnsnr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnsnr4
		'
		Me.mnsnr4.AcceptsReturn = True
		Me.mnsnr4.BackColor = System.Drawing.SystemColors.Window
		Me.mnsnr4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnsnr4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnsnr4.Location = New System.Drawing.Point(725, 379)
		Me.mnsnr4.Margin = New System.Windows.Forms.Padding(4)
		Me.mnsnr4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnsnr4.MaxLength = 0
		Me.mnsnr4.Name = "mnsnr4"
		Me.mnsnr4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnsnr4.Size = New System.Drawing.Size(99, 22)
		Me.mnsnr4.TabIndex = 143
		Me.mnsnr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnsnr3
		'
		Me.mnsnr3.AcceptsReturn = True
		Me.mnsnr3.BackColor = System.Drawing.SystemColors.Window
		Me.mnsnr3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnsnr3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnsnr3.Location = New System.Drawing.Point(725, 355)
		Me.mnsnr3.Margin = New System.Windows.Forms.Padding(4)
		Me.mnsnr3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnsnr3.MaxLength = 0
		Me.mnsnr3.Name = "mnsnr3"
		Me.mnsnr3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnsnr3.Size = New System.Drawing.Size(99, 22)
		Me.mnsnr3.TabIndex = 142
		Me.mnsnr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnsnr1
		'
		Me.mnsnr1.AcceptsReturn = True
		Me.mnsnr1.BackColor = System.Drawing.SystemColors.Window
		Me.mnsnr1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnsnr1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnsnr1.Location = New System.Drawing.Point(725, 309)
		Me.mnsnr1.Margin = New System.Windows.Forms.Padding(4)
		Me.mnsnr1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnsnr1.MaxLength = 0
		Me.mnsnr1.Name = "mnsnr1"
		Me.mnsnr1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnsnr1.Size = New System.Drawing.Size(99, 22)
		Me.mnsnr1.TabIndex = 141
		Me.mnsnr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsnr2
		'
		Me.nbsnr2.AcceptsReturn = True
		Me.nbsnr2.BackColor = System.Drawing.SystemColors.Window
		Me.nbsnr2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsnr2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsnr2.Location = New System.Drawing.Point(416, 332)
		Me.nbsnr2.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsnr2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsnr2.MaxLength = 0
		Me.nbsnr2.Name = "nbsnr2"
		Me.nbsnr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsnr2.Size = New System.Drawing.Size(120, 22)
		Me.nbsnr2.TabIndex = 140
		Me.nbsnr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsnr4
		'
		Me.nbsnr4.AcceptsReturn = True
		Me.nbsnr4.BackColor = System.Drawing.SystemColors.Window
		Me.nbsnr4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsnr4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsnr4.Location = New System.Drawing.Point(416, 379)
		Me.nbsnr4.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsnr4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsnr4.MaxLength = 0
		Me.nbsnr4.Name = "nbsnr4"
		Me.nbsnr4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsnr4.Size = New System.Drawing.Size(120, 22)
		Me.nbsnr4.TabIndex = 138
		Me.nbsnr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsnr1
		'
		Me.nbsnr1.AcceptsReturn = True
		Me.nbsnr1.BackColor = System.Drawing.SystemColors.Window
		Me.nbsnr1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsnr1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsnr1.Location = New System.Drawing.Point(416, 309)
		Me.nbsnr1.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsnr1.MaximumSize = New System.Drawing.Size(160, 23)
		Me.nbsnr1.MaxLength = 0
		Me.nbsnr1.Name = "nbsnr1"
		Me.nbsnr1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsnr1.Size = New System.Drawing.Size(120, 22)
		Me.nbsnr1.TabIndex = 137
		Me.nbsnr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mosnfg
		'
		Me.mosnfg.AcceptsReturn = True
		Me.mosnfg.BackColor = System.Drawing.SystemColors.Window
		Me.mosnfg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mosnfg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mosnfg.Location = New System.Drawing.Point(149, 406)
		Me.mosnfg.Margin = New System.Windows.Forms.Padding(4)
		Me.mosnfg.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mosnfg.MaxLength = 0
		Me.mosnfg.Name = "mosnfg"
		Me.mosnfg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mosnfg.Size = New System.Drawing.Size(99, 22)
		Me.mosnfg.TabIndex = 126
		Me.mosnfg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10af
		'
		Me.bn10af.AcceptsReturn = True
		Me.bn10af.BackColor = System.Drawing.SystemColors.Window
		Me.bn10af.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10af.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10af.Location = New System.Drawing.Point(725, 405)
		Me.bn10af.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10af.MaximumSize = New System.Drawing.Size(160, 23)
		Me.bn10af.MaxLength = 0
		Me.bn10af.Name = "bn10af"
		Me.bn10af.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10af.Size = New System.Drawing.Size(99, 22)
		Me.bn10af.TabIndex = 125
		Me.bn10af.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntprp
		'
		Me.mntprp.AcceptsReturn = True
		Me.mntprp.BackColor = System.Drawing.SystemColors.Window
		Me.mntprp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntprp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntprp.Location = New System.Drawing.Point(149, 284)
		Me.mntprp.Margin = New System.Windows.Forms.Padding(4)
		Me.mntprp.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntprp.MaxLength = 0
		Me.mntprp.Name = "mntprp"
		Me.mntprp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntprp.Size = New System.Drawing.Size(99, 22)
		Me.mntprp.TabIndex = 122
		Me.mntprp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn06
		'
		Me.nbsn06.AcceptsReturn = True
		Me.nbsn06.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn06.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn06.Location = New System.Drawing.Point(416, 161)
		Me.nbsn06.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn06.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn06.MaxLength = 0
		Me.nbsn06.Name = "nbsn06"
		Me.nbsn06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn06.Size = New System.Drawing.Size(120, 22)
		Me.nbsn06.TabIndex = 56
		Me.nbsn06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn07
		'
		Me.nbsn07.AcceptsReturn = True
		Me.nbsn07.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn07.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn07.Location = New System.Drawing.Point(416, 185)
		Me.nbsn07.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn07.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn07.MaxLength = 0
		Me.nbsn07.Name = "nbsn07"
		Me.nbsn07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn07.Size = New System.Drawing.Size(120, 22)
		Me.nbsn07.TabIndex = 54
		Me.nbsn07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lib_ref_mntpva
		'
		Me.lib_ref_mntpva.AutoSize = True
		Me.lib_ref_mntpva.BackColor = System.Drawing.Color.Transparent
		Me.lib_ref_mntpva.Cursor = System.Windows.Forms.Cursors.Default
		Me.lib_ref_mntpva.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lib_ref_mntpva.Location = New System.Drawing.Point(423, 532)
		Me.lib_ref_mntpva.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lib_ref_mntpva.Name = "lib_ref_mntpva"
		Me.lib_ref_mntpva.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lib_ref_mntpva.Size = New System.Drawing.Size(350, 17)
		Me.lib_ref_mntpva.TabIndex = 2
		Me.lib_ref_mntpva.Text = "Cotisation au taux de référence pour plafonnement VA"
		Me.lib_ref_mntpva.Visible = False
		'
		'_Label7_13
		'
		Me._Label7_13.BackColor = System.Drawing.Color.Transparent
		Me._Label7_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_13, CType(13, Short))
		Me._Label7_13.Location = New System.Drawing.Point(544, 549)
		Me._Label7_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_13.Name = "_Label7_13"
		Me._Label7_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_13.Size = New System.Drawing.Size(168, 23)
		Me._Label7_13.TabIndex = 230
		Me._Label7_13.Text = "Part départ. HFG"
		'
		'nbsn05
		'
		Me.nbsn05.AcceptsReturn = True
		Me.nbsn05.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn05.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn05.Location = New System.Drawing.Point(416, 114)
		Me.nbsn05.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn05.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn05.MaxLength = 0
		Me.nbsn05.Name = "nbsn05"
		Me.nbsn05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn05.Size = New System.Drawing.Size(120, 22)
		Me.nbsn05.TabIndex = 51
		Me.nbsn05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label7_12
		'
		Me._Label7_12.BackColor = System.Drawing.Color.Transparent
		Me._Label7_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_12, CType(12, Short))
		Me._Label7_12.Location = New System.Drawing.Point(400, 549)
		Me._Label7_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_12.Name = "_Label7_12"
		Me._Label7_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_12.Size = New System.Drawing.Size(168, 23)
		Me._Label7_12.TabIndex = 229
		Me._Label7_12.Text = "Part interco. HFG"
		'
		'mntpm1
		'
		Me.mntpm1.AcceptsReturn = True
		Me.mntpm1.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm1.Location = New System.Drawing.Point(725, 21)
		Me.mntpm1.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm1.MaxLength = 0
		Me.mntpm1.Name = "mntpm1"
		Me.mntpm1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm1.Size = New System.Drawing.Size(99, 22)
		Me.mntpm1.TabIndex = 49
		Me.mntpm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label7_11
		'
		Me._Label7_11.BackColor = System.Drawing.Color.Transparent
		Me._Label7_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_11, CType(11, Short))
		Me._Label7_11.Location = New System.Drawing.Point(0, 549)
		Me._Label7_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_11.Name = "_Label7_11"
		Me._Label7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_11.Size = New System.Drawing.Size(168, 33)
		Me._Label7_11.TabIndex = 228
		Me._Label7_11.Text = "Part commune HFG"
		'
		'mntpm3
		'
		Me.mntpm3.AcceptsReturn = True
		Me.mntpm3.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm3.Location = New System.Drawing.Point(725, 68)
		Me.mntpm3.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm3.MaxLength = 0
		Me.mntpm3.Name = "mntpm3"
		Me.mntpm3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm3.Size = New System.Drawing.Size(99, 22)
		Me.mntpm3.TabIndex = 48
		Me.mntpm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpm4
		'
		Me.mntpm4.AcceptsReturn = True
		Me.mntpm4.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm4.Location = New System.Drawing.Point(725, 91)
		Me.mntpm4.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm4.MaxLength = 0
		Me.mntpm4.Name = "mntpm4"
		Me.mntpm4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm4.Size = New System.Drawing.Size(99, 22)
		Me.mntpm4.TabIndex = 47
		Me.mntpm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpm2
		'
		Me.mntpm2.AcceptsReturn = True
		Me.mntpm2.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm2.Location = New System.Drawing.Point(725, 44)
		Me.mntpm2.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm2.MaxLength = 0
		Me.mntpm2.Name = "mntpm2"
		Me.mntpm2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm2.Size = New System.Drawing.Size(99, 22)
		Me.mntpm2.TabIndex = 46
		Me.mntpm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpm5
		'
		Me.mntpm5.AcceptsReturn = True
		Me.mntpm5.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm5.Location = New System.Drawing.Point(725, 114)
		Me.mntpm5.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm5.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm5.MaxLength = 0
		Me.mntpm5.Name = "mntpm5"
		Me.mntpm5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm5.Size = New System.Drawing.Size(99, 22)
		Me.mntpm5.TabIndex = 45
		Me.mntpm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpm7
		'
		Me.mntpm7.AcceptsReturn = True
		Me.mntpm7.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm7.Location = New System.Drawing.Point(725, 185)
		Me.mntpm7.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm7.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm7.MaxLength = 0
		Me.mntpm7.Name = "mntpm7"
		Me.mntpm7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm7.Size = New System.Drawing.Size(99, 22)
		Me.mntpm7.TabIndex = 44
		Me.mntpm7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpm6
		'
		Me.mntpm6.AcceptsReturn = True
		Me.mntpm6.BackColor = System.Drawing.SystemColors.Window
		Me.mntpm6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpm6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpm6.Location = New System.Drawing.Point(725, 161)
		Me.mntpm6.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpm6.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpm6.MaxLength = 0
		Me.mntpm6.Name = "mntpm6"
		Me.mntpm6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpm6.Size = New System.Drawing.Size(99, 22)
		Me.mntpm6.TabIndex = 43
		Me.mntpm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn01
		'
		Me.nbsn01.AcceptsReturn = True
		Me.nbsn01.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn01.Location = New System.Drawing.Point(416, 21)
		Me.nbsn01.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn01.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn01.MaxLength = 0
		Me.nbsn01.Name = "nbsn01"
		Me.nbsn01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn01.Size = New System.Drawing.Size(120, 22)
		Me.nbsn01.TabIndex = 55
		Me.nbsn01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn04
		'
		Me.nbsn04.AcceptsReturn = True
		Me.nbsn04.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn04.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn04.Location = New System.Drawing.Point(416, 91)
		Me.nbsn04.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn04.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn04.MaxLength = 0
		Me.nbsn04.Name = "nbsn04"
		Me.nbsn04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn04.Size = New System.Drawing.Size(120, 22)
		Me.nbsn04.TabIndex = 53
		Me.nbsn04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbsn02
		'
		Me.nbsn02.AcceptsReturn = True
		Me.nbsn02.BackColor = System.Drawing.SystemColors.Window
		Me.nbsn02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbsn02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbsn02.Location = New System.Drawing.Point(416, 44)
		Me.nbsn02.Margin = New System.Windows.Forms.Padding(4)
		Me.nbsn02.MaximumSize = New System.Drawing.Size(160, 22)
		Me.nbsn02.MaxLength = 0
		Me.nbsn02.Name = "nbsn02"
		Me.nbsn02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbsn02.Size = New System.Drawing.Size(120, 22)
		Me.nbsn02.TabIndex = 50
		Me.nbsn02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lbl_anneeparcourskm
		'
		Me.lbl_anneeparcourskm.BackColor = System.Drawing.Color.Transparent
		Me.lbl_anneeparcourskm.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_anneeparcourskm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_anneeparcourskm.Location = New System.Drawing.Point(75, 257)
		Me.lbl_anneeparcourskm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_anneeparcourskm.Name = "lbl_anneeparcourskm"
		Me.lbl_anneeparcourskm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
	End Sub
#End Region
End Class
