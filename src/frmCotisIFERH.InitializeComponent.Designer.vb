Partial Class frmCotisIFERH
	Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.nbtpr4 = New System.Windows.Forms.TextBox
		Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.frmIFERHzb = New System.Windows.Forms.Panel
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.mntpsj9 = New System.Windows.Forms.TextBox
		Me.mntpsj8 = New System.Windows.Forms.TextBox
		Me.mntpsj7 = New System.Windows.Forms.TextBox
		Me.mntpsj27 = New System.Windows.Forms.TextBox
		Me.mntpsj26 = New System.Windows.Forms.TextBox
		Me.mntpsj25 = New System.Windows.Forms.TextBox
		Me.mntpsj27_ = New System.Windows.Forms.TextBox
		Me.mntpsj26_ = New System.Windows.Forms.TextBox
		Me.mntpsj25_ = New System.Windows.Forms.TextBox
		Me.mntpsj15 = New System.Windows.Forms.TextBox
		Me.mntpsj14 = New System.Windows.Forms.TextBox
		Me.mntpsj13 = New System.Windows.Forms.TextBox
		Me.mntpsj21 = New System.Windows.Forms.TextBox
		Me.mntpsj20 = New System.Windows.Forms.TextBox
		Me.mntpsj19 = New System.Windows.Forms.TextBox
		Me.mntpsj12_ = New System.Windows.Forms.TextBox
		Me.mntpsj11_ = New System.Windows.Forms.TextBox
		Me.mntpsj10_ = New System.Windows.Forms.TextBox
		Me.mntpsj6 = New System.Windows.Forms.TextBox
		Me.mntpsj5 = New System.Windows.Forms.TextBox
		Me.mntpsj4 = New System.Windows.Forms.TextBox
		Me.qutpsr9 = New System.Windows.Forms.TextBox
		Me.qutpsr8 = New System.Windows.Forms.TextBox
		Me.qutpsr7 = New System.Windows.Forms.TextBox
		Me.qutpsr27 = New System.Windows.Forms.TextBox
		Me.qutpsr26 = New System.Windows.Forms.TextBox
		Me.lib_ref_mntpva = New System.Windows.Forms.Label
		Me._Label7_13 = New System.Windows.Forms.Label
		Me.qutpsr25 = New System.Windows.Forms.TextBox
		Me._Label7_12 = New System.Windows.Forms.Label
		Me.qutpsr27_ = New System.Windows.Forms.TextBox
		Me._Label7_11 = New System.Windows.Forms.Label
		Me.qutpsr26_ = New System.Windows.Forms.TextBox
		Me.qutpsr25_ = New System.Windows.Forms.TextBox
		Me.qutpsr15 = New System.Windows.Forms.TextBox
		Me.qutpsr14 = New System.Windows.Forms.TextBox
		Me.qutpsr13 = New System.Windows.Forms.TextBox
		Me.qutpsr21 = New System.Windows.Forms.TextBox
		Me.qutpsr20 = New System.Windows.Forms.TextBox
		Me.qutpsr19 = New System.Windows.Forms.TextBox
		Me.qutpsr12_ = New System.Windows.Forms.TextBox
		Me.qutpsr11_ = New System.Windows.Forms.TextBox
		Me.qutpsr10_ = New System.Windows.Forms.TextBox
		Me.qutpsr6 = New System.Windows.Forms.TextBox
		Me.qutpsr5 = New System.Windows.Forms.TextBox
		Me.qutpsr4 = New System.Windows.Forms.TextBox
		Me.qurpsr9 = New System.Windows.Forms.TextBox
		Me.qurpsr8 = New System.Windows.Forms.TextBox
		Me.qurpsr7 = New System.Windows.Forms.TextBox
		Me.qurpsr27 = New System.Windows.Forms.TextBox
		Me.qurpsr26 = New System.Windows.Forms.TextBox
		Me.qurpsr25 = New System.Windows.Forms.TextBox
		Me.qurpsr27_ = New System.Windows.Forms.TextBox
		Me.qurpsr26_ = New System.Windows.Forms.TextBox
		Me.qurpsr25_ = New System.Windows.Forms.TextBox
		Me.qurpsr15 = New System.Windows.Forms.TextBox
		Me.qurpsr14 = New System.Windows.Forms.TextBox
		Me.qurpsr13 = New System.Windows.Forms.TextBox
		Me.qurpsr21 = New System.Windows.Forms.TextBox
		Me.qurpsr20 = New System.Windows.Forms.TextBox
		Me.qurpsr19 = New System.Windows.Forms.TextBox
		Me.qurpsr12_ = New System.Windows.Forms.TextBox
		Me.qurpsr11_ = New System.Windows.Forms.TextBox
		Me.qurpsr10_ = New System.Windows.Forms.TextBox
		Me.qurpsr6 = New System.Windows.Forms.TextBox
		Me.qurpsr5 = New System.Windows.Forms.TextBox
		Me.qurpsr4 = New System.Windows.Forms.TextBox
		Me._Label4_0 = New System.Windows.Forms.Label
		Me._tarif_h_34 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_12 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_12 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_5 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_9 = New System.Windows.Forms.Label
		Me._tarif_h_25 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_7 = New System.Windows.Forms.Label
		Me._tarif_h_19 = New System.Windows.Forms.Label
		Me._tarif_h_16 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_9 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_7 = New System.Windows.Forms.Label
		Me._Label3_3 = New System.Windows.Forms.Label
		Me._Label3_5 = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._tarif_h_4 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_4 = New System.Windows.Forms.Label
		Me._tarif_h_40 = New System.Windows.Forms.Label
		Me._tarif_h_400 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_4 = New System.Windows.Forms.Label
		Me._Label3_6 = New System.Windows.Forms.Label
		Me._tarif_h_21 = New System.Windows.Forms.Label
		Me._tarif_h_18 = New System.Windows.Forms.Label
		Me._tarif_h_36 = New System.Windows.Forms.Label
		Me._tarif_h_27 = New System.Windows.Forms.Label
		Me._Label3_4 = New System.Windows.Forms.Label
		Me._tarif_h_31 = New System.Windows.Forms.Label
		Me._tarif_h_24 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_8 = New System.Windows.Forms.Label
		Me._tarif_h_22 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_6 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_8 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_6 = New System.Windows.Forms.Label
		Me._tarif_h_33 = New System.Windows.Forms.Label
		Me.frmIFERH = New System.Windows.Forms.Panel
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.mntpsj24 = New System.Windows.Forms.TextBox
		Me.mntpsj23 = New System.Windows.Forms.TextBox
		Me.mntpsj22 = New System.Windows.Forms.TextBox
		Me.mntpsj21_ = New System.Windows.Forms.TextBox
		Me.mntpsj20_ = New System.Windows.Forms.TextBox
		Me.mntpsj19_ = New System.Windows.Forms.TextBox
		Me.mntpsj12 = New System.Windows.Forms.TextBox
		Me.mntpsj11 = New System.Windows.Forms.TextBox
		Me.mntpsj10 = New System.Windows.Forms.TextBox
		Me.mntpsj18 = New System.Windows.Forms.TextBox
		Me.mntpsj17 = New System.Windows.Forms.TextBox
		Me.mntpsj16 = New System.Windows.Forms.TextBox
		Me.mntpsj6_ = New System.Windows.Forms.TextBox
		Me.mntpsj5_ = New System.Windows.Forms.TextBox
		Me.mntpsj4_ = New System.Windows.Forms.TextBox
		Me.mntpsj3 = New System.Windows.Forms.TextBox
		Me.mntpsj2 = New System.Windows.Forms.TextBox
		Me.mntpsj1 = New System.Windows.Forms.TextBox
		Me.qutpsr24 = New System.Windows.Forms.TextBox
		Me.qutpsr23 = New System.Windows.Forms.TextBox
		Me.qutpsr22 = New System.Windows.Forms.TextBox
		Me.qutpsr21_ = New System.Windows.Forms.TextBox
		Me.qutpsr20_ = New System.Windows.Forms.TextBox
		Me.qutpsr19_ = New System.Windows.Forms.TextBox
		Me.qutpsr12 = New System.Windows.Forms.TextBox
		Me.qutpsr11 = New System.Windows.Forms.TextBox
		Me.qutpsr10 = New System.Windows.Forms.TextBox
		Me.qutpsr18 = New System.Windows.Forms.TextBox
		Me.qutpsr17 = New System.Windows.Forms.TextBox
		Me.qutpsr16 = New System.Windows.Forms.TextBox
		Me.qutpsr6_ = New System.Windows.Forms.TextBox
		Me.qutpsr5_ = New System.Windows.Forms.TextBox
		Me.qutpsr4_ = New System.Windows.Forms.TextBox
		Me.qutpsr3 = New System.Windows.Forms.TextBox
		Me.qutpsr2 = New System.Windows.Forms.TextBox
		Me.qutpsr1 = New System.Windows.Forms.TextBox
		Me.qurpsr24 = New System.Windows.Forms.TextBox
		Me.qurpsr23 = New System.Windows.Forms.TextBox
		Me.qurpsr22 = New System.Windows.Forms.TextBox
		Me.qurpsr21_ = New System.Windows.Forms.TextBox
		Me.qurpsr20_ = New System.Windows.Forms.TextBox
		Me.qurpsr19_ = New System.Windows.Forms.TextBox
		Me.qurpsr12 = New System.Windows.Forms.TextBox
		Me.qurpsr11 = New System.Windows.Forms.TextBox
		Me.qurpsr10 = New System.Windows.Forms.TextBox
		Me.qurpsr18 = New System.Windows.Forms.TextBox
		Me.qurpsr17 = New System.Windows.Forms.TextBox
		Me.qurpsr16 = New System.Windows.Forms.TextBox
		Me.qurpsr6_ = New System.Windows.Forms.TextBox
		Me.qurpsr5_ = New System.Windows.Forms.TextBox
		Me.qurpsr4_ = New System.Windows.Forms.TextBox
		Me.qurpsr3 = New System.Windows.Forms.TextBox
		Me.qurpsr2 = New System.Windows.Forms.TextBox
		Me.qurpsr1 = New System.Windows.Forms.TextBox
		Me._Label4_3 = New System.Windows.Forms.Label
		Me._tarif_h_29 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_11 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_10 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_11 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_10 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_2 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_0 = New System.Windows.Forms.Label
		Me._tarif_h_11 = New System.Windows.Forms.Label
		Me._tarif_h_10 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_2 = New System.Windows.Forms.Label
		Me._tarif_h_2 = New System.Windows.Forms.Label
		Me._tarif_h_6 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_0 = New System.Windows.Forms.Label
		Me._Label3_26 = New System.Windows.Forms.Label
		Me._Label3_24 = New System.Windows.Forms.Label
		Me._Label3_22 = New System.Windows.Forms.Label
		Me._Label3_25 = New System.Windows.Forms.Label
		Me._tarif_h_0 = New System.Windows.Forms.Label
		Me._tarif_h_3 = New System.Windows.Forms.Label
		Me._tarif_h_30 = New System.Windows.Forms.Label
		Me._Label3_23 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_1 = New System.Windows.Forms.Label
		Me._tarif_h_8 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_1 = New System.Windows.Forms.Label
		Me._tarif_h_1 = New System.Windows.Forms.Label
		Me._tarif_h_14 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_lignes_3 = New System.Windows.Forms.Label
		Me._lbl_droitcommun_3 = New System.Windows.Forms.Label
		Me._tarif_h_15 = New System.Windows.Forms.Label
		Me.frmIFERtotal = New System.Windows.Forms.Panel
		Me.bn10abp3 = New System.Windows.Forms.TextBox
		Me.motpsr = New System.Windows.Forms.TextBox
		Me.modph1 = New System.Windows.Forms.TextBox
		Me.mocuh1 = New System.Windows.Forms.TextBox
		Me.mocnh1 = New System.Windows.Forms.TextBox
		Me._Label4_5 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._Label3_103 = New System.Windows.Forms.Label
		Me._Label3_107 = New System.Windows.Forms.Label
		Me._Label3_106 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._Label3_65 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me.mbtpsrp3 = New System.Windows.Forms.TextBox
		Me.mntpsrp3 = New System.Windows.Forms.TextBox
		Me.mntpr3 = New System.Windows.Forms.TextBox
		Me.mntpr4 = New System.Windows.Forms.TextBox
		Me.nbtpr3 = New System.Windows.Forms.TextBox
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
		Me.TabIFERHtotal = New System.Windows.Forms.TabPage
		Me.TabIFERHdroitcommun = New System.Windows.Forms.TabPage
		Me.TabIFERHtotalzb = New System.Windows.Forms.TabPage
		Me.lib_mntpva = New System.Windows.Forms.TextBox
		Me.lbl_mntpsrp3 = New System.Windows.Forms.Label
		Me.lbl_mbtpsrp3 = New System.Windows.Forms.Label
		Me._Label3_160 = New System.Windows.Forms.Label
		Me._Label3_159 = New System.Windows.Forms.Label
		Me._Label3_157 = New System.Windows.Forms.Label
		Me._Label3_156 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lbl_droitcommun = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lbl_droitcommun_lignes = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.tarif_h = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
		Me.frmIFERHzb.SuspendLayout()
		Me.frmIFERH.SuspendLayout()
		Me.frmIFERtotal.SuspendLayout()
		Me.tbInfo.SuspendLayout()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lbl_droitcommun, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lbl_droitcommun_lignes, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tarif_h, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'nbtpr4
		'
		Me.nbtpr4.AcceptsReturn = True
		Me.nbtpr4.BackColor = System.Drawing.SystemColors.Window
		Me.nbtpr4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbtpr4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbtpr4.Location = New System.Drawing.Point(1269, 871)
		Me.nbtpr4.Margin = New System.Windows.Forms.Padding(4)
		Me.nbtpr4.MaxLength = 0
		Me.nbtpr4.Name = "nbtpr4"
		Me.nbtpr4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbtpr4.Size = New System.Drawing.Size(120, 22)
		Me.nbtpr4.TabIndex = 80
		Me.nbtpr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.nbtpr4, "Biens affectés à la recherche")
		Me.nbtpr4.Visible = False
		'
		'ShapeContainer3
		'
		Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer3.Name = "ShapeContainer3"
		Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_2})
		Me.ShapeContainer3.Size = New System.Drawing.Size(1100, 582)
		Me.ShapeContainer3.TabIndex = 100
		Me.ShapeContainer3.TabStop = False
		'
		'_Surface_2
		'
		Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_2.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
		Me._Surface_2.Location = New System.Drawing.Point(0, 0)
		Me._Surface_2.Name = "_Surface_2"
		Me._Surface_2.Size = New System.Drawing.Size(630, 350)
		'
		'ShapeContainer2
		'
		Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer2.Name = "ShapeContainer2"
		Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1})
		Me.ShapeContainer2.Size = New System.Drawing.Size(1036, 641)
		Me.ShapeContainer2.TabIndex = 221
		Me.ShapeContainer2.TabStop = False
		'
		'_Surface_1
		'
		Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_1.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
		Me._Surface_1.Location = New System.Drawing.Point(0, 0)
		Me._Surface_1.Name = "_Surface_1"
		Me._Surface_1.Size = New System.Drawing.Size(630, 374)
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0})
		Me.ShapeContainer1.Size = New System.Drawing.Size(1068, 612)
		Me.ShapeContainer1.TabIndex = 225
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		Me._Surface_0.Location = New System.Drawing.Point(0, 0)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(630, 374)
		'
		'frmIFERHzb
		'
		Me.frmIFERHzb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.frmIFERHzb.Controls.Add(Me.Label24)
		Me.frmIFERHzb.Controls.Add(Me.Label23)
		Me.frmIFERHzb.Controls.Add(Me.Label22)
		Me.frmIFERHzb.Controls.Add(Me.Label21)
		Me.frmIFERHzb.Controls.Add(Me.Label20)
		Me.frmIFERHzb.Controls.Add(Me.Label19)
		Me.frmIFERHzb.Controls.Add(Me.Label16)
		Me.frmIFERHzb.Controls.Add(Me.Label17)
		Me.frmIFERHzb.Controls.Add(Me.Label18)
		Me.frmIFERHzb.Controls.Add(Me.Label15)
		Me.frmIFERHzb.Controls.Add(Me.Label14)
		Me.frmIFERHzb.Controls.Add(Me.Label13)
		Me.frmIFERHzb.Controls.Add(Me.Label12)
		Me.frmIFERHzb.Controls.Add(Me.Label11)
		Me.frmIFERHzb.Controls.Add(Me.Label10)
		Me.frmIFERHzb.Controls.Add(Me.Label9)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj9)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj8)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj7)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj27)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj26)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj25)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj27_)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj26_)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj25_)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj15)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj14)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj13)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj21)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj20)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj19)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj12_)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj11_)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj10_)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj6)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj5)
		Me.frmIFERHzb.Controls.Add(Me.mntpsj4)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr9)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr8)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr7)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr27)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr26)
		Me.frmIFERHzb.Controls.Add(Me.lib_ref_mntpva)
		Me.frmIFERHzb.Controls.Add(Me._Label7_13)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr25)
		Me.frmIFERHzb.Controls.Add(Me._Label7_12)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr27_)
		Me.frmIFERHzb.Controls.Add(Me._Label7_11)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr26_)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr25_)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr15)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr14)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr13)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr21)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr20)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr19)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr12_)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr11_)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr10_)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr6)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr5)
		Me.frmIFERHzb.Controls.Add(Me.qutpsr4)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr9)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr8)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr7)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr27)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr26)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr25)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr27_)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr26_)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr25_)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr15)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr14)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr13)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr21)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr20)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr19)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr12_)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr11_)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr10_)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr6)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr5)
		Me.frmIFERHzb.Controls.Add(Me.qurpsr4)
		Me.frmIFERHzb.Controls.Add(Me._Label4_0)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_34)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_lignes_12)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_12)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_5)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_9)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_25)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_7)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_19)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_16)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_lignes_9)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_lignes_7)
		Me.frmIFERHzb.Controls.Add(Me._Label3_3)
		Me.frmIFERHzb.Controls.Add(Me._Label3_5)
		Me.frmIFERHzb.Controls.Add(Me._Label3_2)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_4)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_4)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_40)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_400)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_lignes_4)
		Me.frmIFERHzb.Controls.Add(Me._Label3_6)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_21)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_18)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_36)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_27)
		Me.frmIFERHzb.Controls.Add(Me._Label3_4)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_31)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_24)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_8)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_22)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_6)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_lignes_8)
		Me.frmIFERHzb.Controls.Add(Me._lbl_droitcommun_lignes_6)
		Me.frmIFERHzb.Controls.Add(Me._tarif_h_33)
		Me.frmIFERHzb.Controls.Add(Me.ShapeContainer1)
		Me.frmIFERHzb.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmIFERHzb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmIFERHzb.Location = New System.Drawing.Point(0, 49)
		Me.frmIFERHzb.Margin = New System.Windows.Forms.Padding(4)
		Me.frmIFERHzb.Name = "frmIFERHzb"
		Me.frmIFERHzb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmIFERHzb.Size = New System.Drawing.Size(1068, 612)
		Me.frmIFERHzb.TabIndex = 109
		Me.frmIFERHzb.Text = "Frame1"
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.Color.Transparent
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label24.Location = New System.Drawing.Point(212, 414)
		Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(68, 17)
		Me.Label24.TabIndex = 241
		Me.Label24.Text = "(ligne 3)"
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.Transparent
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(213, 394)
		Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(68, 18)
		Me.Label23.TabIndex = 240
		Me.Label23.Text = "(ligne 2)"
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.Color.Transparent
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(213, 355)
		Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(68, 17)
		Me.Label22.TabIndex = 239
		Me.Label22.Text = "(ligne 3)"
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.Transparent
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(213, 335)
		Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(68, 18)
		Me.Label21.TabIndex = 238
		Me.Label21.Text = "(ligne 2)"
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.Color.Transparent
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(213, 241)
		Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(68, 17)
		Me.Label20.TabIndex = 237
		Me.Label20.Text = "(ligne 3)"
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.Color.Transparent
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(213, 219)
		Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(68, 18)
		Me.Label19.TabIndex = 236
		Me.Label19.Text = "(ligne 2)"
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(213, 178)
		Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(68, 17)
		Me.Label16.TabIndex = 235
		Me.Label16.Text = "(ligne 3)"
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(213, 157)
		Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(68, 18)
		Me.Label17.TabIndex = 234
		Me.Label17.Text = "(ligne 2)"
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(213, 135)
		Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(68, 18)
		Me.Label18.TabIndex = 233
		Me.Label18.Text = "(ligne 1)"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(213, 60)
		Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(68, 20)
		Me.Label15.TabIndex = 232
		Me.Label15.Text = "(ligne 3)"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(213, 40)
		Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(68, 20)
		Me.Label14.TabIndex = 231
		Me.Label14.Text = "(ligne 2)"
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(647, 398)
		Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(13, 17)
		Me.Label13.TabIndex = 230
		Me.Label13.Text = """"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(647, 338)
		Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(13, 17)
		Me.Label12.TabIndex = 229
		Me.Label12.Text = """"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(647, 219)
		Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(13, 17)
		Me.Label11.TabIndex = 228
		Me.Label11.Text = """"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(647, 161)
		Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(13, 17)
		Me.Label10.TabIndex = 227
		Me.Label10.Text = """"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(647, 45)
		Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(13, 17)
		Me.Label9.TabIndex = 226
		Me.Label9.Text = """"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'mntpsj9
		'
		Me.mntpsj9.AcceptsReturn = True
		Me.mntpsj9.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj9.Location = New System.Drawing.Point(725, 414)
		Me.mntpsj9.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj9.MaxLength = 0
		Me.mntpsj9.Name = "mntpsj9"
		Me.mntpsj9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj9.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj9.TabIndex = 183
		Me.mntpsj9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj8
		'
		Me.mntpsj8.AcceptsReturn = True
		Me.mntpsj8.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj8.Location = New System.Drawing.Point(725, 394)
		Me.mntpsj8.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj8.MaxLength = 0
		Me.mntpsj8.Name = "mntpsj8"
		Me.mntpsj8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj8.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj8.TabIndex = 186
		Me.mntpsj8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj7
		'
		Me.mntpsj7.AcceptsReturn = True
		Me.mntpsj7.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj7.Location = New System.Drawing.Point(725, 374)
		Me.mntpsj7.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj7.MaxLength = 0
		Me.mntpsj7.Name = "mntpsj7"
		Me.mntpsj7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj7.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj7.TabIndex = 187
		Me.mntpsj7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj27
		'
		Me.mntpsj27.AcceptsReturn = True
		Me.mntpsj27.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj27.Location = New System.Drawing.Point(725, 354)
		Me.mntpsj27.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj27.MaxLength = 0
		Me.mntpsj27.Name = "mntpsj27"
		Me.mntpsj27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj27.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj27.TabIndex = 204
		Me.mntpsj27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj26
		'
		Me.mntpsj26.AcceptsReturn = True
		Me.mntpsj26.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj26.Location = New System.Drawing.Point(725, 335)
		Me.mntpsj26.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj26.MaxLength = 0
		Me.mntpsj26.Name = "mntpsj26"
		Me.mntpsj26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj26.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj26.TabIndex = 207
		Me.mntpsj26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj25
		'
		Me.mntpsj25.AcceptsReturn = True
		Me.mntpsj25.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj25.Location = New System.Drawing.Point(725, 315)
		Me.mntpsj25.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj25.MaxLength = 0
		Me.mntpsj25.Name = "mntpsj25"
		Me.mntpsj25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj25.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj25.TabIndex = 210
		Me.mntpsj25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj27_
		'
		Me.mntpsj27_.AcceptsReturn = True
		Me.mntpsj27_.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj27_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj27_.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj27_.Location = New System.Drawing.Point(725, 295)
		Me.mntpsj27_.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj27_.MaxLength = 0
		Me.mntpsj27_.Name = "mntpsj27_"
		Me.mntpsj27_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj27_.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj27_.TabIndex = 160
		Me.mntpsj27_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj26_
		'
		Me.mntpsj26_.AcceptsReturn = True
		Me.mntpsj26_.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj26_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj26_.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj26_.Location = New System.Drawing.Point(725, 276)
		Me.mntpsj26_.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj26_.MaxLength = 0
		Me.mntpsj26_.Name = "mntpsj26_"
		Me.mntpsj26_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj26_.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj26_.TabIndex = 163
		Me.mntpsj26_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj25_
		'
		Me.mntpsj25_.AcceptsReturn = True
		Me.mntpsj25_.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj25_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj25_.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj25_.Location = New System.Drawing.Point(725, 256)
		Me.mntpsj25_.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj25_.MaxLength = 0
		Me.mntpsj25_.Name = "mntpsj25_"
		Me.mntpsj25_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj25_.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj25_.TabIndex = 167
		Me.mntpsj25_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj15
		'
		Me.mntpsj15.AcceptsReturn = True
		Me.mntpsj15.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj15.Location = New System.Drawing.Point(725, 236)
		Me.mntpsj15.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj15.MaxLength = 0
		Me.mntpsj15.Name = "mntpsj15"
		Me.mntpsj15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj15.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj15.TabIndex = 170
		Me.mntpsj15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj14
		'
		Me.mntpsj14.AcceptsReturn = True
		Me.mntpsj14.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj14.Location = New System.Drawing.Point(725, 217)
		Me.mntpsj14.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj14.MaxLength = 0
		Me.mntpsj14.Name = "mntpsj14"
		Me.mntpsj14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj14.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj14.TabIndex = 172
		Me.mntpsj14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj13
		'
		Me.mntpsj13.AcceptsReturn = True
		Me.mntpsj13.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj13.Location = New System.Drawing.Point(725, 197)
		Me.mntpsj13.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj13.MaxLength = 0
		Me.mntpsj13.Name = "mntpsj13"
		Me.mntpsj13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj13.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj13.TabIndex = 174
		Me.mntpsj13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj21
		'
		Me.mntpsj21.AcceptsReturn = True
		Me.mntpsj21.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj21.Location = New System.Drawing.Point(725, 177)
		Me.mntpsj21.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj21.MaxLength = 0
		Me.mntpsj21.Name = "mntpsj21"
		Me.mntpsj21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj21.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj21.TabIndex = 195
		Me.mntpsj21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj20
		'
		Me.mntpsj20.AcceptsReturn = True
		Me.mntpsj20.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj20.Location = New System.Drawing.Point(725, 158)
		Me.mntpsj20.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj20.MaxLength = 0
		Me.mntpsj20.Name = "mntpsj20"
		Me.mntpsj20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj20.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj20.TabIndex = 198
		Me.mntpsj20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj19
		'
		Me.mntpsj19.AcceptsReturn = True
		Me.mntpsj19.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj19.Location = New System.Drawing.Point(725, 138)
		Me.mntpsj19.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj19.MaxLength = 0
		Me.mntpsj19.Name = "mntpsj19"
		Me.mntpsj19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj19.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj19.TabIndex = 201
		Me.mntpsj19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj12_
		'
		Me.mntpsj12_.AcceptsReturn = True
		Me.mntpsj12_.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj12_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj12_.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj12_.Location = New System.Drawing.Point(725, 118)
		Me.mntpsj12_.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj12_.MaxLength = 0
		Me.mntpsj12_.Name = "mntpsj12_"
		Me.mntpsj12_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj12_.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj12_.TabIndex = 151
		Me.mntpsj12_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj11_
		'
		Me.mntpsj11_.AcceptsReturn = True
		Me.mntpsj11_.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj11_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj11_.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj11_.Location = New System.Drawing.Point(725, 98)
		Me.mntpsj11_.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj11_.MaxLength = 0
		Me.mntpsj11_.Name = "mntpsj11_"
		Me.mntpsj11_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj11_.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj11_.TabIndex = 153
		Me.mntpsj11_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj10_
		'
		Me.mntpsj10_.AcceptsReturn = True
		Me.mntpsj10_.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj10_.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj10_.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj10_.Location = New System.Drawing.Point(725, 79)
		Me.mntpsj10_.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj10_.MaxLength = 0
		Me.mntpsj10_.Name = "mntpsj10_"
		Me.mntpsj10_.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj10_.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj10_.TabIndex = 156
		Me.mntpsj10_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj6
		'
		Me.mntpsj6.AcceptsReturn = True
		Me.mntpsj6.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj6.Location = New System.Drawing.Point(725, 59)
		Me.mntpsj6.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj6.MaxLength = 0
		Me.mntpsj6.Name = "mntpsj6"
		Me.mntpsj6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj6.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj6.TabIndex = 143
		Me.mntpsj6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj5
		'
		Me.mntpsj5.AcceptsReturn = True
		Me.mntpsj5.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj5.Location = New System.Drawing.Point(725, 39)
		Me.mntpsj5.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj5.MaxLength = 0
		Me.mntpsj5.Name = "mntpsj5"
		Me.mntpsj5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj5.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj5.TabIndex = 144
		Me.mntpsj5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpsj4
		'
		Me.mntpsj4.AcceptsReturn = True
		Me.mntpsj4.BackColor = System.Drawing.SystemColors.Window
		Me.mntpsj4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpsj4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpsj4.Location = New System.Drawing.Point(725, 20)
		Me.mntpsj4.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpsj4.MaxLength = 0
		Me.mntpsj4.Name = "mntpsj4"
		Me.mntpsj4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpsj4.Size = New System.Drawing.Size(99, 22)
		Me.mntpsj4.TabIndex = 148
		Me.mntpsj4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpsr9
		'
		Me.qutpsr9.AcceptsReturn = True
		Me.qutpsr9.BackColor = System.Drawing.SystemColors.Window
		Me.qutpsr9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpsr9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpsr9.Location = New System.Drawing.Point(459, 414)
		Me.qutpsr9.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpsr9.MaxLength = 0
		Me.qutpsr9.Name = "qutpsr9"
		Me.qutpsr9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpsr9.Size = New System.Drawing.Size(120, 22)
		Me.qutpsr9.TabIndex = 182
		Me.qutpsr9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpsr8
		'
		Me.qutpsr8.AcceptsReturn = True
		Me.qutpsr8.BackColor = System.Drawing.SystemColors.Window
		Me.qutpsr8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpsr8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpsr8.Location = New System.Drawing.Point(459, 394)
		Me.qutpsr8.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpsr8.MaxLength = 0
		Me.qutpsr8.Name = "qutpsr8"
		Me.qutpsr8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpsr8.Size = New System.Drawing.Size(120, 22)
		Me.qutpsr8.TabIndex = 185
		Me.qutpsr8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpsr7
		'
		Me.qutpsr7.AcceptsReturn = True
		Me.qutpsr7.BackColor = System.Drawing.SystemColors.Window
		Me.qutpsr7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpsr7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpsr7.Location = New System.Drawing.Point(459, 374)
		Me.qutpsr7.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpsr7.MaxLength = 0
		Me.qutpsr7.Name = "qutpsr7"
		Me.qutpsr7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpsr7.Size = New System.Drawing.Size(120, 22)
		Me.qutpsr7.TabIndex = 188
		Me.qutpsr7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpsr27
		'
		Me.qutpsr27.AcceptsReturn = True
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub
#End Region
End Class
