Partial Class frmCotisTP
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.mnchdp1 = New System.Windows.Forms.TextBox
		Me._Label3_96 = New System.Windows.Forms.Label
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_21 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.cadre_totaux = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.frmSynthCotis = New System.Windows.Forms.Panel
		Me.bx001c = New System.Windows.Forms.TextBox
		Me.mttppl = New System.Windows.Forms.TextBox
		Me.moexrc = New System.Windows.Forms.TextBox
		Me.moexmi = New System.Windows.Forms.TextBox
		Me.bn10n = New System.Windows.Forms.TextBox
		Me.mntpif = New System.Windows.Forms.TextBox
		Me.motpp9 = New System.Windows.Forms.TextBox
		Me.motpc9 = New System.Windows.Forms.TextBox
		Me.mntpct = New System.Windows.Forms.TextBox
		Me.bn02n = New System.Windows.Forms.TextBox
		Me.lbl_mttppl = New System.Windows.Forms.Label
		Me.lbl_moexmi = New System.Windows.Forms.Label
		Me.lbl_moexrc = New System.Windows.Forms.Label
		Me._titreSynthCotis_2 = New System.Windows.Forms.Label
		Me._Label4_0 = New System.Windows.Forms.Label
		Me.lbl_bn02n = New System.Windows.Forms.Label
		Me.lbl_motpc9 = New System.Windows.Forms.Label
		Me.lbl_mntpct = New System.Windows.Forms.Label
		Me.lbl_motpp9 = New System.Windows.Forms.Label
		Me.lbl_mntpif = New System.Windows.Forms.Label
		Me.lbl_bn10n = New System.Windows.Forms.Label
		Me.frmCotisationsCFE = New System.Windows.Forms.Panel
		Me.mntp19p1 = New System.Windows.Forms.TextBox
		Me.mctpav = New System.Windows.Forms.TextBox
		Me.mochlm = New System.Windows.Forms.TextBox
		Me.mntplm = New System.Windows.Forms.TextBox
		Me.mntpli = New System.Windows.Forms.TextBox
		Me.mnchli = New System.Windows.Forms.TextBox
		Me.mntpxl = New System.Windows.Forms.TextBox
		Me.mocnle = New System.Windows.Forms.TextBox
		Me.mocnlg = New System.Windows.Forms.TextBox
		Me.mocnls = New System.Windows.Forms.TextBox
		Me.mocnlt = New System.Windows.Forms.TextBox
		Me.mocule = New System.Windows.Forms.TextBox
		Me.motp55 = New System.Windows.Forms.TextBox
		Me.motp45 = New System.Windows.Forms.TextBox
		Me.mntpxm = New System.Windows.Forms.TextBox
		Me.mntpxi = New System.Windows.Forms.TextBox
		Me.motp41 = New System.Windows.Forms.TextBox
		Me.mctpbm = New System.Windows.Forms.TextBox
		Me.mntpx = New System.Windows.Forms.TextBox
		Me.motpx = New System.Windows.Forms.TextBox
		Me.motp38 = New System.Windows.Forms.TextBox
		Me.mnchfi = New System.Windows.Forms.TextBox
		Me.mntpfg = New System.Windows.Forms.TextBox
		Me.mochcm = New System.Windows.Forms.TextBox
		Me.motp42 = New System.Windows.Forms.TextBox
		Me.mnchfm = New System.Windows.Forms.TextBox
		Me.motp37 = New System.Windows.Forms.TextBox
		Me.motp30 = New System.Windows.Forms.TextBox
		Me.motp31 = New System.Windows.Forms.TextBox
		Me.motp32 = New System.Windows.Forms.TextBox
		Me.motp35 = New System.Windows.Forms.TextBox
		Me.motpct = New System.Windows.Forms.TextBox
		Me._Label3_10 = New System.Windows.Forms.Label
		Me._Label3_11 = New System.Windows.Forms.Label
		Me._Label3_9 = New System.Windows.Forms.Label
		Me._Label3_8 = New System.Windows.Forms.Label
		Me._Label3_7 = New System.Windows.Forms.Label
		Me.lib_ref_mntpva = New System.Windows.Forms.Label
		Me._Label7_13 = New System.Windows.Forms.Label
		Me._Label3_6 = New System.Windows.Forms.Label
		Me._Label7_12 = New System.Windows.Forms.Label
		Me._Label3_5 = New System.Windows.Forms.Label
		Me._Label7_11 = New System.Windows.Forms.Label
		Me._Label4_2 = New System.Windows.Forms.Label
		Me._Label3_32 = New System.Windows.Forms.Label
		Me._Label3_30 = New System.Windows.Forms.Label
		Me._Label3_4 = New System.Windows.Forms.Label
		Me._Label3_3 = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me.lbl_mctpbm = New System.Windows.Forms.Label
		Me._Label3_100 = New System.Windows.Forms.Label
		Me._Label4_101 = New System.Windows.Forms.Label
		Me.lbl_motpx = New System.Windows.Forms.Label
		Me._Label3_101 = New System.Windows.Forms.Label
		Me._Label3_98 = New System.Windows.Forms.Label
		Me._Label3_95 = New System.Windows.Forms.Label
		Me._Label3_92 = New System.Windows.Forms.Label
		Me._Label3_91 = New System.Windows.Forms.Label
		Me._Label3_90 = New System.Windows.Forms.Label
		Me._Label3_88 = New System.Windows.Forms.Label
		Me._Label3_87 = New System.Windows.Forms.Label
		Me._Label3_86 = New System.Windows.Forms.Label
		Me._Label3_83 = New System.Windows.Forms.Label
		Me._Label3_82 = New System.Windows.Forms.Label
		Me._Label3_80 = New System.Windows.Forms.Label
		Me._Label3_97 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._Label3_89 = New System.Windows.Forms.Label
		Me.mntpxtif = New System.Windows.Forms.TextBox
		Me.cnex01 = New System.Windows.Forms.TextBox
		Me.cnex02 = New System.Windows.Forms.TextBox
		Me.cnexcc = New System.Windows.Forms.TextBox
		Me.cnexcm = New System.Windows.Forms.TextBox
		Me.mnchf1p2 = New System.Windows.Forms.TextBox
		Me.mnchpap2 = New System.Windows.Forms.TextBox
		Me.mctprv = New System.Windows.Forms.TextBox
		Me.bn10abc1 = New System.Windows.Forms.TextBox
		Me.mctp70 = New System.Windows.Forms.TextBox
		Me.bx001b = New System.Windows.Forms.TextBox
		Me.motp39 = New System.Windows.Forms.TextBox
		Me.motp50 = New System.Windows.Forms.TextBox
		Me.bn10acp4 = New System.Windows.Forms.TextBox
		Me.mntpmr = New System.Windows.Forms.TextBox
		Me.nbtpsn = New System.Windows.Forms.TextBox
		Me.bn10ab = New System.Windows.Forms.TextBox
		Me.bn10aap2 = New System.Windows.Forms.TextBox
		Me.bn10aap3 = New System.Windows.Forms.TextBox
		Me.bn10aep4 = New System.Windows.Forms.TextBox
		Me.mntpva = New System.Windows.Forms.TextBox
		Me.bn10b = New System.Windows.Forms.TextBox
		Me.bn10a = New System.Windows.Forms.TextBox
		Me.mbbsav = New System.Windows.Forms.TextBox
		Me.mntpisomme = New System.Windows.Forms.TextBox
		Me.tbInfo = New System.Windows.Forms.TabControl
		Me.TabSyntheseCotis = New System.Windows.Forms.TabPage
		Me.TabCotisCFETCCITCMA = New System.Windows.Forms.TabPage
		Me.lib_mntpva = New System.Windows.Forms.TextBox
		Me._Label3_14 = New System.Windows.Forms.Label
		Me.lbl_cnex01 = New System.Windows.Forms.Label
		Me.lbl_cnex02 = New System.Windows.Forms.Label
		Me.lbl_cnexcc = New System.Windows.Forms.Label
		Me.lbl_cnexcm = New System.Windows.Forms.Label
		Me._Label3_93 = New System.Windows.Forms.Label
		Me._Label3_94 = New System.Windows.Forms.Label
		Me.lbl_mctprv = New System.Windows.Forms.Label
		Me.lbl_mctp70 = New System.Windows.Forms.Label
		Me.lbl_bn10abc1 = New System.Windows.Forms.Label
		Me._Label3_36 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.titreSynthCotis = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		Me.frmSynthCotis.SuspendLayout()
		Me.frmCotisationsCFE.SuspendLayout()
		Me.tbInfo.SuspendLayout()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.titreSynthCotis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'mnchdp1
		'
		Me.mnchdp1.AcceptsReturn = True
		Me.mnchdp1.BackColor = System.Drawing.SystemColors.Window
		Me.mnchdp1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchdp1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchdp1.Location = New System.Drawing.Point(708, 25)
		Me.mnchdp1.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchdp1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnchdp1.MaxLength = 0
		Me.mnchdp1.Name = "mnchdp1"
		Me.mnchdp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchdp1.Size = New System.Drawing.Size(120, 22)
		Me.mnchdp1.TabIndex = 15
		Me.mnchdp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.mnchdp1, "Total droits fixes et additionnels par ressortissant")
		'
		'_Label3_96
		'
		Me._Label3_96.BackColor = System.Drawing.Color.Transparent
		Me._Label3_96.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_96.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_96, CType(96, Short))
		Me._Label3_96.Location = New System.Drawing.Point(408, 27)
		Me._Label3_96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_96.Name = "_Label3_96"
		Me._Label3_96.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_96.Size = New System.Drawing.Size(207, 17)
		Me._Label3_96.TabIndex = 32
		Me._Label3_96.Text = "Total droits fixes"
		Me.ToolTip1.SetToolTip(Me._Label3_96, "Total droits fixes et additionnels par ressortissant")
		'
		'ShapeContainer2
		'
		Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer2.Name = "ShapeContainer2"
		Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_22, Me._Surface_21})
		Me.ShapeContainer2.Size = New System.Drawing.Size(972, 700)
		Me.ShapeContainer2.TabIndex = 134
		Me.ShapeContainer2.TabStop = False
		'
		'_Surface_22
		'
		Me._Surface_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_22.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_22.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_22.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_22, CType(22, Short))
		Me._Surface_22.Location = New System.Drawing.Point(304, 16)
		Me._Surface_22.Name = "_Surface_22"
		Me._Surface_22.Size = New System.Drawing.Size(322, 377)
		'
		'_Surface_21
		'
		Me._Surface_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_21.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_21.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_21.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_21, CType(21, Short))
		Me._Surface_21.Location = New System.Drawing.Point(0, 16)
		Me._Surface_21.Name = "_Surface_21"
		Me._Surface_21.Size = New System.Drawing.Size(300, 377)
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.cadre_totaux})
		Me.ShapeContainer1.Size = New System.Drawing.Size(951, 730)
		Me.ShapeContainer1.TabIndex = 109
		Me.ShapeContainer1.TabStop = False
		'
		'cadre_totaux
		'
		Me.cadre_totaux.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.cadre_totaux.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me.cadre_totaux.BorderColor = System.Drawing.SystemColors.WindowText
		Me.cadre_totaux.FillColor = System.Drawing.Color.Black
		Me.cadre_totaux.Location = New System.Drawing.Point(0, 2)
		Me.cadre_totaux.Name = "cadre_totaux"
		Me.cadre_totaux.Size = New System.Drawing.Size(625, 302)
		'
		'frmSynthCotis
		'
		Me.frmSynthCotis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.frmSynthCotis.Controls.Add(Me.bx001c)
		Me.frmSynthCotis.Controls.Add(Me.mttppl)
		Me.frmSynthCotis.Controls.Add(Me.moexrc)
		Me.frmSynthCotis.Controls.Add(Me.moexmi)
		Me.frmSynthCotis.Controls.Add(Me.bn10n)
		Me.frmSynthCotis.Controls.Add(Me.mntpif)
		Me.frmSynthCotis.Controls.Add(Me.motpp9)
		Me.frmSynthCotis.Controls.Add(Me.motpc9)
		Me.frmSynthCotis.Controls.Add(Me.mntpct)
		Me.frmSynthCotis.Controls.Add(Me.bn02n)
		Me.frmSynthCotis.Controls.Add(Me.lbl_mttppl)
		Me.frmSynthCotis.Controls.Add(Me.lbl_moexmi)
		Me.frmSynthCotis.Controls.Add(Me.lbl_moexrc)
		Me.frmSynthCotis.Controls.Add(Me._titreSynthCotis_2)
		Me.frmSynthCotis.Controls.Add(Me._Label4_0)
		Me.frmSynthCotis.Controls.Add(Me.lbl_bn02n)
		Me.frmSynthCotis.Controls.Add(Me.lbl_motpc9)
		Me.frmSynthCotis.Controls.Add(Me.lbl_mntpct)
		Me.frmSynthCotis.Controls.Add(Me.lbl_motpp9)
		Me.frmSynthCotis.Controls.Add(Me.lbl_mntpif)
		Me.frmSynthCotis.Controls.Add(Me.lbl_bn10n)
		Me.frmSynthCotis.Controls.Add(Me.ShapeContainer1)
		Me.frmSynthCotis.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmSynthCotis.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmSynthCotis.Location = New System.Drawing.Point(0, 49)
		Me.frmSynthCotis.Margin = New System.Windows.Forms.Padding(4)
		Me.frmSynthCotis.Name = "frmSynthCotis"
		Me.frmSynthCotis.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmSynthCotis.Size = New System.Drawing.Size(951, 730)
		Me.frmSynthCotis.TabIndex = 58
		Me.frmSynthCotis.Text = "Frame1"
		'
		'bx001c
		'
		Me.bx001c.AcceptsReturn = True
		Me.bx001c.BackColor = System.Drawing.SystemColors.Window
		Me.bx001c.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bx001c.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bx001c.Location = New System.Drawing.Point(683, 79)
		Me.bx001c.Margin = New System.Windows.Forms.Padding(4)
		Me.bx001c.MaxLength = 0
		Me.bx001c.Name = "bx001c"
		Me.bx001c.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bx001c.Size = New System.Drawing.Size(24, 22)
		Me.bx001c.TabIndex = 108
		Me.bx001c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mttppl
		'
		Me.mttppl.AcceptsReturn = True
		Me.mttppl.BackColor = System.Drawing.SystemColors.Window
		Me.mttppl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mttppl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mttppl.Location = New System.Drawing.Point(708, 79)
		Me.mttppl.Margin = New System.Windows.Forms.Padding(4)
		Me.mttppl.MaxLength = 0
		Me.mttppl.Name = "mttppl"
		Me.mttppl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mttppl.Size = New System.Drawing.Size(120, 22)
		Me.mttppl.TabIndex = 88
		Me.mttppl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'moexrc
		'
		Me.moexrc.AcceptsReturn = True
		Me.moexrc.BackColor = System.Drawing.SystemColors.Window
		Me.moexrc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.moexrc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.moexrc.Location = New System.Drawing.Point(708, 226)
		Me.moexrc.Margin = New System.Windows.Forms.Padding(4)
		Me.moexrc.MaxLength = 0
		Me.moexrc.Name = "moexrc"
		Me.moexrc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.moexrc.Size = New System.Drawing.Size(120, 22)
		Me.moexrc.TabIndex = 74
		Me.moexrc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'moexmi
		'
		Me.moexmi.AcceptsReturn = True
		Me.moexmi.BackColor = System.Drawing.SystemColors.Window
		Me.moexmi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.moexmi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.moexmi.Location = New System.Drawing.Point(708, 197)
		Me.moexmi.Margin = New System.Windows.Forms.Padding(4)
		Me.moexmi.MaxLength = 0
		Me.moexmi.Name = "moexmi"
		Me.moexmi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.moexmi.Size = New System.Drawing.Size(120, 22)
		Me.moexmi.TabIndex = 73
		Me.moexmi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10n
		'
		Me.bn10n.AcceptsReturn = True
		Me.bn10n.BackColor = System.Drawing.SystemColors.Window
		Me.bn10n.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10n.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10n.Location = New System.Drawing.Point(708, 138)
		Me.bn10n.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10n.MaxLength = 0
		Me.bn10n.Name = "bn10n"
		Me.bn10n.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10n.Size = New System.Drawing.Size(120, 22)
		Me.bn10n.TabIndex = 60
		Me.bn10n.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpif
		'
		Me.mntpif.AcceptsReturn = True
		Me.mntpif.BackColor = System.Drawing.SystemColors.Window
		Me.mntpif.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpif.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpif.Location = New System.Drawing.Point(708, 108)
		Me.mntpif.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpif.MaxLength = 0
		Me.mntpif.Name = "mntpif"
		Me.mntpif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpif.Size = New System.Drawing.Size(120, 22)
		Me.mntpif.TabIndex = 61
		Me.mntpif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpp9
		'
		Me.motpp9.AcceptsReturn = True
		Me.motpp9.BackColor = System.Drawing.SystemColors.Window
		Me.motpp9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpp9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpp9.Location = New System.Drawing.Point(619, 650)
		Me.motpp9.Margin = New System.Windows.Forms.Padding(4)
		Me.motpp9.MaxLength = 0
		Me.motpp9.Name = "motpp9"
		Me.motpp9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpp9.Size = New System.Drawing.Size(120, 22)
		Me.motpp9.TabIndex = 62
		Me.motpp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.motpp9.Visible = False
		'
		'motpc9
		'
		Me.motpc9.AcceptsReturn = True
		Me.motpc9.BackColor = System.Drawing.SystemColors.Window
		Me.motpc9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpc9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpc9.Location = New System.Drawing.Point(416, 610)
		Me.motpc9.Margin = New System.Windows.Forms.Padding(4)
		Me.motpc9.MaxLength = 0
		Me.motpc9.Name = "motpc9"
		Me.motpc9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpc9.Size = New System.Drawing.Size(120, 22)
		Me.motpc9.TabIndex = 63
		Me.motpc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.motpc9.Visible = False
		'
		'mntpct
		'
		Me.mntpct.AcceptsReturn = True
		Me.mntpct.BackColor = System.Drawing.SystemColors.Window
		Me.mntpct.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpct.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpct.Location = New System.Drawing.Point(708, 167)
		Me.mntpct.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpct.MaxLength = 0
		Me.mntpct.Name = "mntpct"
		Me.mntpct.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpct.Size = New System.Drawing.Size(120, 22)
		Me.mntpct.TabIndex = 64
		Me.mntpct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn02n
		'
		Me.bn02n.AcceptsReturn = True
		Me.bn02n.BackColor = System.Drawing.SystemColors.Window
		Me.bn02n.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn02n.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn02n.Location = New System.Drawing.Point(309, 340)
		Me.bn02n.Margin = New System.Windows.Forms.Padding(4)
		Me.bn02n.MaxLength = 0
		Me.bn02n.Name = "bn02n"
		Me.bn02n.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn02n.Size = New System.Drawing.Size(120, 22)
		Me.bn02n.TabIndex = 65
		Me.bn02n.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lbl_mttppl
		'
		Me.lbl_mttppl.BackColor = System.Drawing.Color.Transparent
		Me.lbl_mttppl.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mttppl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_mttppl.Location = New System.Drawing.Point(11, 79)
		Me.lbl_mttppl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mttppl.Name = "lbl_mttppl"
		Me.lbl_mttppl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mttppl.Size = New System.Drawing.Size(481, 17)
		Me.lbl_mttppl.TabIndex = 89
		Me.lbl_mttppl.Text = "Lissage 2017 des cotisations CFE, TCCI, TCMA"
		'
		'lbl_moexmi
		'
		Me.lbl_moexmi.BackColor = System.Drawing.Color.Transparent
		Me.lbl_moexmi.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_moexmi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_moexmi.Location = New System.Drawing.Point(11, 197)
		Me.lbl_moexmi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_moexmi.Name = "lbl_moexmi"
		Me.lbl_moexmi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_moexmi.Size = New System.Drawing.Size(501, 17)
		Me.lbl_moexmi.TabIndex = 76
		Me.lbl_moexmi.Text = "Information : aides soumises au règlement de minimis"
		'
		'lbl_moexrc
		'
		Me.lbl_moexrc.BackColor = System.Drawing.Color.Transparent
		Me.lbl_moexrc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_moexrc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_moexrc.Location = New System.Drawing.Point(11, 226)
		Me.lbl_moexrc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_moexrc.Name = "lbl_moexrc"
		Me.lbl_moexrc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_moexrc.Size = New System.Drawing.Size(481, 17)
		Me.lbl_moexrc.TabIndex = 75
		Me.lbl_moexrc.Text = "Information : aides soumises au RGEC"
		'
		'_titreSynthCotis_2
		'
		Me._titreSynthCotis_2.BackColor = System.Drawing.Color.Transparent
		Me._titreSynthCotis_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._titreSynthCotis_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._titreSynthCotis_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.titreSynthCotis.SetIndex(Me._titreSynthCotis_2, CType(2, Short))
		Me._titreSynthCotis_2.Location = New System.Drawing.Point(0, 10)
		Me._titreSynthCotis_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._titreSynthCotis_2.Name = "_titreSynthCotis_2"
		Me._titreSynthCotis_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._titreSynthCotis_2.Size = New System.Drawing.Size(833, 21)
		Me._titreSynthCotis_2.TabIndex = 72
		Me._titreSynthCotis_2.Text = "Récapitulatif des cotisations de CFE, TCMA, TCCI et IFER"
		Me._titreSynthCotis_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._titreSynthCotis_2.Visible = False
		'
		'_Label4_0
		'
		Me._Label4_0.BackColor = System.Drawing.Color.Transparent
		Me._Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_0, CType(0, Short))
		Me._Label4_0.Location = New System.Drawing.Point(843, 709)
		Me._Label4_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_0.Name = "_Label4_0"
		Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_0.Size = New System.Drawing.Size(107, 20)
		Me._Label4_0.TabIndex = 59
		Me._Label4_0.Text = "Synthèse Cotis"
		Me._Label4_0.Visible = False
		'
		'lbl_bn02n
		'
		Me.lbl_bn02n.BackColor = System.Drawing.Color.Transparent
		Me.lbl_bn02n.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_bn02n.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_bn02n.Location = New System.Drawing.Point(11, 340)
		Me.lbl_bn02n.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_bn02n.Name = "lbl_bn02n"
		Me.lbl_bn02n.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_bn02n.Size = New System.Drawing.Size(350, 17)
		Me.lbl_bn02n.TabIndex = 71
		Me.lbl_bn02n.Text = "Cotisation < 12€ admise en non valeur"
		'
		'lbl_motpc9
		'
		Me.lbl_motpc9.AutoSize = True
		Me.lbl_motpc9.BackColor = System.Drawing.Color.Transparent
		Me.lbl_motpc9.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_motpc9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_motpc9.Location = New System.Drawing.Point(96, 610)
		Me.lbl_motpc9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_motpc9.Name = "lbl_motpc9"
		Me.lbl_motpc9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_motpc9.Size = New System.Drawing.Size(94, 17)
		Me.lbl_motpc9.TabIndex = 70
		Me.lbl_motpc9.Text = "Crédit d'impôt"
		Me.lbl_motpc9.Visible = False
		'
		'lbl_mntpct
		'
		Me.lbl_mntpct.BackColor = System.Drawing.Color.Transparent
		Me.lbl_mntpct.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mntpct.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_mntpct.Location = New System.Drawing.Point(11, 167)
		Me.lbl_mntpct.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mntpct.Name = "lbl_mntpct"
		Me.lbl_mntpct.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mntpct.Size = New System.Drawing.Size(237, 17)
		Me.lbl_mntpct.TabIndex = 69
		Me.lbl_mntpct.Text = "MONTANT DE L'IMPOT"
		'
		'lbl_motpp9
		'
		Me.lbl_motpp9.AutoSize = True
		Me.lbl_motpp9.BackColor = System.Drawing.Color.Transparent
		Me.lbl_motpp9.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_motpp9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_motpp9.Location = New System.Drawing.Point(405, 650)
		Me.lbl_motpp9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_motpp9.Name = "lbl_motpp9"
		Me.lbl_motpp9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_motpp9.Size = New System.Drawing.Size(164, 17)
		Me.lbl_motpp9.TabIndex = 68
		Me.lbl_motpp9.Text = "Crédit d'impôt restituable"
		Me.lbl_motpp9.Visible = False
		'
		'lbl_mntpif
		'
		Me.lbl_mntpif.BackColor = System.Drawing.Color.Transparent
		Me.lbl_mntpif.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mntpif.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_mntpif.Location = New System.Drawing.Point(11, 108)
		Me.lbl_mntpif.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mntpif.Name = "lbl_mntpif"
		Me.lbl_mntpif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mntpif.Size = New System.Drawing.Size(501, 17)
		Me.lbl_mntpif.TabIndex = 67
		Me.lbl_mntpif.Text = "Total des cotisations des composantes IFER"
		'
		'lbl_bn10n
		'
		Me.lbl_bn10n.BackColor = System.Drawing.Color.Transparent
		Me.lbl_bn10n.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_bn10n.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_bn10n.Location = New System.Drawing.Point(11, 138)
		Me.lbl_bn10n.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_bn10n.Name = "lbl_bn10n"
		Me.lbl_bn10n.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_bn10n.Size = New System.Drawing.Size(489, 17)
		Me.lbl_bn10n.TabIndex = 66
		Me.lbl_bn10n.Text = "Total des cotisations CFE, TCCI, TCMA et IFER"
		'
		'frmCotisationsCFE
		'
		Me.frmCotisationsCFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.frmCotisationsCFE.Controls.Add(Me.mntp19p1)
		Me.frmCotisationsCFE.Controls.Add(Me.mctpav)
		Me.frmCotisationsCFE.Controls.Add(Me.mochlm)
		Me.frmCotisationsCFE.Controls.Add(Me.mntplm)
		Me.frmCotisationsCFE.Controls.Add(Me.mntpli)
		Me.frmCotisationsCFE.Controls.Add(Me.mnchli)
		Me.frmCotisationsCFE.Controls.Add(Me.mntpxl)
		Me.frmCotisationsCFE.Controls.Add(Me.mocnle)
		Me.frmCotisationsCFE.Controls.Add(Me.mocnlg)
		Me.frmCotisationsCFE.Controls.Add(Me.mocnls)
		Me.frmCotisationsCFE.Controls.Add(Me.mocnlt)
		Me.frmCotisationsCFE.Controls.Add(Me.mocule)
		Me.frmCotisationsCFE.Controls.Add(Me.motp55)
		Me.frmCotisationsCFE.Controls.Add(Me.motp45)
		Me.frmCotisationsCFE.Controls.Add(Me.mntpxm)
		Me.frmCotisationsCFE.Controls.Add(Me.mntpxi)
		Me.frmCotisationsCFE.Controls.Add(Me.motp41)
		Me.frmCotisationsCFE.Controls.Add(Me.mctpbm)
		Me.frmCotisationsCFE.Controls.Add(Me.mntpx)
		Me.frmCotisationsCFE.Controls.Add(Me.motpx)
		Me.frmCotisationsCFE.Controls.Add(Me.motp38)
		Me.frmCotisationsCFE.Controls.Add(Me.mnchfi)
		Me.frmCotisationsCFE.Controls.Add(Me.mntpfg)
		Me.frmCotisationsCFE.Controls.Add(Me.mnchdp1)
		Me.frmCotisationsCFE.Controls.Add(Me.mochcm)
		Me.frmCotisationsCFE.Controls.Add(Me.motp42)
		Me.frmCotisationsCFE.Controls.Add(Me.mnchfm)
		Me.frmCotisationsCFE.Controls.Add(Me.motp37)
		Me.frmCotisationsCFE.Controls.Add(Me.motp30)
		Me.frmCotisationsCFE.Controls.Add(Me.motp31)
		Me.frmCotisationsCFE.Controls.Add(Me.motp32)
		Me.frmCotisationsCFE.Controls.Add(Me.motp35)
		Me.frmCotisationsCFE.Controls.Add(Me.motpct)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_10)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_11)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_9)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_8)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_7)
		Me.frmCotisationsCFE.Controls.Add(Me.lib_ref_mntpva)
		Me.frmCotisationsCFE.Controls.Add(Me._Label7_13)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_6)
		Me.frmCotisationsCFE.Controls.Add(Me._Label7_12)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_5)
		Me.frmCotisationsCFE.Controls.Add(Me._Label7_11)
		Me.frmCotisationsCFE.Controls.Add(Me._Label4_2)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_32)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_30)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_4)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_3)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_2)
		Me.frmCotisationsCFE.Controls.Add(Me._Label4_1)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_1)
		Me.frmCotisationsCFE.Controls.Add(Me.lbl_mctpbm)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_100)
		Me.frmCotisationsCFE.Controls.Add(Me._Label4_101)
		Me.frmCotisationsCFE.Controls.Add(Me.lbl_motpx)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_101)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_98)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_96)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_95)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_92)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_91)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_90)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_88)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_87)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_86)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_83)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_82)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_80)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_97)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_0)
		Me.frmCotisationsCFE.Controls.Add(Me._Label3_89)
		Me.frmCotisationsCFE.Controls.Add(Me.ShapeContainer2)
		Me.frmCotisationsCFE.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmCotisationsCFE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCotisationsCFE.Location = New System.Drawing.Point(0, 49)
		Me.frmCotisationsCFE.Margin = New System.Windows.Forms.Padding(4)
		Me.frmCotisationsCFE.Name = "frmCotisationsCFE"
		Me.frmCotisationsCFE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCotisationsCFE.Size = New System.Drawing.Size(972, 700)
		Me.frmCotisationsCFE.TabIndex = 5
		Me.frmCotisationsCFE.Text = "Frame1"
		Me.frmCotisationsCFE.Visible = False
		'
		'mntp19p1
		'
		Me.mntp19p1.AcceptsReturn = True
		Me.mntp19p1.BackColor = System.Drawing.SystemColors.Window
		Me.mntp19p1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntp19p1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntp19p1.Location = New System.Drawing.Point(608, 670)
		Me.mntp19p1.Margin = New System.Windows.Forms.Padding(4)
		Me.mntp19p1.MaxLength = 0
		Me.mntp19p1.Name = "mntp19p1"
		Me.mntp19p1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntp19p1.Size = New System.Drawing.Size(120, 22)
		Me.mntp19p1.TabIndex = 132
		Me.mntp19p1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntp19p1.Visible = False
		'
		'mctpav
		'
		Me.mctpav.AcceptsReturn = True
		Me.mctpav.BackColor = System.Drawing.SystemColors.Window
		Me.mctpav.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctpav.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctpav.Location = New System.Drawing.Point(276, 222)
		Me.mctpav.Margin = New System.Windows.Forms.Padding(4)
		Me.mctpav.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mctpav.MaxLength = 0
		Me.mctpav.Name = "mctpav"
		Me.mctpav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctpav.Size = New System.Drawing.Size(120, 22)
		Me.mctpav.TabIndex = 110
		Me.mctpav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mochlm
		'
		Me.mochlm.AcceptsReturn = True
		Me.mochlm.BackColor = System.Drawing.SystemColors.Window
		Me.mochlm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mochlm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mochlm.Location = New System.Drawing.Point(708, 74)
		Me.mochlm.Margin = New System.Windows.Forms.Padding(4)
		Me.mochlm.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mochlm.MaxLength = 0
		Me.mochlm.Name = "mochlm"
		Me.mochlm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mochlm.Size = New System.Drawing.Size(120, 22)
		Me.mochlm.TabIndex = 106
		Me.mochlm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntplm
		'
		Me.mntplm.AcceptsReturn = True
		Me.mntplm.BackColor = System.Drawing.SystemColors.Window
		Me.mntplm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntplm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntplm.Location = New System.Drawing.Point(708, 123)
		Me.mntplm.Margin = New System.Windows.Forms.Padding(4)
		Me.mntplm.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntplm.MaxLength = 0
		Me.mntplm.Name = "mntplm"
		Me.mntplm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntplm.Size = New System.Drawing.Size(120, 22)
		Me.mntplm.TabIndex = 104
		Me.mntplm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpli
		'
		Me.mntpli.AcceptsReturn = True
		Me.mntpli.BackColor = System.Drawing.SystemColors.Window
		Me.mntpli.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpli.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpli.Location = New System.Drawing.Point(708, 322)
		Me.mntpli.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpli.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpli.MaxLength = 0
		Me.mntpli.Name = "mntpli"
		Me.mntpli.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpli.Size = New System.Drawing.Size(120, 22)
		Me.mntpli.TabIndex = 102
		Me.mntpli.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnchli
		'
		Me.mnchli.AcceptsReturn = True
		Me.mnchli.BackColor = System.Drawing.SystemColors.Window
		Me.mnchli.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchli.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchli.Location = New System.Drawing.Point(708, 372)
		Me.mnchli.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchli.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnchli.MaxLength = 0
		Me.mnchli.Name = "mnchli"
		Me.mnchli.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchli.Size = New System.Drawing.Size(120, 22)
		Me.mnchli.TabIndex = 100
		Me.mnchli.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxl
		'
		Me.mntpxl.AcceptsReturn = True
		Me.mntpxl.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxl.Location = New System.Drawing.Point(276, 369)
		Me.mntpxl.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxl.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpxl.MaxLength = 0
		Me.mntpxl.Name = "mntpxl"
		Me.mntpxl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxl.Size = New System.Drawing.Size(120, 22)
		Me.mntpxl.TabIndex = 95
		Me.mntpxl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocnle
		'
		Me.mocnle.AcceptsReturn = True
		Me.mocnle.BackColor = System.Drawing.SystemColors.Window
		Me.mocnle.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnle.Location = New System.Drawing.Point(267, 138)
		Me.mocnle.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnle.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocnle.MaxLength = 0
		Me.mocnle.Name = "mocnle"
		Me.mocnle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnle.Size = New System.Drawing.Size(120, 22)
		Me.mocnle.TabIndex = 94
		Me.mocnle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocnlg
		'
		Me.mocnlg.AcceptsReturn = True
		Me.mocnlg.BackColor = System.Drawing.SystemColors.Window
		Me.mocnlg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnlg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnlg.Location = New System.Drawing.Point(267, 113)
		Me.mocnlg.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnlg.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocnlg.MaxLength = 0
		Me.mocnlg.Name = "mocnlg"
		Me.mocnlg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnlg.Size = New System.Drawing.Size(120, 22)
		Me.mocnlg.TabIndex = 93
		Me.mocnlg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocnls
		'
		Me.mocnls.AcceptsReturn = True
		Me.mocnls.BackColor = System.Drawing.SystemColors.Window
		Me.mocnls.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnls.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnls.Location = New System.Drawing.Point(267, 89)
		Me.mocnls.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnls.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocnls.MaxLength = 0
		Me.mocnls.Name = "mocnls"
		Me.mocnls.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnls.Size = New System.Drawing.Size(120, 22)
		Me.mocnls.TabIndex = 92
		Me.mocnls.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocnlt
		'
		Me.mocnlt.AcceptsReturn = True
		Me.mocnlt.BackColor = System.Drawing.SystemColors.Window
		Me.mocnlt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnlt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnlt.Location = New System.Drawing.Point(267, 64)
		Me.mocnlt.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnlt.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocnlt.MaxLength = 0
		Me.mocnlt.Name = "mocnlt"
		Me.mocnlt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnlt.Size = New System.Drawing.Size(120, 22)
		Me.mocnlt.TabIndex = 91
		Me.mocnlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocule
		'
		Me.mocule.AcceptsReturn = True
		Me.mocule.BackColor = System.Drawing.SystemColors.Window
		Me.mocule.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocule.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocule.Location = New System.Drawing.Point(267, 162)
		Me.mocule.Margin = New System.Windows.Forms.Padding(4)
		Me.mocule.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocule.MaxLength = 0
		Me.mocule.Name = "mocule"
		Me.mocule.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocule.Size = New System.Drawing.Size(120, 22)
		Me.mocule.TabIndex = 90
		Me.mocule.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp55
		'
		Me.motp55.AcceptsReturn = True
		Me.motp55.BackColor = System.Drawing.SystemColors.Window
		Me.motp55.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp55.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp55.Location = New System.Drawing.Point(276, 197)
		Me.motp55.Margin = New System.Windows.Forms.Padding(4)
		Me.motp55.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp55.MaxLength = 0
		Me.motp55.Name = "motp55"
		Me.motp55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp55.Size = New System.Drawing.Size(120, 22)
		Me.motp55.TabIndex = 83
		Me.motp55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp45
		'
		Me.motp45.AcceptsReturn = True
		Me.motp45.BackColor = System.Drawing.SystemColors.Window
		Me.motp45.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp45.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp45.Location = New System.Drawing.Point(128, 162)
		Me.motp45.Margin = New System.Windows.Forms.Padding(4)
		Me.motp45.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp45.MaxLength = 0
		Me.motp45.Name = "motp45"
		Me.motp45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp45.Size = New System.Drawing.Size(120, 22)
		Me.motp45.TabIndex = 82
		Me.motp45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxm
		'
		Me.mntpxm.AcceptsReturn = True
		Me.mntpxm.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxm.Location = New System.Drawing.Point(708, 98)
		Me.mntpxm.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxm.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpxm.MaxLength = 0
		Me.mntpxm.Name = "mntpxm"
		Me.mntpxm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxm.Size = New System.Drawing.Size(120, 22)
		Me.mntpxm.TabIndex = 80
		Me.mntpxm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxi
		'
		Me.mntpxi.AcceptsReturn = True
		Me.mntpxi.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxi.Location = New System.Drawing.Point(708, 298)
		Me.mntpxi.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxi.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpxi.MaxLength = 0
		Me.mntpxi.Name = "mntpxi"
		Me.mntpxi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxi.Size = New System.Drawing.Size(120, 22)
		Me.mntpxi.TabIndex = 78
		Me.mntpxi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp41
		'
		Me.motp41.AcceptsReturn = True
		Me.motp41.BackColor = System.Drawing.SystemColors.Window
		Me.motp41.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp41.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp41.Location = New System.Drawing.Point(708, 421)
		Me.motp41.Margin = New System.Windows.Forms.Padding(4)
		Me.motp41.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp41.MaxLength = 0
		Me.motp41.Name = "motp41"
		Me.motp41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp41.Size = New System.Drawing.Size(120, 22)
		Me.motp41.TabIndex = 45
		Me.motp41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mctpbm
		'
		Me.mctpbm.AcceptsReturn = True
		Me.mctpbm.BackColor = System.Drawing.SystemColors.Window
		Me.mctpbm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctpbm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctpbm.Location = New System.Drawing.Point(276, 320)
		Me.mctpbm.Margin = New System.Windows.Forms.Padding(4)
		Me.mctpbm.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mctpbm.MaxLength = 0
		Me.mctpbm.Name = "mctpbm"
		Me.mctpbm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctpbm.Size = New System.Drawing.Size(120, 22)
		Me.mctpbm.TabIndex = 43
		Me.mctpbm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpx
		'
		Me.mntpx.AcceptsReturn = True
		Me.mntpx.BackColor = System.Drawing.SystemColors.Window
		Me.mntpx.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpx.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpx.Location = New System.Drawing.Point(276, 345)
		Me.mntpx.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpx.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpx.MaxLength = 0
		Me.mntpx.Name = "mntpx"
		Me.mntpx.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpx.Size = New System.Drawing.Size(120, 22)
		Me.mntpx.TabIndex = 20
		Me.mntpx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpx
		'
		Me.motpx.AcceptsReturn = True
		Me.motpx.BackColor = System.Drawing.SystemColors.Window
		Me.motpx.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpx.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpx.Location = New System.Drawing.Point(276, 394)
		Me.motpx.Margin = New System.Windows.Forms.Padding(4)
		Me.motpx.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motpx.MaxLength = 0
		Me.motpx.Name = "motpx"
		Me.motpx.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpx.Size = New System.Drawing.Size(120, 22)
		Me.motpx.TabIndex = 19
		Me.motpx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp38
		'
		Me.motp38.AcceptsReturn = True
		Me.motp38.BackColor = System.Drawing.SystemColors.Window
		Me.motp38.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp38.Location = New System.Drawing.Point(708, 347)
		Me.motp38.Margin = New System.Windows.Forms.Padding(4)
		Me.motp38.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp38.MaxLength = 0
		Me.motp38.Name = "motp38"
		Me.motp38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp38.Size = New System.Drawing.Size(120, 22)
		Me.motp38.TabIndex = 18
		Me.motp38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnchfi
		'
		Me.mnchfi.AcceptsReturn = True
		Me.mnchfi.BackColor = System.Drawing.SystemColors.Window
		Me.mnchfi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchfi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchfi.Location = New System.Drawing.Point(708, 396)
		Me.mnchfi.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchfi.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnchfi.MaxLength = 0
		Me.mnchfi.Name = "mnchfi"
		Me.mnchfi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchfi.Size = New System.Drawing.Size(120, 22)
		Me.mnchfi.TabIndex = 17
		Me.mnchfi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpfg
		'
		Me.mntpfg.AcceptsReturn = True
		Me.mntpfg.BackColor = System.Drawing.SystemColors.Window
		Me.mntpfg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpfg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpfg.Location = New System.Drawing.Point(276, 246)
		Me.mntpfg.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpfg.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpfg.MaxLength = 0
		Me.mntpfg.Name = "mntpfg"
		Me.mntpfg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpfg.Size = New System.Drawing.Size(120, 22)
		Me.mntpfg.TabIndex = 16
		Me.mntpfg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mochcm
		'
		Me.mochcm.AcceptsReturn = True
		Me.mochcm.BackColor = System.Drawing.SystemColors.Window
		Me.mochcm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mochcm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mochcm.Location = New System.Drawing.Point(708, 49)
		Me.mochcm.Margin = New System.Windows.Forms.Padding(4)
		Me.mochcm.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mochcm.MaxLength = 0
		Me.mochcm.Name = "mochcm"
		Me.mochcm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mochcm.Size = New System.Drawing.Size(120, 22)
		Me.mochcm.TabIndex = 14
		Me.mochcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp42
		'
		Me.motp42.AcceptsReturn = True
		Me.motp42.BackColor = System.Drawing.SystemColors.Window
		Me.motp42.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp42.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp42.Location = New System.Drawing.Point(708, 197)
		Me.motp42.Margin = New System.Windows.Forms.Padding(4)
		Me.motp42.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp42.MaxLength = 0
		Me.motp42.Name = "motp42"
		Me.motp42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp42.Size = New System.Drawing.Size(120, 22)
		Me.motp42.TabIndex = 13
		Me.motp42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnchfm
		'
		Me.mnchfm.AcceptsReturn = True
		Me.mnchfm.BackColor = System.Drawing.SystemColors.Window
		Me.mnchfm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchfm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchfm.Location = New System.Drawing.Point(708, 172)
		Me.mnchfm.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchfm.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mnchfm.MaxLength = 0
		Me.mnchfm.Name = "mnchfm"
		Me.mnchfm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchfm.Size = New System.Drawing.Size(120, 22)
		Me.mnchfm.TabIndex = 12
		Me.mnchfm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp37
		'
		Me.motp37.AcceptsReturn = True
		Me.motp37.BackColor = System.Drawing.SystemColors.Window
		Me.motp37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp37.Location = New System.Drawing.Point(708, 148)
		Me.motp37.Margin = New System.Windows.Forms.Padding(4)
		Me.motp37.MaximumSize = New System.Drawing.Size(160, 220)
		Me.motp37.MaxLength = 0
		Me.motp37.Name = "motp37"
		Me.motp37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp37.Size = New System.Drawing.Size(120, 22)
		Me.motp37.TabIndex = 11
		Me.motp37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp30
		'
		Me.motp30.AcceptsReturn = True
		Me.motp30.BackColor = System.Drawing.SystemColors.Window
		Me.motp30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp30.Location = New System.Drawing.Point(128, 64)
		Me.motp30.Margin = New System.Windows.Forms.Padding(4)
		Me.motp30.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp30.MaxLength = 0
		Me.motp30.Name = "motp30"
		Me.motp30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp30.Size = New System.Drawing.Size(120, 22)
		Me.motp30.TabIndex = 10
		Me.motp30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp31
		'
		Me.motp31.AcceptsReturn = True
		Me.motp31.BackColor = System.Drawing.SystemColors.Window
		Me.motp31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp31.Location = New System.Drawing.Point(128, 89)
		Me.motp31.Margin = New System.Windows.Forms.Padding(4)
		Me.motp31.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp31.MaxLength = 0
		Me.motp31.Name = "motp31"
		Me.motp31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp31.Size = New System.Drawing.Size(120, 22)
		Me.motp31.TabIndex = 9
		Me.motp31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp32
		'
		Me.motp32.AcceptsReturn = True
		Me.motp32.BackColor = System.Drawing.SystemColors.Window
		Me.motp32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp32.Location = New System.Drawing.Point(128, 113)
		Me.motp32.Margin = New System.Windows.Forms.Padding(4)
		Me.motp32.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp32.MaxLength = 0
		Me.motp32.Name = "motp32"
		Me.motp32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp32.Size = New System.Drawing.Size(120, 22)
		Me.motp32.TabIndex = 8
		Me.motp32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp35
		'
		Me.motp35.AcceptsReturn = True
		Me.motp35.BackColor = System.Drawing.SystemColors.Window
		Me.motp35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp35.Location = New System.Drawing.Point(128, 138)
		Me.motp35.Margin = New System.Windows.Forms.Padding(4)
		Me.motp35.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motp35.MaxLength = 0
		Me.motp35.Name = "motp35"
		Me.motp35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp35.Size = New System.Drawing.Size(120, 22)
		Me.motp35.TabIndex = 7
		Me.motp35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpct
		'
		Me.motpct.AcceptsReturn = True
		Me.motpct.BackColor = System.Drawing.SystemColors.Window
		Me.motpct.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpct.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpct.Location = New System.Drawing.Point(276, 295)
		Me.motpct.Margin = New System.Windows.Forms.Padding(4)
		Me.motpct.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motpct.MaxLength = 0
		Me.motpct.Name = "motpct"
		Me.motpct.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpct.Size = New System.Drawing.Size(120, 22)
		Me.motpct.TabIndex = 6
		Me.motpct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label3_10
		'
		Me._Label3_10.AutoSize = True
		Me._Label3_10.BackColor = System.Drawing.Color.Transparent
		Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
		Me._Label3_10.Location = New System.Drawing.Point(363, 670)
		Me._Label3_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_10.Name = "_Label3_10"
		Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_10.Size = New System.Drawing.Size(199, 17)
		Me._Label3_10.TabIndex = 133
		Me._Label3_10.Text = "Dégrèv. except. crise sanitaire"
		Me._Label3_10.Visible = False
		'
		'_Label3_11
		'
		Me._Label3_11.BackColor = System.Drawing.Color.Transparent
		Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
		Me._Label3_11.Location = New System.Drawing.Point(408, 76)
		Me._Label3_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_11.Name = "_Label3_11"
		Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_11.Size = New System.Drawing.Size(309, 17)
		Me._Label3_11.TabIndex = 107
		Me._Label3_11.Text = "Cotisation TCMA lissée"
		'
		'_Label3_9
		'
		Me._Label3_9.BackColor = System.Drawing.Color.Transparent
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(408, 126)
		Me._Label3_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(386, 17)
		Me._Label3_9.TabIndex = 105
		Me._Label3_9.Text = "Cotisation TCMA exonérée lissée"
		'
		'_Label3_8
		'
		Me._Label3_8.BackColor = System.Drawing.Color.Transparent
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(408, 322)
		Me._Label3_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(320, 17)
		Me._Label3_8.TabIndex = 103
		Me._Label3_8.Text = "Cotisation TCCI exonérée lissée"
		'
		'_Label3_7
		'
		Me._Label3_7.BackColor = System.Drawing.Color.Transparent
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(408, 369)
		Me._Label3_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(309, 17)
		Me._Label3_7.TabIndex = 101
		Me._Label3_7.Text = "Cotisation TCCI lissée"
		'
		'lib_ref_mntpva
		'
		Me.lib_ref_mntpva.AutoSize = True
		Me.lib_ref_mntpva.BackColor = System.Drawing.Color.Transparent
		Me.lib_ref_mntpva.Cursor = System.Windows.Forms.Cursors.Default
		Me.lib_ref_mntpva.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lib_ref_mntpva.Location = New System.Drawing.Point(444, 634)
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
		Me._Label7_13.Location = New System.Drawing.Point(289, 639)
		Me._Label7_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_13.Name = "_Label7_13"
		Me._Label7_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_13.Size = New System.Drawing.Size(168, 23)
		Me._Label7_13.TabIndex = 56
		Me._Label7_13.Text = "Part départ. HFG"
		'
		'_Label3_6
		'
		Me._Label3_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(256, 20)
		Me._Label3_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(143, 172)
		Me._Label3_6.TabIndex = 99
		Me._Label3_6.Text = "Cotisation lissée par collectivité"
		Me._Label3_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label7_12
		'
		Me._Label7_12.BackColor = System.Drawing.Color.Transparent
		Me._Label7_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_12, CType(12, Short))
		Me._Label7_12.Location = New System.Drawing.Point(152, 651)
		Me._Label7_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_12.Name = "_Label7_12"
		Me._Label7_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_12.Size = New System.Drawing.Size(168, 23)
		Me._Label7_12.TabIndex = 55
		Me._Label7_12.Text = "Part interco. HFG"
		'
		'_Label3_5
		'
		Me._Label3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(117, 20)
		Me._Label3_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(143, 172)
		Me._Label3_5.TabIndex = 98
		Me._Label3_5.Text = "Montant total de la cotisation"
		Me._Label3_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label7_11
		'
		Me._Label7_11.BackColor = System.Drawing.Color.Transparent
		Me._Label7_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_11, CType(11, Short))
		Me._Label7_11.Location = New System.Drawing.Point(-4, 650)
		Me._Label7_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_11.Name = "_Label7_11"
		Me._Label7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_11.Size = New System.Drawing.Size(168, 33)
		Me._Label7_11.TabIndex = 54
		Me._Label7_11.Text = "Part commune HFG"
		'
		'_Label4_2
		'
		Me._Label4_2.BackColor = System.Drawing.Color.Transparent
		Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
		Me._Label4_2.Location = New System.Drawing.Point(5, 372)
		Me._Label4_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_2.Name = "_Label4_2"
		Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_2.Size = New System.Drawing.Size(382, 17)
		Me._Label4_2.TabIndex = 96
		Me._Label4_2.Text = "Total cotisations exonérées lissées"
		'
		'_Label3_32
		'
		Me._Label3_32.BackColor = System.Drawing.Color.Transparent
		Me._Label3_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_32, CType(32, Short))
		Me._Label3_32.Location = New System.Drawing.Point(5, 201)
		Me._Label3_32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_32.Name = "_Label3_32"
		Me._Label3_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_32.Size = New System.Drawing.Size(193, 17)
		Me._Label3_32.TabIndex = 85
		Me._Label3_32.Text = "TASARIF / TSC SGPSO"
		'
		'_Label3_30
		'
		Me._Label3_30.AutoSize = True
		Me._Label3_30.BackColor = System.Drawing.Color.Transparent
		Me._Label3_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_30, CType(30, Short))
		Me._Label3_30.Location = New System.Drawing.Point(5, 165)
		Me._Label3_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_30.MaximumSize = New System.Drawing.Size(100, 17)
		Me._Label3_30.Name = "_Label3_30"
		Me._Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_30.Size = New System.Drawing.Size(95, 17)
		Me._Label3_30.TabIndex = 84
		Me._Label3_30.Text = "Taxe GEMAPI"
		'
		'_Label3_4
		'
		Me._Label3_4.BackColor = System.Drawing.Color.Transparent
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(408, 101)
		Me._Label3_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(320, 17)
		Me._Label3_4.TabIndex = 81
		Me._Label3_4.Text = "Cotisation TCMA exonérée"
		'
		'_Label3_3
		'
		Me._Label3_3.BackColor = System.Drawing.Color.Transparent
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(408, 298)
		Me._Label3_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(299, 17)
		Me._Label3_3.TabIndex = 79
		Me._Label3_3.Text = "Cotisation TCCI exonérée"
		'
		'_Label3_2
		'
		Me._Label3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(407, 255)
		Me._Label3_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(429, 28)
		Me._Label3_2.TabIndex = 77
		Me._Label3_2.Text = "COTISATIONS TCCI"
		Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label4_1
		'
		Me._Label4_1.BackColor = System.Drawing.Color.Transparent
		Me._Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_1, CType(1, Short))
		Me._Label4_1.Location = New System.Drawing.Point(843, 679)
		Me._Label4_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(139, 20)
		Me._Label4_1.TabIndex = 47
		Me._Label4_1.Text = "CFE TCCI TCMA 1"
		Me._Label4_1.Visible = False
		'
		'_Label3_1
		'
		Me._Label3_1.BackColor = System.Drawing.Color.Transparent
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(408, 421)
		Me._Label3_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(194, 17)
		Me._Label3_1.TabIndex = 46
		Me._Label3_1.Text = "Total TCCI"
		'
		'lbl_mctpbm
		'
		Me.lbl_mctpbm.BackColor = System.Drawing.Color.Transparent
		Me.lbl_mctpbm.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mctpbm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_mctpbm.Location = New System.Drawing.Point(5, 322)
		Me.lbl_mctpbm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mctpbm.Name = "lbl_mctpbm"
		Me.lbl_mctpbm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mctpbm.Size = New System.Drawing.Size(315, 17)
		Me.lbl_mctpbm.TabIndex = 44
		Me.lbl_mctpbm.Text = "Info : cotisation minimum CFE"
		'
		'_Label3_100
		'
		Me._Label3_100.BackColor = System.Drawing.Color.Transparent
		Me._Label3_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_100.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_100, CType(100, Short))
		Me._Label3_100.Location = New System.Drawing.Point(408, 396)
		Me._Label3_100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_100.Name = "_Label3_100"
		Me._Label3_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_100.Size = New System.Drawing.Size(291, 17)
		Me._Label3_100.TabIndex = 38
		Me._Label3_100.Text = "Frais de gestion"
		'
		'_Label4_101
		'
		Me._Label4_101.BackColor = System.Drawing.Color.Transparent
		Me._Label4_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.SetIndex(Me._Label4_101, CType(101, Short))
		Me._Label4_101.Location = New System.Drawing.Point(5, 347)
		Me._Label4_101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_101.Name = "_Label4_101"
		Me._Label4_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_101.Size = New System.Drawing.Size(330, 17)
		Me._Label4_101.TabIndex = 37
		Me._Label4_101.Text = "Total cotisations exonérées"
		'
		'lbl_motpx
		'
		Me.lbl_motpx.BackColor = System.Drawing.Color.Transparent
		Me.lbl_motpx.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_motpx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_motpx.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_motpx.Location = New System.Drawing.Point(5, 396)
		Me.lbl_motpx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_motpx.Name = "lbl_motpx"
		Me.lbl_motpx.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_motpx.Size = New System.Drawing.Size(382, 17)
		Me.lbl_motpx.TabIndex = 36
		Me.lbl_motpx.Text = "Dont exo. à effet sur CVAE"
		'
		'_Label3_101
		'
		Me._Label3_101.BackColor = System.Drawing.Color.Transparent
		Me._Label3_101.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_101.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_101, CType(101, Short))
		Me._Label3_101.Location = New System.Drawing.Point(408, 347)
		Me._Label3_101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_101.Name = "_Label3_101"
		Me._Label3_101.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_101.Size = New System.Drawing.Size(259, 17)
		Me._Label3_101.TabIndex = 35
		Me._Label3_101.Text = "Cotisation TCCI"
		'
		'_Label3_98
		'
		Me._Label3_98.BackColor = System.Drawing.Color.Transparent
		Me._Label3_98.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_98.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_98, CType(98, Short))
		Me._Label3_98.Location = New System.Drawing.Point(5, 251)
		Me._Label3_98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_98.Name = "_Label3_98"
		Me._Label3_98.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_98.Size = New System.Drawing.Size(208, 17)
		Me._Label3_98.TabIndex = 34
		Me._Label3_98.Text = "Frais de gestion"
		'
		'_Label3_95
		'
		Me._Label3_95.BackColor = System.Drawing.Color.Transparent
		Me._Label3_95.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_95.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_95, CType(95, Short))
		Me._Label3_95.Location = New System.Drawing.Point(408, 52)
		Me._Label3_95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_95.Name = "_Label3_95"
		Me._Label3_95.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_95.Size = New System.Drawing.Size(186, 17)
		Me._Label3_95.TabIndex = 31
		Me._Label3_95.Text = "Cotisation TCMA"
		'
		'_Label3_92
		'
		Me._Label3_92.BackColor = System.Drawing.Color.Transparent
		Me._Label3_92.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_92.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_92, CType(92, Short))
		Me._Label3_92.Location = New System.Drawing.Point(408, 199)
		Me._Label3_92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_92.Name = "_Label3_92"
		Me._Label3_92.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_92.Size = New System.Drawing.Size(346, 17)
		Me._Label3_92.TabIndex = 30
		Me._Label3_92.Text = "Cotisation totale TCMA"
		'
		'_Label3_91
		'
		Me._Label3_91.BackColor = System.Drawing.Color.Transparent
		Me._Label3_91.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_91.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_91, CType(91, Short))
		Me._Label3_91.Location = New System.Drawing.Point(408, 175)
		Me._Label3_91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_91.Name = "_Label3_91"
		Me._Label3_91.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_91.Size = New System.Drawing.Size(241, 17)
		Me._Label3_91.TabIndex = 29
		Me._Label3_91.Text = "Frais de gestion"
		'
		'_Label3_90
		'
		Me._Label3_90.BackColor = System.Drawing.Color.Transparent
		Me._Label3_90.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_90.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_90, CType(90, Short))
		Me._Label3_90.Location = New System.Drawing.Point(408, 150)
		Me._Label3_90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_90.Name = "_Label3_90"
		Me._Label3_90.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_90.Size = New System.Drawing.Size(207, 17)
		Me._Label3_90.TabIndex = 28
		Me._Label3_90.Text = "Total TCMA"
		'
		'_Label3_88
		'
		Me._Label3_88.AutoSize = True
		Me._Label3_88.BackColor = System.Drawing.Color.Transparent
		Me._Label3_88.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_88.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_88, CType(88, Short))
		Me._Label3_88.Location = New System.Drawing.Point(5, 66)
		Me._Label3_88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_88.Name = "_Label3_88"
		Me._Label3_88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_88.Size = New System.Drawing.Size(71, 17)
		Me._Label3_88.TabIndex = 26
		Me._Label3_88.Text = "Commune"
		'
		'_Label3_87
		'
		Me._Label3_87.AutoSize = True
		Me._Label3_87.BackColor = System.Drawing.Color.Transparent
		Me._Label3_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_87, CType(87, Short))
		Me._Label3_87.Location = New System.Drawing.Point(5, 91)
		Me._Label3_87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_87.Name = "_Label3_87"
		Me._Label3_87.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_87.Size = New System.Drawing.Size(69, 17)
		Me._Label3_87.TabIndex = 25
		Me._Label3_87.Text = "Syndicats"
		'
		'_Label3_86
		'
		Me._Label3_86.AutoSize = True
		Me._Label3_86.BackColor = System.Drawing.Color.Transparent
		Me._Label3_86.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_86.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_86, CType(86, Short))
		Me._Label3_86.Location = New System.Drawing.Point(5, 116)
		Me._Label3_86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_86.Name = "_Label3_86"
		Me._Label3_86.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_86.Size = New System.Drawing.Size(55, 17)
		Me._Label3_86.TabIndex = 24
		Me._Label3_86.Text = "Interco."
		'
		'_Label3_83
		'
		Me._Label3_83.AutoSize = True
		Me._Label3_83.BackColor = System.Drawing.Color.Transparent
		Me._Label3_83.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_83.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_83, CType(83, Short))
		Me._Label3_83.Location = New System.Drawing.Point(5, 140)
		Me._Label3_83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_83.MaximumSize = New System.Drawing.Size(41, 17)
		Me._Label3_83.Name = "_Label3_83"
		Me._Label3_83.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_83.Size = New System.Drawing.Size(35, 17)
		Me._Label3_83.TabIndex = 23
		Me._Label3_83.Text = "TSE"
		'
		'_Label3_82
		'
		Me._Label3_82.BackColor = System.Drawing.Color.Transparent
		Me._Label3_82.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_82.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_82, CType(82, Short))
		Me._Label3_82.Location = New System.Drawing.Point(5, 226)
		Me._Label3_82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_82.Name = "_Label3_82"
		Me._Label3_82.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_82.Size = New System.Drawing.Size(282, 17)
		Me._Label3_82.TabIndex = 22
		Me._Label3_82.Text = "Total des cotisations lissées"
		'
		'_Label3_80
		'
		Me._Label3_80.BackColor = System.Drawing.Color.Transparent
		Me._Label3_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_80, CType(80, Short))
		Me._Label3_80.Location = New System.Drawing.Point(5, 298)
		Me._Label3_80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_80.Name = "_Label3_80"
		Me._Label3_80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_80.Size = New System.Drawing.Size(222, 17)
		Me._Label3_80.TabIndex = 21
		Me._Label3_80.Text = "Total cotisations CFE"
		'
		'_Label3_97
		'
		Me._Label3_97.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_97.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_97.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_97, CType(97, Short))
		Me._Label3_97.Location = New System.Drawing.Point(405, 0)
		Me._Label3_97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_97.Name = "_Label3_97"
		Me._Label3_97.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_97.Size = New System.Drawing.Size(430, 20)
		Me._Label3_97.TabIndex = 33
		Me._Label3_97.Text = "COTISATIONS TCMA"
		Me._Label3_97.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_0
		'
		Me._Label3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(0, 20)
		Me._Label3_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(122, 172)
		Me._Label3_0.TabIndex = 97
		Me._Label3_0.Text = "Collectivité"
		Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_89
		'
		Me._Label3_89.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_89.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_89.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_89, CType(89, Short))
		Me._Label3_89.Location = New System.Drawing.Point(0, 0)
		Me._Label3_89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_89.Name = "_Label3_89"
		Me._Label3_89.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_89.Size = New System.Drawing.Size(401, 30)
		Me._Label3_89.TabIndex = 27
		Me._Label3_89.Text = "COTISATIONS CFE"
		Me._Label3_89.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'mntpxtif
		'
		Me.mntpxtif.AcceptsReturn = True
		Me.mntpxtif.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxtif.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxtif.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxtif.Location = New System.Drawing.Point(1024, 827)
		Me.mntpxtif.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxtif.MaxLength = 0
		Me.mntpxtif.Name = "mntpxtif"
		Me.mntpxtif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxtif.Size = New System.Drawing.Size(141, 22)
		Me.mntpxtif.TabIndex = 131
		Me.mntpxtif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpxtif.Visible = False
		'
		'cnex01
		'
		Me.cnex01.AcceptsReturn = True
		Me.cnex01.BackColor = System.Drawing.SystemColors.Window
		Me.cnex01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnex01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnex01.Location = New System.Drawing.Point(448, 897)
		Me.cnex01.Margin = New System.Windows.Forms.Padding(4)
		Me.cnex01.MaxLength = 0
		Me.cnex01.Name = "cnex01"
		Me.cnex01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnex01.Size = New System.Drawing.Size(43, 22)
		Me.cnex01.TabIndex = 125
		Me.cnex01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cnex01.Visible = False
		'
		'cnex02
		'
		Me.cnex02.AcceptsReturn = True
		Me.cnex02.BackColor = System.Drawing.SystemColors.Window
		Me.cnex02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnex02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnex02.Location = New System.Drawing.Point(597, 897)
		Me.cnex02.Margin = New System.Windows.Forms.Padding(4)
		Me.cnex02.MaxLength = 0
		Me.cnex02.Name = "cnex02"
		Me.cnex02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnex02.Size = New System.Drawing.Size(43, 22)
		Me.cnex02.TabIndex = 124
		Me.cnex02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cnex02.Visible = False
		'
		'cnexcc
		'
		Me.cnexcc.AcceptsReturn = True
		Me.cnexcc.BackColor = System.Drawing.SystemColors.Window
		Me.cnexcc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnexcc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnexcc.Location = New System.Drawing.Point(747, 897)
		Me.cnexcc.Margin = New System.Windows.Forms.Padding(4)
		Me.cnexcc.MaxLength = 0
		Me.cnexcc.Name = "cnexcc"
		Me.cnexcc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnexcc.Size = New System.Drawing.Size(43, 22)
		Me.cnexcc.TabIndex = 123
		Me.cnexcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cnexcc.Visible = False
		'
		'cnexcm
		'
		Me.cnexcm.AcceptsReturn = True
		Me.cnexcm.BackColor = System.Drawing.SystemColors.Window
		Me.cnexcm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnexcm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnexcm.Location = New System.Drawing.Point(896, 897)
		Me.cnexcm.Margin = New System.Windows.Forms.Padding(4)
		Me.cnexcm.MaxLength = 0
		Me.cnexcm.Name = "cnexcm"
		Me.cnexcm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnexcm.Size = New System.Drawing.Size(43, 22)
		Me.cnexcm.TabIndex = 122
		Me.cnexcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cnexcm.Visible = False
		'
		'mnchf1p2
		'
		Me.mnchf1p2.AcceptsReturn = True
		Me.mnchf1p2.BackColor = System.Drawing.SystemColors.Window
		Me.mnchf1p2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchf1p2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchf1p2.Location = New System.Drawing.Point(1004, 921)
		Me.mnchf1p2.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchf1p2.MaxLength = 0
		Me.mnchf1p2.Name = "mnchf1p2"
		Me.mnchf1p2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchf1p2.Size = New System.Drawing.Size(120, 22)
		Me.mnchf1p2.TabIndex = 119
		Me.mnchf1p2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mnchf1p2.Visible = False
		'
		'mnchpap2
		'
		Me.mnchpap2.AcceptsReturn = True
		Me.mnchpap2.BackColor = System.Drawing.SystemColors.Window
		Me.mnchpap2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchpap2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchpap2.Location = New System.Drawing.Point(1004, 896)
		Me.mnchpap2.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchpap2.MaxLength = 0
		Me.mnchpap2.Name = "mnchpap2"
		Me.mnchpap2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchpap2.Size = New System.Drawing.Size(120, 22)
		Me.mnchpap2.TabIndex = 118
		Me.mnchpap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mnchpap2.Visible = False
		'
		'mctprv
		'
		Me.mctprv.AcceptsReturn = True
		Me.mctprv.BackColor = System.Drawing.SystemColors.Window
		Me.mctprv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctprv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctprv.Location = New System.Drawing.Point(719, 817)
		Me.mctprv.Margin = New System.Windows.Forms.Padding(4)
		Me.mctprv.MaxLength = 0
		Me.mctprv.Name = "mctprv"
		Me.mctprv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctprv.Size = New System.Drawing.Size(120, 22)
		Me.mctprv.TabIndex = 114
		Me.mctprv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mctprv.Visible = False
		'
		'bn10abc1
		'
		Me.bn10abc1.AcceptsReturn = True
		Me.bn10abc1.BackColor = System.Drawing.SystemColors.Window
		Me.bn10abc1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10abc1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10abc1.Location = New System.Drawing.Point(719, 876)
		Me.bn10abc1.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10abc1.MaxLength = 0
		Me.bn10abc1.Name = "bn10abc1"
		Me.bn10abc1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10abc1.Size = New System.Drawing.Size(120, 22)
		Me.bn10abc1.TabIndex = 113
		Me.bn10abc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10abc1.Visible = False
		'
		'mctp70
		'
		Me.mctp70.AcceptsReturn = True
		Me.mctp70.BackColor = System.Drawing.SystemColors.Window
		Me.mctp70.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctp70.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctp70.Location = New System.Drawing.Point(719, 847)
		Me.mctp70.Margin = New System.Windows.Forms.Padding(4)
		Me.mctp70.MaxLength = 0
		Me.mctp70.Name = "mctp70"
		Me.mctp70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctp70.Size = New System.Drawing.Size(120, 22)
		Me.mctp70.TabIndex = 112
		Me.mctp70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mctp70.Visible = False
		'
		'bx001b
		'
		Me.bx001b.AcceptsReturn = True
		Me.bx001b.BackColor = System.Drawing.SystemColors.Window
		Me.bx001b.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bx001b.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bx001b.Location = New System.Drawing.Point(693, 876)
		Me.bx001b.Margin = New System.Windows.Forms.Padding(4)
		Me.bx001b.MaxLength = 0
		Me.bx001b.Name = "bx001b"
		Me.bx001b.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bx001b.Size = New System.Drawing.Size(24, 22)
		Me.bx001b.TabIndex = 111
		Me.bx001b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bx001b.Visible = False
		'
		'motp39
		'
		Me.motp39.AcceptsReturn = True
		Me.motp39.BackColor = System.Drawing.SystemColors.Window
		Me.motp39.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp39.Location = New System.Drawing.Point(565, 857)
		Me.motp39.Margin = New System.Windows.Forms.Padding(4)
		Me.motp39.MaxLength = 0
		Me.motp39.Name = "motp39"
		Me.motp39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp39.Size = New System.Drawing.Size(120, 22)
		Me.motp39.TabIndex = 109
		Me.motp39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motp50
		'
		Me.motp50.AcceptsReturn = True
		Me.motp50.BackColor = System.Drawing.SystemColors.Window
		Me.motp50.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motp50.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motp50.Location = New System.Drawing.Point(975, 857)
		Me.motp50.Margin = New System.Windows.Forms.Padding(4)
		Me.motp50.MaxLength = 0
		Me.motp50.Name = "motp50"
		Me.motp50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motp50.Size = New System.Drawing.Size(120, 22)
		Me.motp50.TabIndex = 86
		Me.motp50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.motp50.Visible = False
		'
		'bn10acp4
		'
		Me.bn10acp4.AcceptsReturn = True
		Me.bn10acp4.BackColor = System.Drawing.SystemColors.Window
		Me.bn10acp4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10acp4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10acp4.Location = New System.Drawing.Point(160, 916)
		Me.bn10acp4.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10acp4.MaxLength = 0
		Me.bn10acp4.Name = "bn10acp4"
		Me.bn10acp4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10acp4.Size = New System.Drawing.Size(120, 22)
		Me.bn10acp4.TabIndex = 57
		Me.bn10acp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpmr
		'
		Me.mntpmr.AcceptsReturn = True
		Me.mntpmr.BackColor = System.Drawing.SystemColors.Window
		Me.mntpmr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpmr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpmr.Location = New System.Drawing.Point(437, 857)
		Me.mntpmr.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpmr.MaxLength = 0
		Me.mntpmr.Name = "mntpmr"
		Me.mntpmr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpmr.Size = New System.Drawing.Size(99, 22)
		Me.mntpmr.TabIndex = 53
		Me.mntpmr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbtpsn
		'
		Me.nbtpsn.AcceptsReturn = True
		Me.nbtpsn.BackColor = System.Drawing.SystemColors.Window
		Me.nbtpsn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbtpsn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbtpsn.Location = New System.Drawing.Point(800, 896)
		Me.nbtpsn.Margin = New System.Windows.Forms.Padding(4)
		Me.nbtpsn.MaxLength = 0
		Me.nbtpsn.Name = "nbtpsn"
		Me.nbtpsn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbtpsn.Size = New System.Drawing.Size(120, 22)
		Me.nbtpsn.TabIndex = 52
		Me.nbtpsn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10ab
		'
		Me.bn10ab.AcceptsReturn = True
		Me.bn10ab.BackColor = System.Drawing.SystemColors.Window
		Me.bn10ab.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10ab.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10ab.Location = New System.Drawing.Point(309, 916)
		Me.bn10ab.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10ab.MaxLength = 0
		Me.bn10ab.Name = "bn10ab"
		Me.bn10ab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10ab.Size = New System.Drawing.Size(120, 22)
		Me.bn10ab.TabIndex = 51
		Me.bn10ab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10aap2
		'
		Me.bn10aap2.AcceptsReturn = True
		Me.bn10aap2.BackColor = System.Drawing.SystemColors.Window
		Me.bn10aap2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10aap2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10aap2.Location = New System.Drawing.Point(437, 916)
		Me.bn10aap2.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10aap2.MaxLength = 0
		Me.bn10aap2.Name = "bn10aap2"
		Me.bn10aap2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10aap2.Size = New System.Drawing.Size(120, 22)
		Me.bn10aap2.TabIndex = 50
		Me.bn10aap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10aap3
		'
		Me.bn10aap3.AcceptsReturn = True
		Me.bn10aap3.BackColor = System.Drawing.SystemColors.Window
		Me.bn10aap3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10aap3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10aap3.Location = New System.Drawing.Point(437, 886)
		Me.bn10aap3.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10aap3.MaxLength = 0
		Me.bn10aap3.Name = "bn10aap3"
		Me.bn10aap3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10aap3.Size = New System.Drawing.Size(120, 22)
		Me.bn10aap3.TabIndex = 49
		Me.bn10aap3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10aep4
		'
		Me.bn10aep4.AcceptsReturn = True
		Me.bn10aep4.BackColor = System.Drawing.SystemColors.Window
		Me.bn10aep4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10aep4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10aep4.Location = New System.Drawing.Point(309, 857)
		Me.bn10aep4.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10aep4.MaxLength = 0
		Me.bn10aep4.Name = "bn10aep4"
		Me.bn10aep4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10aep4.Size = New System.Drawing.Size(120, 22)
		Me.bn10aep4.TabIndex = 48
		Me.bn10aep4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpva
		'
		Me.mntpva.AcceptsReturn = True
		Me.mntpva.BackColor = System.Drawing.SystemColors.Window
		Me.mntpva.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpva.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpva.Location = New System.Drawing.Point(856, 817)
		Me.mntpva.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpva.MaxLength = 0
		Me.mntpva.Name = "mntpva"
		Me.mntpva.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpva.Size = New System.Drawing.Size(99, 22)
		Me.mntpva.TabIndex = 42
		Me.mntpva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10b
		'
		Me.bn10b.AcceptsReturn = True
		Me.bn10b.BackColor = System.Drawing.SystemColors.Window
		Me.bn10b.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10b.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10b.Location = New System.Drawing.Point(437, 768)
		Me.bn10b.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10b.MaxLength = 0
		Me.bn10b.Name = "bn10b"
		Me.bn10b.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10b.Size = New System.Drawing.Size(120, 22)
		Me.bn10b.TabIndex = 41
		Me.bn10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10a
		'
		Me.bn10a.AcceptsReturn = True
		Me.bn10a.BackColor = System.Drawing.SystemColors.Window
		Me.bn10a.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10a.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10a.Location = New System.Drawing.Point(309, 768)
		Me.bn10a.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10a.MaxLength = 0
		Me.bn10a.Name = "bn10a"
		Me.bn10a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10a.Size = New System.Drawing.Size(120, 22)
		Me.bn10a.TabIndex = 40
		Me.bn10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mbbsav
		'
		Me.mbbsav.AcceptsReturn = True
		Me.mbbsav.BackColor = System.Drawing.SystemColors.Window
		Me.mbbsav.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mbbsav.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mbbsav.Location = New System.Drawing.Point(43, 768)
		Me.mbbsav.Margin = New System.Windows.Forms.Padding(4)
		Me.mbbsav.MaxLength = 0
		Me.mbbsav.Name = "mbbsav"
		Me.mbbsav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mbbsav.Size = New System.Drawing.Size(120, 22)
		Me.mbbsav.TabIndex = 39
		Me.mbbsav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpisomme
		'
		Me.mntpisomme.AcceptsReturn = True
		Me.mntpisomme.BackColor = System.Drawing.SystemColors.Window
		Me.mntpisomme.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpisomme.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpisomme.Location = New System.Drawing.Point(864, 768)
		Me.mntpisomme.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpisomme.MaxLength = 0
		Me.mntpisomme.Name = "mntpisomme"
		Me.mntpisomme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpisomme.Size = New System.Drawing.Size(120, 22)
		Me.mntpisomme.TabIndex = 4
		Me.mntpisomme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'tbInfo
		'
		Me.tbInfo.Controls.Add(Me.TabSyntheseCotis)
		Me.tbInfo.Controls.Add(Me.TabCotisCFETCCITCMA)
		Me.tbInfo.Location = New System.Drawing.Point(0, 20)
		Me.tbInfo.Margin = New System.Windows.Forms.Padding(4)
		Me.tbInfo.Name = "tbInfo"
		Me.tbInfo.SelectedIndex = 0
		Me.tbInfo.Size = New System.Drawing.Size(845, 28)
		Me.tbInfo.TabIndex = 3
		'
		'TabSyntheseCotis
		'
		Me.TabSyntheseCotis.Location = New System.Drawing.Point(4, 25)
		Me.TabSyntheseCotis.Name = "TabSyntheseCotis"
		Me.TabSyntheseCotis.Size = New System.Drawing.Size(837, 0)
		Me.TabSyntheseCotis.TabIndex = 0
		Me.TabSyntheseCotis.Text = "Synthèse Cotis"
		Me.TabSyntheseCotis.UseVisualStyleBackColor = True
		'
		'TabCotisCFETCCITCMA
		'
		Me.TabCotisCFETCCITCMA.Location = New System.Drawing.Point(4, 25)
		Me.TabCotisCFETCCITCMA.Name = "TabCotisCFETCCITCMA"
		Me.TabCotisCFETCCITCMA.Size = New System.Drawing.Size(837, 0)
		Me.TabCotisCFETCCITCMA.TabIndex = 1
		Me.TabCotisCFETCCITCMA.Text = "Cotis. CFE TCCI TCMA"
		Me.TabCotisCFETCCITCMA.UseVisualStyleBackColor = True
		'
		'lib_mntpva
		'
		Me.lib_mntpva.AcceptsReturn = True
		Me.lib_mntpva.BackColor = System.Drawing.SystemColors.Window
		Me.lib_mntpva.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.lib_mntpva.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lib_mntpva.Location = New System.Drawing.Point(768, 798)
		Me.lib_mntpva.Margin = New System.Windows.Forms.Padding(4)
		Me.lib_mntpva.MaxLength = 0
		Me.lib_mntpva.Name = "lib_mntpva"
		Me.lib_mntpva.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lib_mntpva.Size = New System.Drawing.Size(291, 22)
		Me.lib_mntpva.TabIndex = 1
		Me.lib_mntpva.Text = "ex mntpva ne pas supprimer pour le moment"
		Me.lib_mntpva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.lib_mntpva.Visible = False
		'
		'_Label3_14
		'
		Me._Label3_14.BackColor = System.Drawing.Color.Transparent
		Me._Label3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
		Me._Label3_14.Location = New System.Drawing.Point(139, 896)
		Me._Label3_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(214, 25)
		Me._Label3_14.TabIndex = 130
		Me._Label3_14.Visible = False
		'
		'lbl_cnex01
		'
		Me.lbl_cnex01.AutoSize = True
		Me.lbl_cnex01.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnex01.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnex01.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnex01.Location = New System.Drawing.Point(363, 898)
		Me.lbl_cnex01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnex01.Name = "lbl_cnex01"
		Me.lbl_cnex01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnex01.Size = New System.Drawing.Size(46, 17)
		Me.lbl_cnex01.TabIndex = 129
		Me.lbl_cnex01.Text = "CFE 1"
		Me.lbl_cnex01.Visible = False
		'
		'lbl_cnex02
		'
		Me.lbl_cnex02.AutoSize = True
		Me.lbl_cnex02.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnex02.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnex02.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnex02.Location = New System.Drawing.Point(512, 898)
		Me.lbl_cnex02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnex02.Name = "lbl_cnex02"
		Me.lbl_cnex02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnex02.Size = New System.Drawing.Size(46, 17)
		Me.lbl_cnex02.TabIndex = 128
		Me.lbl_cnex02.Text = "CFE 2"
		Me.lbl_cnex02.Visible = False
		'
		'lbl_cnexcc
		'
		Me.lbl_cnexcc.AutoSize = True
		Me.lbl_cnexcc.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnexcc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnexcc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnexcc.Location = New System.Drawing.Point(661, 898)
		Me.lbl_cnexcc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnexcc.Name = "lbl_cnexcc"
		Me.lbl_cnexcc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnexcc.Size = New System.Drawing.Size(38, 17)
		Me.lbl_cnexcc.TabIndex = 127
		Me.lbl_cnexcc.Text = "TCCI"
		Me.lbl_cnexcc.Visible = False
		'
		'lbl_cnexcm
		'
		Me.lbl_cnexcm.AutoSize = True
		Me.lbl_cnexcm.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnexcm.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnexcm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnexcm.Location = New System.Drawing.Point(811, 898)
		Me.lbl_cnexcm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnexcm.Name = "lbl_cnexcm"
		Me.lbl_cnexcm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnexcm.Size = New System.Drawing.Size(46, 17)
		Me.lbl_cnexcm.TabIndex = 126
		Me.lbl_cnexcm.Text = "TCMA"
		Me.lbl_cnexcm.Visible = False
		'
		'_Label3_93
		'
		Me._Label3_93.AutoSize = True
		Me._Label3_93.BackColor = System.Drawing.Color.Transparent
		Me._Label3_93.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_93.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_93, CType(93, Short))
		Me._Label3_93.Location = New System.Drawing.Point(704, 923)
		Me._Label3_93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_93.Name = "_Label3_93"
		Me._Label3_93.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_93.Size = New System.Drawing.Size(125, 17)
		Me._Label3_93.TabIndex = 121
		Me._Label3_93.Text = "Formation artisans"
		Me._Label3_93.Visible = False
		'
		'_Label3_94
		'
		Me._Label3_94.AutoSize = True
		Me._Label3_94.BackColor = System.Drawing.Color.Transparent
		Me._Label3_94.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_94.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_94, CType(94, Short))
		Me._Label3_94.Location = New System.Drawing.Point(704, 898)
		Me._Label3_94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_94.Name = "_Label3_94"
		Me._Label3_94.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_94.Size = New System.Drawing.Size(126, 17)
		Me._Label3_94.TabIndex = 120
		Me._Label3_94.Text = "Promotion artisans"
		Me._Label3_94.Visible = False
		'
		'lbl_mctprv
		'
		Me.lbl_mctprv.AutoSize = True
		Me.lbl_mctprv.BackColor = System.Drawing.Color.Transparent
		Me.lbl_mctprv.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mctprv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_mctprv.Location = New System.Drawing.Point(21, 817)
		Me.lbl_mctprv.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mctprv.Name = "lbl_mctprv"
		Me.lbl_mctprv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mctprv.Size = New System.Drawing.Size(507, 17)
		Me.lbl_mctprv.TabIndex = 117
		Me.lbl_mctprv.Text = "Total des cotisations CFE, TCCI, TCMA dues hors frais de gestion avant lissage"
		Me.lbl_mctprv.Visible = False
		'
		'lbl_mctp70
		'
		Me.lbl_mctp70.AutoSize = True
		Me.lbl_mctp70.BackColor = System.Drawing.Color.Transparent
		Me.lbl_mctp70.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mctp70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_mctp70.Location = New System.Drawing.Point(21, 847)
		Me.lbl_mctp70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mctp70.Name = "lbl_mctp70"
		Me.lbl_mctp70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mctp70.Size = New System.Drawing.Size(538, 17)
		Me.lbl_mctp70.TabIndex = 116
		Me.lbl_mctp70.Text = "Total des cotisations CFE, TCCI, TCMA dues horsFdG dues en l'absence de révision"
		Me.lbl_mctp70.Visible = False
		'
		'lbl_bn10abc1
		'
		Me.lbl_bn10abc1.AutoSize = True
		Me.lbl_bn10abc1.BackColor = System.Drawing.Color.Transparent
		Me.lbl_bn10abc1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_bn10abc1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_bn10abc1.Location = New System.Drawing.Point(21, 876)
		Me.lbl_bn10abc1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_bn10abc1.Name = "lbl_bn10abc1"
		Me.lbl_bn10abc1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_bn10abc1.Size = New System.Drawing.Size(480, 17)
		Me.lbl_bn10abc1.TabIndex = 115
		Me.lbl_bn10abc1.Text = "Différence entre la nouvelle cotisation et celle due en l'absence de révision"
		Me.lbl_bn10abc1.Visible = False
		'
		'_Label3_36
		'
		Me._Label3_36.AutoSize = True
		Me._Label3_36.BackColor = System.Drawing.Color.Transparent
		Me._Label3_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_36, CType(36, Short))
		Me._Label3_36.Location = New System.Drawing.Point(704, 859)
		Me._Label3_36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_36.Name = "_Label3_36"
		Me._Label3_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_36.Size = New System.Drawing.Size(219, 17)
		Me._Label3_36.TabIndex = 87
		Me._Label3_36.Text = "Dégrèvement TPE située en QPV"
		Me._Label3_36.Visible = False
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(0, 0)
		Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(849, 20)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = "COTISATIONS"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmCotisTP
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1183, 960)
		Me.Controls.Add(Me.mntpxtif)
		Me.Controls.Add(Me.cnex01)
		Me.Controls.Add(Me.cnex02)
		Me.Controls.Add(Me.cnexcc)
		Me.Controls.Add(Me.cnexcm)
		Me.Controls.Add(Me.mnchf1p2)
		Me.Controls.Add(Me.mnchpap2)
		Me.Controls.Add(Me.mctprv)
		Me.Controls.Add(Me.bn10abc1)
		Me.Controls.Add(Me.mctp70)
		Me.Controls.Add(Me.bx001b)
		Me.Controls.Add(Me.motp39)
		Me.Controls.Add(Me.motp50)
		Me.Controls.Add(Me.bn10acp4)
		Me.Controls.Add(Me.mntpmr)
		Me.Controls.Add(Me.nbtpsn)
		Me.Controls.Add(Me.bn10ab)
		Me.Controls.Add(Me.bn10aap2)
		Me.Controls.Add(Me.bn10aap3)
		Me.Controls.Add(Me.bn10aep4)
		Me.Controls.Add(Me.mntpva)
		Me.Controls.Add(Me.bn10b)
		Me.Controls.Add(Me.bn10a)
		Me.Controls.Add(Me.mbbsav)
		Me.Controls.Add(Me.mntpisomme)
		Me.Controls.Add(Me.tbInfo)
		Me.Controls.Add(Me.lib_mntpva)
		Me.Controls.Add(Me._Label3_14)
		Me.Controls.Add(Me.lbl_cnex01)
		Me.Controls.Add(Me.lbl_cnex02)
		Me.Controls.Add(Me.lbl_cnexcc)
		Me.Controls.Add(Me.lbl_cnexcm)
		Me.Controls.Add(Me._Label3_93)
		Me.Controls.Add(Me._Label3_94)
		Me.Controls.Add(Me.lbl_mctprv)
		Me.Controls.Add(Me.lbl_mctp70)
		Me.Controls.Add(Me.lbl_bn10abc1)
		Me.Controls.Add(Me._Label3_36)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me.frmCotisationsCFE)
		Me.Controls.Add(Me.frmSynthCotis)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "frmCotisTP"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		Me.frmSynthCotis.ResumeLayout(False)
		Me.frmSynthCotis.PerformLayout()
		Me.frmCotisationsCFE.ResumeLayout(False)
		Me.frmCotisationsCFE.PerformLayout()
		Me.tbInfo.ResumeLayout(False)
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.titreSynthCotis, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
