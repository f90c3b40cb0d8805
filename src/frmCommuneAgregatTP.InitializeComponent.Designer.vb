Partial Class frmCommuneAgregatTP
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.frmGenCFE = New System.Windows.Forms.Panel
        Me.mntp19 = New System.Windows.Forms.TextBox
        Me.mocnlt = New System.Windows.Forms.TextBox
        Me.mocnle = New System.Windows.Forms.TextBox
        Me.mocnlg = New System.Windows.Forms.TextBox
        Me.mocnls = New System.Windows.Forms.TextBox
        Me.mnchli = New System.Windows.Forms.TextBox
        Me.mochlm = New System.Windows.Forms.TextBox
        Me.mocule = New System.Windows.Forms.TextBox
        Me.morglf = New System.Windows.Forms.TextBox
        Me.vbetfr = New System.Windows.Forms.TextBox
        Me.mnbsif = New System.Windows.Forms.TextBox
        Me.morgif = New System.Windows.Forms.TextBox
        Me.mnbsge = New System.Windows.Forms.TextBox
        Me.mocuge = New System.Windows.Forms.TextBox
        Me.moetra = New System.Windows.Forms.TextBox
        Me.moetrc = New System.Windows.Forms.TextBox
        Me.vbetf = New System.Windows.Forms.TextBox
        Me.mnbsci = New System.Windows.Forms.TextBox
        Me.motpcd = New System.Windows.Forms.TextBox
        Me.nbchdf = New System.Windows.Forms.TextBox
        Me.mochcm = New System.Windows.Forms.TextBox
        Me.mnbscm = New System.Windows.Forms.TextBox
        Me.mnchci = New System.Windows.Forms.TextBox
        Me.mocncs = New System.Windows.Forms.TextBox
        Me.mocncg = New System.Windows.Forms.TextBox
        Me.mocnce = New System.Windows.Forms.TextBox
        Me.mocnct = New System.Windows.Forms.TextBox
        Me.mobssy = New System.Windows.Forms.TextBox
        Me.mnbsgp = New System.Windows.Forms.TextBox
        Me.mnbsts = New System.Windows.Forms.TextBox
        Me.mnbsco = New System.Windows.Forms.TextBox
        Me._Label1_18 = New System.Windows.Forms.Label
        Me._Label1_77 = New System.Windows.Forms.Label
        Me._Label1_76 = New System.Windows.Forms.Label
        Me._Label1_59 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me._Label1_79 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label1_67 = New System.Windows.Forms.Label
        Me._Label1_61 = New System.Windows.Forms.Label
        Me._Label1_78 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label1_64 = New System.Windows.Forms.Label
        Me._Label1_63 = New System.Windows.Forms.Label
        Me._Label1_60 = New System.Windows.Forms.Label
        Me._Label1_58 = New System.Windows.Forms.Label
        Me._Label1_56 = New System.Windows.Forms.Label
        Me._Label1_84 = New System.Windows.Forms.Label
        Me._Label1_57 = New System.Windows.Forms.Label
        Me._Label1_83 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_80 = New System.Windows.Forms.Label
        Me._Label1_62 = New System.Windows.Forms.Label
        Me._Label1_53 = New System.Windows.Forms.Label
        Me.frmDegrevCFE = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.mocnoe = New System.Windows.Forms.TextBox
        Me.morgoe = New System.Windows.Forms.TextBox
        Me.mocnfp = New System.Windows.Forms.TextBox
        Me.mocufp = New System.Windows.Forms.TextBox
        Me.modpg2 = New System.Windows.Forms.TextBox
        Me.modph1 = New System.Windows.Forms.TextBox
        Me.modpf2 = New System.Windows.Forms.TextBox
        Me.modpf1 = New System.Windows.Forms.TextBox
        Me.modpe1 = New System.Windows.Forms.TextBox
        Me.modpd2 = New System.Windows.Forms.TextBox
        Me.modpd1 = New System.Windows.Forms.TextBox
        Me.mocug2 = New System.Windows.Forms.TextBox
        Me.mocuh1 = New System.Windows.Forms.TextBox
        Me.mocute = New System.Windows.Forms.TextBox
        Me.mocuf2 = New System.Windows.Forms.TextBox
        Me.mocuf1 = New System.Windows.Forms.TextBox
        Me.mocue1 = New System.Windows.Forms.TextBox
        Me.mocud2 = New System.Windows.Forms.TextBox
        Me.mocud1 = New System.Windows.Forms.TextBox
        Me.mocng2 = New System.Windows.Forms.TextBox
        Me.mocnh1 = New System.Windows.Forms.TextBox
        Me.mocnte = New System.Windows.Forms.TextBox
        Me.mocnf2 = New System.Windows.Forms.TextBox
        Me.mocnf1 = New System.Windows.Forms.TextBox
        Me.mocne1 = New System.Windows.Forms.TextBox
        Me.mocnd2 = New System.Windows.Forms.TextBox
        Me.mocnd1 = New System.Windows.Forms.TextBox
        Me.lbl_mntpsr = New System.Windows.Forms.Label
        Me._Label1_19 = New System.Windows.Forms.Label
        Me._Label1_17 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_108 = New System.Windows.Forms.Label
        Me._Label1_109 = New System.Windows.Forms.Label
        Me._Label1_85 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.mntpsr = New System.Windows.Forms.TextBox
        Me.nbchf1 = New System.Windows.Forms.TextBox
        Me.nbchpa = New System.Windows.Forms.TextBox
        Me.bn10ae = New System.Windows.Forms.TextBox
        Me.cicuz = New System.Windows.Forms.TextBox
        Me.bx001d = New System.Windows.Forms.TextBox
        Me.citpcn = New System.Windows.Forms.TextBox
        Me.tbInfo = New System.Windows.Forms.TabControl
        Me.TabAgregatsCFE = New System.Windows.Forms.TabPage
        Me.TabAgregatsIFER = New System.Windows.Forms.TabPage
        Me.TabAgregatsCommuneHR = New System.Windows.Forms.TabPage
        Me.TabAgregatsIFERHR = New System.Windows.Forms.TabPage
        Me.TabAgregatsCommuneZAE = New System.Windows.Forms.TabPage
        Me.TabAgregatsIFERZAE = New System.Windows.Forms.TabPage
        Me.TabAgregatsCommuneEolien = New System.Windows.Forms.TabPage
        Me.TabAgregatsIFEREolien = New System.Windows.Forms.TabPage
        Me.nrtp = New System.Windows.Forms.TextBox
        Me.libcom = New System.Windows.Forms.TextBox
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_65 = New System.Windows.Forms.Label
        Me._Label1_66 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me.lbl_cicuz = New System.Windows.Forms.Label
        Me.lbl_bx001d = New System.Windows.Forms.Label
        Me.lbl_citpcn = New System.Windows.Forms.Label
        Me.lblnumrol = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        Me.frmGenCFE.SuspendLayout()
        Me.frmDegrevCFE.SuspendLayout()
        Me.tbInfo.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_10, Me._Surface_6, Me._Surface_11})
        Me.ShapeContainer1.Size = New System.Drawing.Size(940, 572)
        Me.ShapeContainer1.TabIndex = 124
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_10
        '
        Me._Surface_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_10.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_10.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_10, CType(10, Short))
        Me._Surface_10.Location = New System.Drawing.Point(387, 19)
        Me._Surface_10.Name = "_Surface_10"
        Me._Surface_10.Size = New System.Drawing.Size(247, 146)
        '
        '_Surface_6
        '
        Me._Surface_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_6.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_6.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_6, CType(6, Short))
        Me._Surface_6.Location = New System.Drawing.Point(0, 19)
        Me._Surface_6.Name = "_Surface_6"
        Me._Surface_6.Size = New System.Drawing.Size(387, 23)
        '
        '_Surface_11
        '
        Me._Surface_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_11.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_11.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_11, CType(11, Short))
        Me._Surface_11.Location = New System.Drawing.Point(0, 19)
        Me._Surface_11.Name = "_Surface_11"
        Me._Surface_11.Size = New System.Drawing.Size(387, 282)
        '
        'frmGenCFE
        '
        Me.frmGenCFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.frmGenCFE.Controls.Add(Me.mntp19)
        Me.frmGenCFE.Controls.Add(Me.mocnlt)
        Me.frmGenCFE.Controls.Add(Me.mocnle)
        Me.frmGenCFE.Controls.Add(Me.mocnlg)
        Me.frmGenCFE.Controls.Add(Me.mocnls)
        Me.frmGenCFE.Controls.Add(Me.mnchli)
        Me.frmGenCFE.Controls.Add(Me.mochlm)
        Me.frmGenCFE.Controls.Add(Me.mocule)
        Me.frmGenCFE.Controls.Add(Me.morglf)
        Me.frmGenCFE.Controls.Add(Me.vbetfr)
        Me.frmGenCFE.Controls.Add(Me.mnbsif)
        Me.frmGenCFE.Controls.Add(Me.morgif)
        Me.frmGenCFE.Controls.Add(Me.mnbsge)
        Me.frmGenCFE.Controls.Add(Me.mocuge)
        Me.frmGenCFE.Controls.Add(Me.moetra)
        Me.frmGenCFE.Controls.Add(Me.moetrc)
        Me.frmGenCFE.Controls.Add(Me.vbetf)
        Me.frmGenCFE.Controls.Add(Me.mnbsci)
        Me.frmGenCFE.Controls.Add(Me.motpcd)
        Me.frmGenCFE.Controls.Add(Me.nbchdf)
        Me.frmGenCFE.Controls.Add(Me.mochcm)
        Me.frmGenCFE.Controls.Add(Me.mnbscm)
        Me.frmGenCFE.Controls.Add(Me.mnchci)
        Me.frmGenCFE.Controls.Add(Me.mocncs)
        Me.frmGenCFE.Controls.Add(Me.mocncg)
        Me.frmGenCFE.Controls.Add(Me.mocnce)
        Me.frmGenCFE.Controls.Add(Me.mocnct)
        Me.frmGenCFE.Controls.Add(Me.mobssy)
        Me.frmGenCFE.Controls.Add(Me.mnbsgp)
        Me.frmGenCFE.Controls.Add(Me.mnbsts)
        Me.frmGenCFE.Controls.Add(Me.mnbsco)
        Me.frmGenCFE.Controls.Add(Me._Label1_18)
        Me.frmGenCFE.Controls.Add(Me._Label1_77)
        Me.frmGenCFE.Controls.Add(Me._Label1_76)
        Me.frmGenCFE.Controls.Add(Me._Label1_59)
        Me.frmGenCFE.Controls.Add(Me._Label1_15)
        Me.frmGenCFE.Controls.Add(Me._Label1_79)
        Me.frmGenCFE.Controls.Add(Me.Label8)
        Me.frmGenCFE.Controls.Add(Me._Label1_13)
        Me.frmGenCFE.Controls.Add(Me._Label1_12)
        Me.frmGenCFE.Controls.Add(Me.Label6)
        Me.frmGenCFE.Controls.Add(Me.Label2)
        Me.frmGenCFE.Controls.Add(Me._Label1_67)
        Me.frmGenCFE.Controls.Add(Me._Label1_61)
        Me.frmGenCFE.Controls.Add(Me._Label1_78)
        Me.frmGenCFE.Controls.Add(Me.Label4)
        Me.frmGenCFE.Controls.Add(Me.Label5)
        Me.frmGenCFE.Controls.Add(Me.Label3)
        Me.frmGenCFE.Controls.Add(Me._Label1_64)
        Me.frmGenCFE.Controls.Add(Me._Label1_63)
        Me.frmGenCFE.Controls.Add(Me._Label1_60)
        Me.frmGenCFE.Controls.Add(Me._Label1_58)
        Me.frmGenCFE.Controls.Add(Me._Label1_56)
        Me.frmGenCFE.Controls.Add(Me._Label1_84)
        Me.frmGenCFE.Controls.Add(Me._Label1_57)
        Me.frmGenCFE.Controls.Add(Me._Label1_83)
        Me.frmGenCFE.Controls.Add(Me._Label1_10)
        Me.frmGenCFE.Controls.Add(Me._Label1_80)
        Me.frmGenCFE.Controls.Add(Me._Label1_62)
        Me.frmGenCFE.Controls.Add(Me._Label1_53)
        Me.frmGenCFE.Controls.Add(Me.ShapeContainer1)
        Me.frmGenCFE.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmGenCFE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmGenCFE.Location = New System.Drawing.Point(0, 49)
        Me.frmGenCFE.Margin = New System.Windows.Forms.Padding(4)
        Me.frmGenCFE.Name = "frmGenCFE"
        Me.frmGenCFE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmGenCFE.Size = New System.Drawing.Size(940, 572)
        Me.frmGenCFE.TabIndex = 11
        Me.frmGenCFE.Text = "Frame1"
        '
        'mntp19
        '
        Me.mntp19.AcceptsReturn = True
        Me.mntp19.BackColor = System.Drawing.SystemColors.Window
        Me.mntp19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntp19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntp19.Location = New System.Drawing.Point(672, 542)
        Me.mntp19.Margin = New System.Windows.Forms.Padding(4)
        Me.mntp19.MaxLength = 0
        Me.mntp19.Name = "mntp19"
        Me.mntp19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntp19.Size = New System.Drawing.Size(107, 22)
        Me.mntp19.TabIndex = 123
        Me.mntp19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntp19.Visible = False
        '
        'mocnlt
        '
        Me.mocnlt.AcceptsReturn = True
        Me.mocnlt.BackColor = System.Drawing.SystemColors.Window
        Me.mocnlt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnlt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnlt.Location = New System.Drawing.Point(400, 59)
        Me.mocnlt.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnlt.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocnlt.MaxLength = 0
        Me.mocnlt.Name = "mocnlt"
        Me.mocnlt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnlt.Size = New System.Drawing.Size(112, 22)
        Me.mocnlt.TabIndex = 110
        Me.mocnlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnle
        '
        Me.mocnle.AcceptsReturn = True
        Me.mocnle.BackColor = System.Drawing.SystemColors.Window
        Me.mocnle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnle.Location = New System.Drawing.Point(400, 137)
        Me.mocnle.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnle.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocnle.MaxLength = 0
        Me.mocnle.Name = "mocnle"
        Me.mocnle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnle.Size = New System.Drawing.Size(112, 22)
        Me.mocnle.TabIndex = 109
        Me.mocnle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnlg
        '
        Me.mocnlg.AcceptsReturn = True
        Me.mocnlg.BackColor = System.Drawing.SystemColors.Window
        Me.mocnlg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnlg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnlg.Location = New System.Drawing.Point(400, 111)
        Me.mocnlg.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnlg.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocnlg.MaxLength = 0
        Me.mocnlg.Name = "mocnlg"
        Me.mocnlg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnlg.Size = New System.Drawing.Size(112, 22)
        Me.mocnlg.TabIndex = 108
        Me.mocnlg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnls
        '
        Me.mocnls.AcceptsReturn = True
        Me.mocnls.BackColor = System.Drawing.SystemColors.Window
        Me.mocnls.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnls.Location = New System.Drawing.Point(400, 85)
        Me.mocnls.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnls.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocnls.MaxLength = 0
        Me.mocnls.Name = "mocnls"
        Me.mocnls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnls.Size = New System.Drawing.Size(112, 22)
        Me.mocnls.TabIndex = 107
        Me.mocnls.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnchli
        '
        Me.mnchli.AcceptsReturn = True
        Me.mnchli.BackColor = System.Drawing.SystemColors.Window
        Me.mnchli.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnchli.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnchli.Location = New System.Drawing.Point(400, 246)
        Me.mnchli.Margin = New System.Windows.Forms.Padding(4)
        Me.mnchli.MaxLength = 0
        Me.mnchli.Name = "mnchli"
        Me.mnchli.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnchli.Size = New System.Drawing.Size(112, 22)
        Me.mnchli.TabIndex = 106
        Me.mnchli.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mochlm
        '
        Me.mochlm.AcceptsReturn = True
        Me.mochlm.BackColor = System.Drawing.SystemColors.Window
        Me.mochlm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mochlm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mochlm.Location = New System.Drawing.Point(400, 295)
        Me.mochlm.Margin = New System.Windows.Forms.Padding(4)
        Me.mochlm.MaxLength = 0
        Me.mochlm.Name = "mochlm"
        Me.mochlm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mochlm.Size = New System.Drawing.Size(112, 22)
        Me.mochlm.TabIndex = 105
        Me.mochlm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocule
        '
        Me.mocule.AcceptsReturn = True
        Me.mocule.BackColor = System.Drawing.SystemColors.Window
        Me.mocule.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocule.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocule.Location = New System.Drawing.Point(400, 162)
        Me.mocule.Margin = New System.Windows.Forms.Padding(4)
        Me.mocule.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocule.MaxLength = 0
        Me.mocule.Name = "mocule"
        Me.mocule.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocule.Size = New System.Drawing.Size(112, 22)
        Me.mocule.TabIndex = 104
        Me.mocule.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'morglf
        '
        Me.morglf.AcceptsReturn = True
        Me.morglf.BackColor = System.Drawing.SystemColors.Window
        Me.morglf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.morglf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.morglf.Location = New System.Drawing.Point(400, 188)
        Me.morglf.Margin = New System.Windows.Forms.Padding(4)
        Me.morglf.MaximumSize = New System.Drawing.Size(162, 22)
        Me.morglf.MaxLength = 0
        Me.morglf.Name = "morglf"
        Me.morglf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.morglf.Size = New System.Drawing.Size(112, 22)
        Me.morglf.TabIndex = 103
        Me.morglf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vbetfr
        '
        Me.vbetfr.AcceptsReturn = True
        Me.vbetfr.BackColor = System.Drawing.SystemColors.Window
        Me.vbetfr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vbetfr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vbetfr.Location = New System.Drawing.Point(725, 94)
        Me.vbetfr.Margin = New System.Windows.Forms.Padding(4)
        Me.vbetfr.MaxLength = 0
        Me.vbetfr.Name = "vbetfr"
        Me.vbetfr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vbetfr.Size = New System.Drawing.Size(112, 22)
        Me.vbetfr.TabIndex = 100
        Me.vbetfr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnbsif
        '
        Me.mnbsif.AcceptsReturn = True
        Me.mnbsif.BackColor = System.Drawing.SystemColors.Window
        Me.mnbsif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnbsif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnbsif.Location = New System.Drawing.Point(163, 188)
        Me.mnbsif.Margin = New System.Windows.Forms.Padding(4)
        Me.mnbsif.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mnbsif.MaxLength = 0
        Me.mnbsif.Name = "mnbsif"
        Me.mnbsif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnbsif.Size = New System.Drawing.Size(112, 22)
        Me.mnbsif.TabIndex = 98
        Me.mnbsif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'morgif
        '
        Me.morgif.AcceptsReturn = True
        Me.morgif.BackColor = System.Drawing.SystemColors.Window
        Me.morgif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.morgif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.morgif.Location = New System.Drawing.Point(283, 188)
        Me.morgif.Margin = New System.Windows.Forms.Padding(4)
        Me.morgif.MaximumSize = New System.Drawing.Size(162, 22)
        Me.morgif.MaxLength = 0
        Me.morgif.Name = "morgif"
        Me.morgif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.morgif.Size = New System.Drawing.Size(112, 22)
        Me.morgif.TabIndex = 97
        Me.morgif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnbsge
        '
        Me.mnbsge.AcceptsReturn = True
        Me.mnbsge.BackColor = System.Drawing.SystemColors.Window
        Me.mnbsge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnbsge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnbsge.Location = New System.Drawing.Point(163, 162)
        Me.mnbsge.Margin = New System.Windows.Forms.Padding(4)
        Me.mnbsge.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mnbsge.MaxLength = 0
        Me.mnbsge.Name = "mnbsge"
        Me.mnbsge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnbsge.Size = New System.Drawing.Size(112, 22)
        Me.mnbsge.TabIndex = 95
        Me.mnbsge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocuge
        '
        Me.mocuge.AcceptsReturn = True
        Me.mocuge.BackColor = System.Drawing.SystemColors.Window
        Me.mocuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocuge.Location = New System.Drawing.Point(283, 162)
        Me.mocuge.Margin = New System.Windows.Forms.Padding(4)
        Me.mocuge.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocuge.MaxLength = 0
        Me.mocuge.Name = "mocuge"
        Me.mocuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocuge.Size = New System.Drawing.Size(112, 22)
        Me.mocuge.TabIndex = 94
        Me.mocuge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'moetra
        '
        Me.moetra.AcceptsReturn = True
        Me.moetra.BackColor = System.Drawing.SystemColors.Window
        Me.moetra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.moetra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.moetra.Location = New System.Drawing.Point(725, 167)
        Me.moetra.Margin = New System.Windows.Forms.Padding(4)
        Me.moetra.MaxLength = 0
        Me.moetra.Name = "moetra"
        Me.moetra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.moetra.Size = New System.Drawing.Size(112, 22)
        Me.moetra.TabIndex = 56
        Me.moetra.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'moetrc
        '
        Me.moetrc.AcceptsReturn = True
        Me.moetrc.BackColor = System.Drawing.SystemColors.Window
        Me.moetrc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.moetrc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.moetrc.Location = New System.Drawing.Point(725, 130)
        Me.moetrc.Margin = New System.Windows.Forms.Padding(4)
        Me.moetrc.MaxLength = 0
        Me.moetrc.Name = "moetrc"
        Me.moetrc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.moetrc.Size = New System.Drawing.Size(112, 22)
        Me.moetrc.TabIndex = 55
        Me.moetrc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vbetf
        '
        Me.vbetf.AcceptsReturn = True
        Me.vbetf.BackColor = System.Drawing.SystemColors.Window
        Me.vbetf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vbetf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vbetf.Location = New System.Drawing.Point(725, 59)
        Me.vbetf.Margin = New System.Windows.Forms.Padding(4)
        Me.vbetf.MaxLength = 0
        Me.vbetf.Name = "vbetf"
        Me.vbetf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vbetf.Size = New System.Drawing.Size(112, 22)
        Me.vbetf.TabIndex = 54
        Me.vbetf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnbsci
        '
        Me.mnbsci.AcceptsReturn = True
        Me.mnbsci.BackColor = System.Drawing.SystemColors.Window
        Me.mnbsci.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnbsci.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnbsci.Location = New System.Drawing.Point(163, 246)
        Me.mnbsci.Margin = New System.Windows.Forms.Padding(4)
        Me.mnbsci.MaxLength = 0
        Me.mnbsci.Name = "mnbsci"
        Me.mnbsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnbsci.Size = New System.Drawing.Size(112, 22)
        Me.mnbsci.TabIndex = 53
        Me.mnbsci.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'motpcd
        '
        Me.motpcd.AcceptsReturn = True
        Me.motpcd.BackColor = System.Drawing.SystemColors.Window
        Me.motpcd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.motpcd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.motpcd.Location = New System.Drawing.Point(789, 463)
        Me.motpcd.Margin = New System.Windows.Forms.Padding(4)
        Me.motpcd.MaxLength = 0
        Me.motpcd.Name = "motpcd"
        Me.motpcd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.motpcd.Size = New System.Drawing.Size(107, 22)
        Me.motpcd.TabIndex = 51
        Me.motpcd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.motpcd.Visible = False
        '
        'nbchdf
        '
        Me.nbchdf.AcceptsReturn = True
        Me.nbchdf.BackColor = System.Drawing.SystemColors.Window
        Me.nbchdf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbchdf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbchdf.Location = New System.Drawing.Point(400, 345)
        Me.nbchdf.Margin = New System.Windows.Forms.Padding(4)
        Me.nbchdf.MaximumSize = New System.Drawing.Size(162, 22)
        Me.nbchdf.MaxLength = 0
        Me.nbchdf.Name = "nbchdf"
        Me.nbchdf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbchdf.Size = New System.Drawing.Size(112, 22)
        Me.nbchdf.TabIndex = 23
        Me.nbchdf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mochcm
        '
        Me.mochcm.AcceptsReturn = True
        Me.mochcm.BackColor = System.Drawing.SystemColors.Window
        Me.mochcm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mochcm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mochcm.Location = New System.Drawing.Point(283, 295)
        Me.mochcm.Margin = New System.Windows.Forms.Padding(4)
        Me.mochcm.MaxLength = 0
        Me.mochcm.Name = "mochcm"
        Me.mochcm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mochcm.Size = New System.Drawing.Size(112, 22)
        Me.mochcm.TabIndex = 22
        Me.mochcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnbscm
        '
        Me.mnbscm.AcceptsReturn = True
        Me.mnbscm.BackColor = System.Drawing.SystemColors.Window
        Me.mnbscm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnbscm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnbscm.Location = New System.Drawing.Point(163, 295)
        Me.mnbscm.Margin = New System.Windows.Forms.Padding(4)
        Me.mnbscm.MaxLength = 0
        Me.mnbscm.Name = "mnbscm"
        Me.mnbscm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnbscm.Size = New System.Drawing.Size(112, 22)
        Me.mnbscm.TabIndex = 21
        Me.mnbscm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnchci
        '
        Me.mnchci.AcceptsReturn = True
        Me.mnchci.BackColor = System.Drawing.SystemColors.Window
        Me.mnchci.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnchci.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnchci.Location = New System.Drawing.Point(283, 246)
        Me.mnchci.Margin = New System.Windows.Forms.Padding(4)
        Me.mnchci.MaxLength = 0
        Me.mnchci.Name = "mnchci"
        Me.mnchci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnchci.Size = New System.Drawing.Size(112, 22)
        Me.mnchci.TabIndex = 20
        Me.mnchci.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocncs
        '
        Me.mocncs.AcceptsReturn = True
        Me.mocncs.BackColor = System.Drawing.SystemColors.Window
        Me.mocncs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocncs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocncs.Location = New System.Drawing.Point(283, 85)
        Me.mocncs.Margin = New System.Windows.Forms.Padding(4)
        Me.mocncs.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocncs.MaxLength = 0
        Me.mocncs.Name = "mocncs"
        Me.mocncs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocncs.Size = New System.Drawing.Size(112, 22)
        Me.mocncs.TabIndex = 19
        Me.mocncs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocncg
        '
        Me.mocncg.AcceptsReturn = True
        Me.mocncg.BackColor = System.Drawing.SystemColors.Window
        Me.mocncg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocncg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocncg.Location = New System.Drawing.Point(283, 111)
        Me.mocncg.Margin = New System.Windows.Forms.Padding(4)
        Me.mocncg.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocncg.MaxLength = 0
        Me.mocncg.Name = "mocncg"
        Me.mocncg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocncg.Size = New System.Drawing.Size(112, 22)
        Me.mocncg.TabIndex = 18
        Me.mocncg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnce
        '
        Me.mocnce.AcceptsReturn = True
        Me.mocnce.BackColor = System.Drawing.SystemColors.Window
        Me.mocnce.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnce.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnce.Location = New System.Drawing.Point(283, 137)
        Me.mocnce.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnce.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocnce.MaxLength = 0
        Me.mocnce.Name = "mocnce"
        Me.mocnce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnce.Size = New System.Drawing.Size(112, 22)
        Me.mocnce.TabIndex = 17
        Me.mocnce.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnct
        '
        Me.mocnct.AcceptsReturn = True
        Me.mocnct.BackColor = System.Drawing.SystemColors.Window
        Me.mocnct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnct.Location = New System.Drawing.Point(283, 59)
        Me.mocnct.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnct.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mocnct.MaxLength = 0
        Me.mocnct.Name = "mocnct"
        Me.mocnct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnct.Size = New System.Drawing.Size(112, 22)
        Me.mocnct.TabIndex = 16
        Me.mocnct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mobssy
        '
        Me.mobssy.AcceptsReturn = True
        Me.mobssy.BackColor = System.Drawing.SystemColors.Window
        Me.mobssy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mobssy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mobssy.Location = New System.Drawing.Point(163, 85)
        Me.mobssy.Margin = New System.Windows.Forms.Padding(4)
        Me.mobssy.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mobssy.MaxLength = 0
        Me.mobssy.Name = "mobssy"
        Me.mobssy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mobssy.Size = New System.Drawing.Size(112, 22)
        Me.mobssy.TabIndex = 15
        Me.mobssy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnbsgp
        '
        Me.mnbsgp.AcceptsReturn = True
        Me.mnbsgp.BackColor = System.Drawing.SystemColors.Window
        Me.mnbsgp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnbsgp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnbsgp.Location = New System.Drawing.Point(163, 111)
        Me.mnbsgp.Margin = New System.Windows.Forms.Padding(4)
        Me.mnbsgp.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mnbsgp.MaxLength = 0
        Me.mnbsgp.Name = "mnbsgp"
        Me.mnbsgp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnbsgp.Size = New System.Drawing.Size(112, 22)
        Me.mnbsgp.TabIndex = 14
        Me.mnbsgp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnbsts
        '
        Me.mnbsts.AcceptsReturn = True
        Me.mnbsts.BackColor = System.Drawing.SystemColors.Window
        Me.mnbsts.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnbsts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnbsts.Location = New System.Drawing.Point(163, 137)
        Me.mnbsts.Margin = New System.Windows.Forms.Padding(4)
        Me.mnbsts.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mnbsts.MaxLength = 0
        Me.mnbsts.Name = "mnbsts"
        Me.mnbsts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnbsts.Size = New System.Drawing.Size(112, 22)
        Me.mnbsts.TabIndex = 13
        Me.mnbsts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mnbsco
        '
        Me.mnbsco.AcceptsReturn = True
        Me.mnbsco.BackColor = System.Drawing.SystemColors.Window
        Me.mnbsco.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mnbsco.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mnbsco.Location = New System.Drawing.Point(163, 59)
        Me.mnbsco.Margin = New System.Windows.Forms.Padding(4)
        Me.mnbsco.MaximumSize = New System.Drawing.Size(162, 22)
        Me.mnbsco.MaxLength = 0
        Me.mnbsco.Name = "mnbsco"
        Me.mnbsco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mnbsco.Size = New System.Drawing.Size(112, 22)
        Me.mnbsco.TabIndex = 12
        Me.mnbsco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(480, 512)
        Me._Label1_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(329, 17)
        Me._Label1_18.TabIndex = 122
        Me._Label1_18.Text = "Dégrèvement exceptionnel Crise sanitaire"
        Me._Label1_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_18.Visible = False
        '
        '_Label1_77
        '
        Me._Label1_77.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_77, CType(77, Short))
        Me._Label1_77.Location = New System.Drawing.Point(0, 325)
        Me._Label1_77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_77.Name = "_Label1_77"
        Me._Label1_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_77.Size = New System.Drawing.Size(515, 17)
        Me._Label1_77.TabIndex = 34
        Me._Label1_77.Text = "Nombre d'assujettis"
        Me._Label1_77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_76
        '
        Me._Label1_76.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_76, CType(76, Short))
        Me._Label1_76.Location = New System.Drawing.Point(0, 276)
        Me._Label1_76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_76.Name = "_Label1_76"
        Me._Label1_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_76.Size = New System.Drawing.Size(515, 17)
        Me._Label1_76.TabIndex = 33
        Me._Label1_76.Text = "TCMA"
        Me._Label1_76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_59
        '
        Me._Label1_59.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_59, CType(59, Short))
        Me._Label1_59.Location = New System.Drawing.Point(0, 217)
        Me._Label1_59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_59.Name = "_Label1_59"
        Me._Label1_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_59.Size = New System.Drawing.Size(515, 17)
        Me._Label1_59.TabIndex = 45
        Me._Label1_59.Text = "TCCI"
        Me._Label1_59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(157, 23)
        Me._Label1_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(122, 302)
        Me._Label1_15.TabIndex = 102
        Me._Label1_15.Text = "Bases taxables"
        Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_79
        '
        Me._Label1_79.BackColor = System.Drawing.Color.Transparent
        Me._Label1_79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_79, CType(79, Short))
        Me._Label1_79.Location = New System.Drawing.Point(397, 23)
        Me._Label1_79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_79.Name = "_Label1_79"
        Me._Label1_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_79.Size = New System.Drawing.Size(118, 347)
        Me._Label1_79.TabIndex = 36
        Me._Label1_79.Text = "Lissage"
        Me._Label1_79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(523, 89)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(169, 36)
        Me.Label8.TabIndex = 101
        Me.Label8.Text = "Dont VL des biens concernés par la révision"
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(11, 197)
        Me._Label1_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(171, 16)
        Me._Label1_13.TabIndex = 99
        Me._Label1_13.Text = "TASARIF / TSC SGPSO"
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(11, 167)
        Me._Label1_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(107, 16)
        Me._Label1_12.TabIndex = 96
        Me._Label1_12.Text = "Taxe GEMAPI"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(832, 551)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(129, 20)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "A2 A4 A6 A8"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(587, 453)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(245, 16)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Zone de restructuration de la défense"
        Me.Label2.Visible = False
        '
        '_Label1_67
        '
        Me._Label1_67.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_67, CType(67, Short))
        Me._Label1_67.Location = New System.Drawing.Point(576, 433)
        Me._Label1_67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_67.Name = "_Label1_67"
        Me._Label1_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_67.Size = New System.Drawing.Size(329, 17)
        Me._Label1_67.TabIndex = 50
        Me._Label1_67.Text = "Crédit d'impôt"
        Me._Label1_67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_67.Visible = False
        '
        '_Label1_61
        '
        Me._Label1_61.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_61, CType(61, Short))
        Me._Label1_61.Location = New System.Drawing.Point(516, 5)
        Me._Label1_61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_61.Name = "_Label1_61"
        Me._Label1_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_61.Size = New System.Drawing.Size(330, 19)
        Me._Label1_61.TabIndex = 48
        Me._Label1_61.Text = "Détails des bases CFE"
        Me._Label1_61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_78
        '
        Me._Label1_78.BackColor = System.Drawing.Color.Transparent
        Me._Label1_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_78, CType(78, Short))
        Me._Label1_78.Location = New System.Drawing.Point(11, 345)
        Me._Label1_78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_78.Name = "_Label1_78"
        Me._Label1_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_78.Size = New System.Drawing.Size(115, 25)
        Me._Label1_78.TabIndex = 35
        Me._Label1_78.Text = "Droit fixe"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(523, 128)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(139, 36)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Réduction création établissement"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(523, 167)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(127, 16)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Réduction artisans"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(523, 52)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(175, 36)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Valeur locative revalorisée"
        '
        '_Label1_64
        '
        Me._Label1_64.BackColor = System.Drawing.Color.Transparent
        Me._Label1_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_64, CType(64, Short))
        Me._Label1_64.Location = New System.Drawing.Point(11, 295)
        Me._Label1_64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_64.Name = "_Label1_64"
        Me._Label1_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_64.Size = New System.Drawing.Size(147, 23)
        Me._Label1_64.TabIndex = 29
        Me._Label1_64.Text = "Droit additionnel"
        '
        '_Label1_63
        '
        Me._Label1_63.BackColor = System.Drawing.Color.Transparent
        Me._Label1_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_63, CType(63, Short))
        Me._Label1_63.Location = New System.Drawing.Point(8, 236)
        Me._Label1_63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_63.Name = "_Label1_63"
        Me._Label1_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_63.Size = New System.Drawing.Size(141, 21)
        Me._Label1_63.TabIndex = 28
        Me._Label1_63.Text = "TCCI"
        '
        '_Label1_60
        '
        Me._Label1_60.BackColor = System.Drawing.Color.Transparent
        Me._Label1_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_60, CType(60, Short))
        Me._Label1_60.Location = New System.Drawing.Point(8, 137)
        Me._Label1_60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_60.Name = "_Label1_60"
        Me._Label1_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_60.Size = New System.Drawing.Size(147, 17)
        Me._Label1_60.TabIndex = 27
        Me._Label1_60.Text = "TSE"
        '
        '_Label1_58
        '
        Me._Label1_58.BackColor = System.Drawing.Color.Transparent
        Me._Label1_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_58, CType(58, Short))
        Me._Label1_58.Location = New System.Drawing.Point(8, 87)
        Me._Label1_58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_58.Name = "_Label1_58"
        Me._Label1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_58.Size = New System.Drawing.Size(75, 16)
        Me._Label1_58.TabIndex = 26
        Me._Label1_58.Text = "Syndicats"
        '
        '_Label1_56
        '
        Me._Label1_56.BackColor = System.Drawing.Color.Transparent
        Me._Label1_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_56, CType(56, Short))
        Me._Label1_56.Location = New System.Drawing.Point(11, 113)
        Me._Label1_56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_56.Name = "_Label1_56"
        Me._Label1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_56.Size = New System.Drawing.Size(129, 16)
        Me._Label1_56.TabIndex = 24
        Me._Label1_56.Text = "Intercommunalité"
        '
        '_Label1_84
        '
        Me._Label1_84.BackColor = System.Drawing.Color.Transparent
        Me._Label1_84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_84, CType(84, Short))
        Me._Label1_84.Location = New System.Drawing.Point(276, 23)
        Me._Label1_84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_84.Name = "_Label1_84"
        Me._Label1_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_84.Size = New System.Drawing.Size(122, 302)
        Me._Label1_84.TabIndex = 38
        Me._Label1_84.Text = "Cotisations"
        Me._Label1_84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_57
        '
        Me._Label1_57.BackColor = System.Drawing.Color.Transparent
        Me._Label1_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_57, CType(57, Short))
        Me._Label1_57.Location = New System.Drawing.Point(11, 62)
        Me._Label1_57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_57.Name = "_Label1_57"
        Me._Label1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_57.Size = New System.Drawing.Size(139, 16)
        Me._Label1_57.TabIndex = 25
        Me._Label1_57.Text = "Commune"
        '
        '_Label1_83
        '
        Me._Label1_83.BackColor = System.Drawing.Color.Transparent
        Me._Label1_83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_83, CType(83, Short))
        Me._Label1_83.Location = New System.Drawing.Point(516, 23)
        Me._Label1_83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_83.Name = "_Label1_83"
        Me._Label1_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_83.Size = New System.Drawing.Size(330, 28)
        Me._Label1_83.TabIndex = 37
        Me._Label1_83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(0, 331)
        Me._Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(515, 39)
        Me._Label1_10.TabIndex = 91
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_80
        '
        Me._Label1_80.BackColor = System.Drawing.Color.Transparent
        Me._Label1_80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_80, CType(80, Short))
        Me._Label1_80.Location = New System.Drawing.Point(0, 23)
        Me._Label1_80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_80.Name = "_Label1_80"
        Me._Label1_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_80.Size = New System.Drawing.Size(158, 306)
        Me._Label1_80.TabIndex = 44
        Me._Label1_80.Text = "Résultats Généraux"
        Me._Label1_80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_62
        '
        Me._Label1_62.BackColor = System.Drawing.Color.Transparent
        Me._Label1_62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_62, CType(62, Short))
        Me._Label1_62.Location = New System.Drawing.Point(720, 23)
        Me._Label1_62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_62.Name = "_Label1_62"
        Me._Label1_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_62.Size = New System.Drawing.Size(126, 180)
        Me._Label1_62.TabIndex = 49
        Me._Label1_62.Text = "Montant"
        Me._Label1_62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_53
        '
        Me._Label1_53.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_53, CType(53, Short))
        Me._Label1_53.Location = New System.Drawing.Point(0, 5)
        Me._Label1_53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_53.Name = "_Label1_53"
        Me._Label1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_53.Size = New System.Drawing.Size(515, 19)
        Me._Label1_53.TabIndex = 47
        Me._Label1_53.Text = "CFE"
        Me._Label1_53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmDegrevCFE
        '
        Me.frmDegrevCFE.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.frmDegrevCFE.Controls.Add(Me.Label16)
        Me.frmDegrevCFE.Controls.Add(Me.Label10)
        Me.frmDegrevCFE.Controls.Add(Me.mocnoe)
        Me.frmDegrevCFE.Controls.Add(Me.morgoe)
        Me.frmDegrevCFE.Controls.Add(Me.mocnfp)
        Me.frmDegrevCFE.Controls.Add(Me.mocufp)
        Me.frmDegrevCFE.Controls.Add(Me.modpg2)
        Me.frmDegrevCFE.Controls.Add(Me.modph1)
        Me.frmDegrevCFE.Controls.Add(Me.modpf2)
        Me.frmDegrevCFE.Controls.Add(Me.modpf1)
        Me.frmDegrevCFE.Controls.Add(Me.modpe1)
        Me.frmDegrevCFE.Controls.Add(Me.modpd2)
        Me.frmDegrevCFE.Controls.Add(Me.modpd1)
        Me.frmDegrevCFE.Controls.Add(Me.mocug2)
        Me.frmDegrevCFE.Controls.Add(Me.mocuh1)
        Me.frmDegrevCFE.Controls.Add(Me.mocute)
        Me.frmDegrevCFE.Controls.Add(Me.mocuf2)
        Me.frmDegrevCFE.Controls.Add(Me.mocuf1)
        Me.frmDegrevCFE.Controls.Add(Me.mocue1)
        Me.frmDegrevCFE.Controls.Add(Me.mocud2)
        Me.frmDegrevCFE.Controls.Add(Me.mocud1)
        Me.frmDegrevCFE.Controls.Add(Me.mocng2)
        Me.frmDegrevCFE.Controls.Add(Me.mocnh1)
        Me.frmDegrevCFE.Controls.Add(Me.mocnte)
        Me.frmDegrevCFE.Controls.Add(Me.mocnf2)
        Me.frmDegrevCFE.Controls.Add(Me.mocnf1)
        Me.frmDegrevCFE.Controls.Add(Me.mocne1)
        Me.frmDegrevCFE.Controls.Add(Me.mocnd2)
        Me.frmDegrevCFE.Controls.Add(Me.mocnd1)
        Me.frmDegrevCFE.Controls.Add(Me.lbl_mntpsr)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_19)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_17)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_16)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_11)
        Me.frmDegrevCFE.Controls.Add(Me.Label7)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_3)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_1)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_4)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_5)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_9)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_8)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_7)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_6)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_0)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_108)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_109)
        Me.frmDegrevCFE.Controls.Add(Me._Label1_85)
        Me.frmDegrevCFE.Controls.Add(Me.Label9)
        Me.frmDegrevCFE.Controls.Add(Me.Label11)
        Me.frmDegrevCFE.Controls.Add(Me.Label12)
        Me.frmDegrevCFE.Controls.Add(Me.Label13)
        Me.frmDegrevCFE.Controls.Add(Me.Label14)
        Me.frmDegrevCFE.Controls.Add(Me.Label15)
        Me.frmDegrevCFE.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmDegrevCFE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmDegrevCFE.Location = New System.Drawing.Point(0, 49)
        Me.frmDegrevCFE.Margin = New System.Windows.Forms.Padding(4)
        Me.frmDegrevCFE.Name = "frmDegrevCFE"
        Me.frmDegrevCFE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmDegrevCFE.Size = New System.Drawing.Size(993, 513)
        Me.frmDegrevCFE.TabIndex = 39
        Me.frmDegrevCFE.Text = "Frame1"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(11, 321)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(222, 16)
        Me.Label16.TabIndex = 134
        Me.Label16.Text = "Fonds de compensation 1519 E"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(1, 293)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(264, 121)
        Me.Label10.TabIndex = 128
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mocnoe
        '
        Me.mocnoe.AcceptsReturn = True
        Me.mocnoe.BackColor = System.Drawing.SystemColors.Window
        Me.mocnoe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnoe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnoe.Location = New System.Drawing.Point(267, 266)
        Me.mocnoe.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnoe.MaxLength = 0
        Me.mocnoe.Name = "mocnoe"
        Me.mocnoe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnoe.Size = New System.Drawing.Size(137, 22)
        Me.mocnoe.TabIndex = 125
        Me.mocnoe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'morgoe
        '
        Me.morgoe.AcceptsReturn = True
        Me.morgoe.BackColor = System.Drawing.SystemColors.Window
        Me.morgoe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.morgoe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.morgoe.Location = New System.Drawing.Point(704, 266)
        Me.morgoe.Margin = New System.Windows.Forms.Padding(4)
        Me.morgoe.MaxLength = 0
        Me.morgoe.Name = "morgoe"
        Me.morgoe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.morgoe.Size = New System.Drawing.Size(137, 22)
        Me.morgoe.TabIndex = 124
        Me.morgoe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnfp
        '
        Me.mocnfp.AcceptsReturn = True
        Me.mocnfp.BackColor = System.Drawing.SystemColors.Window
        Me.mocnfp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnfp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnfp.Location = New System.Drawing.Point(267, 315)
        Me.mocnfp.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnfp.MaxLength = 0
        Me.mocnfp.Name = "mocnfp"
        Me.mocnfp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnfp.Size = New System.Drawing.Size(137, 22)
        Me.mocnfp.TabIndex = 121
        Me.mocnfp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocufp
        '
        Me.mocufp.AcceptsReturn = True
        Me.mocufp.BackColor = System.Drawing.SystemColors.Window
        Me.mocufp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocufp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocufp.Location = New System.Drawing.Point(416, 315)
        Me.mocufp.Margin = New System.Windows.Forms.Padding(4)
        Me.mocufp.MaxLength = 0
        Me.mocufp.Name = "mocufp"
        Me.mocufp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocufp.Size = New System.Drawing.Size(137, 22)
        Me.mocufp.TabIndex = 120
        Me.mocufp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'modpg2
        '
        Me.modpg2.AcceptsReturn = True
        Me.modpg2.BackColor = System.Drawing.SystemColors.Window
        Me.modpg2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modpg2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modpg2.Location = New System.Drawing.Point(559, 236)
        Me.modpg2.Margin = New System.Windows.Forms.Padding(4)
        Me.modpg2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.modpg2.MaxLength = 0
        Me.modpg2.Name = "modpg2"
        Me.modpg2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modpg2.Size = New System.Drawing.Size(137, 22)
        Me.modpg2.TabIndex = 88
        Me.modpg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'modph1
        '
        Me.modph1.AcceptsReturn = True
        Me.modph1.BackColor = System.Drawing.SystemColors.Window
        Me.modph1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modph1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modph1.Location = New System.Drawing.Point(559, 207)
        Me.modph1.Margin = New System.Windows.Forms.Padding(4)
        Me.modph1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.modph1.MaxLength = 0
        Me.modph1.Name = "modph1"
        Me.modph1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modph1.Size = New System.Drawing.Size(137, 22)
        Me.modph1.TabIndex = 87
        Me.modph1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'modpf2
        '
        Me.modpf2.AcceptsReturn = True
        Me.modpf2.BackColor = System.Drawing.SystemColors.Window
        Me.modpf2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modpf2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modpf2.Location = New System.Drawing.Point(559, 148)
        Me.modpf2.Margin = New System.Windows.Forms.Padding(4)
        Me.modpf2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.modpf2.MaxLength = 0
        Me.modpf2.Name = "modpf2"
        Me.modpf2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modpf2.Size = New System.Drawing.Size(137, 22)
        Me.modpf2.TabIndex = 86
        Me.modpf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'modpf1
        '
        Me.modpf1.AcceptsReturn = True
        Me.modpf1.BackColor = System.Drawing.SystemColors.Window
        Me.modpf1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modpf1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modpf1.Location = New System.Drawing.Point(559, 123)
        Me.modpf1.Margin = New System.Windows.Forms.Padding(4)
        Me.modpf1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.modpf1.MaxLength = 0
        Me.modpf1.Name = "modpf1"
        Me.modpf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modpf1.Size = New System.Drawing.Size(137, 22)
        Me.modpf1.TabIndex = 85
        Me.modpf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'modpe1
        '
        Me.modpe1.AcceptsReturn = True
        Me.modpe1.BackColor = System.Drawing.SystemColors.Window
        Me.modpe1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modpe1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modpe1.Location = New System.Drawing.Point(559, 98)
        Me.modpe1.Margin = New System.Windows.Forms.Padding(4)
        Me.modpe1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.modpe1.MaxLength = 0
        Me.modpe1.Name = "modpe1"
        Me.modpe1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modpe1.Size = New System.Drawing.Size(137, 22)
        Me.modpe1.TabIndex = 84
        Me.modpe1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'modpd2
        '
        Me.modpd2.AcceptsReturn = True
        Me.modpd2.BackColor = System.Drawing.SystemColors.Window
        Me.modpd2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modpd2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modpd2.Location = New System.Drawing.Point(559, 73)
        Me.modpd2.Margin = New System.Windows.Forms.Padding(4)
        Me.modpd2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.modpd2.MaxLength = 0
        Me.modpd2.Name = "modpd2"
        Me.modpd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modpd2.Size = New System.Drawing.Size(137, 22)
        Me.modpd2.TabIndex = 83
        Me.modpd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'modpd1
        '
        Me.modpd1.AcceptsReturn = True
        Me.modpd1.BackColor = System.Drawing.SystemColors.Window
        Me.modpd1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modpd1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modpd1.Location = New System.Drawing.Point(559, 48)
        Me.modpd1.Margin = New System.Windows.Forms.Padding(4)
        Me.modpd1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.modpd1.MaxLength = 0
        Me.modpd1.Name = "modpd1"
        Me.modpd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modpd1.Size = New System.Drawing.Size(137, 22)
        Me.modpd1.TabIndex = 82
        Me.modpd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocug2
        '
        Me.mocug2.AcceptsReturn = True
        Me.mocug2.BackColor = System.Drawing.SystemColors.Window
        Me.mocug2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocug2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocug2.Location = New System.Drawing.Point(416, 236)
        Me.mocug2.Margin = New System.Windows.Forms.Padding(4)
        Me.mocug2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocug2.MaxLength = 0
        Me.mocug2.Name = "mocug2"
        Me.mocug2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocug2.Size = New System.Drawing.Size(137, 22)
        Me.mocug2.TabIndex = 81
        Me.mocug2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocuh1
        '
        Me.mocuh1.AcceptsReturn = True
        Me.mocuh1.BackColor = System.Drawing.SystemColors.Window
        Me.mocuh1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocuh1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocuh1.Location = New System.Drawing.Point(416, 207)
        Me.mocuh1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocuh1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocuh1.MaxLength = 0
        Me.mocuh1.Name = "mocuh1"
        Me.mocuh1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocuh1.Size = New System.Drawing.Size(137, 22)
        Me.mocuh1.TabIndex = 80
        Me.mocuh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocute
        '
        Me.mocute.AcceptsReturn = True
        Me.mocute.BackColor = System.Drawing.SystemColors.Window
        Me.mocute.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocute.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocute.Location = New System.Drawing.Point(416, 177)
        Me.mocute.Margin = New System.Windows.Forms.Padding(4)
        Me.mocute.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocute.MaxLength = 0
        Me.mocute.Name = "mocute"
        Me.mocute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocute.Size = New System.Drawing.Size(137, 22)
        Me.mocute.TabIndex = 79
        Me.mocute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocuf2
        '
        Me.mocuf2.AcceptsReturn = True
        Me.mocuf2.BackColor = System.Drawing.SystemColors.Window
        Me.mocuf2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocuf2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocuf2.Location = New System.Drawing.Point(416, 148)
        Me.mocuf2.Margin = New System.Windows.Forms.Padding(4)
        Me.mocuf2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocuf2.MaxLength = 0
        Me.mocuf2.Name = "mocuf2"
        Me.mocuf2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocuf2.Size = New System.Drawing.Size(137, 22)
        Me.mocuf2.TabIndex = 78
        Me.mocuf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocuf1
        '
        Me.mocuf1.AcceptsReturn = True
        Me.mocuf1.BackColor = System.Drawing.SystemColors.Window
        Me.mocuf1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocuf1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocuf1.Location = New System.Drawing.Point(416, 123)
        Me.mocuf1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocuf1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocuf1.MaxLength = 0
        Me.mocuf1.Name = "mocuf1"
        Me.mocuf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocuf1.Size = New System.Drawing.Size(137, 22)
        Me.mocuf1.TabIndex = 77
        Me.mocuf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocue1
        '
        Me.mocue1.AcceptsReturn = True
        Me.mocue1.BackColor = System.Drawing.SystemColors.Window
        Me.mocue1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocue1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocue1.Location = New System.Drawing.Point(416, 98)
        Me.mocue1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocue1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocue1.MaxLength = 0
        Me.mocue1.Name = "mocue1"
        Me.mocue1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocue1.Size = New System.Drawing.Size(137, 22)
        Me.mocue1.TabIndex = 76
        Me.mocue1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocud2
        '
        Me.mocud2.AcceptsReturn = True
        Me.mocud2.BackColor = System.Drawing.SystemColors.Window
        Me.mocud2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocud2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocud2.Location = New System.Drawing.Point(416, 73)
        Me.mocud2.Margin = New System.Windows.Forms.Padding(4)
        Me.mocud2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocud2.MaxLength = 0
        Me.mocud2.Name = "mocud2"
        Me.mocud2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocud2.Size = New System.Drawing.Size(137, 22)
        Me.mocud2.TabIndex = 75
        Me.mocud2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocud1
        '
        Me.mocud1.AcceptsReturn = True
        Me.mocud1.BackColor = System.Drawing.SystemColors.Window
        Me.mocud1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocud1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocud1.Location = New System.Drawing.Point(416, 48)
        Me.mocud1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocud1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocud1.MaxLength = 0
        Me.mocud1.Name = "mocud1"
        Me.mocud1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocud1.Size = New System.Drawing.Size(137, 22)
        Me.mocud1.TabIndex = 74
        Me.mocud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocng2
        '
        Me.mocng2.AcceptsReturn = True
        Me.mocng2.BackColor = System.Drawing.SystemColors.Window
        Me.mocng2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocng2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocng2.Location = New System.Drawing.Point(267, 236)
        Me.mocng2.Margin = New System.Windows.Forms.Padding(4)
        Me.mocng2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocng2.MaxLength = 0
        Me.mocng2.Name = "mocng2"
        Me.mocng2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocng2.Size = New System.Drawing.Size(137, 22)
        Me.mocng2.TabIndex = 73
        Me.mocng2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnh1
        '
        Me.mocnh1.AcceptsReturn = True
        Me.mocnh1.BackColor = System.Drawing.SystemColors.Window
        Me.mocnh1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnh1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnh1.Location = New System.Drawing.Point(267, 207)
        Me.mocnh1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnh1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocnh1.MaxLength = 0
        Me.mocnh1.Name = "mocnh1"
        Me.mocnh1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnh1.Size = New System.Drawing.Size(137, 22)
        Me.mocnh1.TabIndex = 72
        Me.mocnh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnte
        '
        Me.mocnte.AcceptsReturn = True
        Me.mocnte.BackColor = System.Drawing.SystemColors.Window
        Me.mocnte.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnte.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnte.Location = New System.Drawing.Point(267, 177)
        Me.mocnte.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnte.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocnte.MaxLength = 0
        Me.mocnte.Name = "mocnte"
        Me.mocnte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnte.Size = New System.Drawing.Size(137, 22)
        Me.mocnte.TabIndex = 71
        Me.mocnte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnf2
        '
        Me.mocnf2.AcceptsReturn = True
        Me.mocnf2.BackColor = System.Drawing.SystemColors.Window
        Me.mocnf2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnf2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnf2.Location = New System.Drawing.Point(267, 148)
        Me.mocnf2.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnf2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocnf2.MaxLength = 0
        Me.mocnf2.Name = "mocnf2"
        Me.mocnf2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnf2.Size = New System.Drawing.Size(137, 22)
        Me.mocnf2.TabIndex = 70
        Me.mocnf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnf1
        '
        Me.mocnf1.AcceptsReturn = True
        Me.mocnf1.BackColor = System.Drawing.SystemColors.Window
        Me.mocnf1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnf1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnf1.Location = New System.Drawing.Point(267, 123)
        Me.mocnf1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnf1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocnf1.MaxLength = 0
        Me.mocnf1.Name = "mocnf1"
        Me.mocnf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnf1.Size = New System.Drawing.Size(137, 22)
        Me.mocnf1.TabIndex = 69
        Me.mocnf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocne1
        '
        Me.mocne1.AcceptsReturn = True
        Me.mocne1.BackColor = System.Drawing.SystemColors.Window
        Me.mocne1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocne1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocne1.Location = New System.Drawing.Point(267, 98)
        Me.mocne1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocne1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocne1.MaxLength = 0
        Me.mocne1.Name = "mocne1"
        Me.mocne1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocne1.Size = New System.Drawing.Size(137, 22)
        Me.mocne1.TabIndex = 68
        Me.mocne1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnd2
        '
        Me.mocnd2.AcceptsReturn = True
        Me.mocnd2.BackColor = System.Drawing.SystemColors.Window
        Me.mocnd2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnd2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnd2.Location = New System.Drawing.Point(267, 73)
        Me.mocnd2.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnd2.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocnd2.MaxLength = 0
        Me.mocnd2.Name = "mocnd2"
        Me.mocnd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnd2.Size = New System.Drawing.Size(137, 22)
        Me.mocnd2.TabIndex = 67
        Me.mocnd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mocnd1
        '
        Me.mocnd1.AcceptsReturn = True
        Me.mocnd1.BackColor = System.Drawing.SystemColors.Window
        Me.mocnd1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnd1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnd1.Location = New System.Drawing.Point(267, 48)
        Me.mocnd1.Margin = New System.Windows.Forms.Padding(4)
        Me.mocnd1.MaximumSize = New System.Drawing.Size(182, 22)
        Me.mocnd1.MaxLength = 0
        Me.mocnd1.Name = "mocnd1"
        Me.mocnd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnd1.Size = New System.Drawing.Size(137, 22)
        Me.mocnd1.TabIndex = 66
        Me.mocnd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_mntpsr
        '
        Me.lbl_mntpsr.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mntpsr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_mntpsr.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_mntpsr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_mntpsr.Location = New System.Drawing.Point(700, 10)
        Me.lbl_mntpsr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_mntpsr.Name = "lbl_mntpsr"
        Me.lbl_mntpsr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_mntpsr.Size = New System.Drawing.Size(146, 37)
        Me.lbl_mntpsr.TabIndex = 46
        Me.lbl_mntpsr.Text = "Région"
        Me.lbl_mntpsr.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_19
        '
        Me._Label1_19.BackColor = System.Drawing.Color.Transparent
        Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(11, 267)
        Me._Label1_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(139, 16)
        Me._Label1_19.TabIndex = 126
        Me._Label1_19.Text = "1519 HB géothermie"
        '
        '_Label1_17
        '
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(11, 315)
        Me._Label1_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(209, 16)
        Me._Label1_17.TabIndex = 119
        Me._Label1_17.Text = "Fonds de compensation 1519 E"
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(409, 293)
        Me._Label1_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(147, 121)
        Me._Label1_16.TabIndex = 118
        Me._Label1_16.Text = "EPCI"
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(264, 293)
        Me._Label1_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(146, 121)
        Me._Label1_11.TabIndex = 117
        Me._Label1_11.Text = "Commune"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(832, 492)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(161, 20)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "A3 A5 A7 A9"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.Visible = False
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(11, 239)
        Me._Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(92, 16)
        Me._Label1_3.TabIndex = 65
        Me._Label1_3.Text = "1519 HA gaz"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(11, 214)
        Me._Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(197, 16)
        Me._Label1_1.TabIndex = 64
        Me._Label1_1.Text = "1519 H station radioélectrique"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(11, 185)
        Me._Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(215, 16)
        Me._Label1_4.TabIndex = 63
        Me._Label1_4.Text = "1519 G transformateur électrique"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(11, 156)
        Me._Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(129, 16)
        Me._Label1_5.TabIndex = 62
        Me._Label1_5.Text = "1519 F hydraulique"
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(11, 103)
        Me._Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(171, 16)
        Me._Label1_9.TabIndex = 61
        Me._Label1_9.Text = "1519 E centrale nucléaire"
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(11, 59)
        Me._Label1_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(113, 16)
        Me._Label1_8.TabIndex = 60
        Me._Label1_8.Text = "1519 D éolienne"
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(11, 79)
        Me._Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(132, 16)
        Me._Label1_7.TabIndex = 59
        Me._Label1_7.Text = "1519 D hydrolienne"
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(11, 130)
        Me._Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(153, 16)
        Me._Label1_6.TabIndex = 58
        Me._Label1_6.Text = "1519 F photovoltaïque"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(556, 10)
        Me._Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(145, 37)
        Me._Label1_0.TabIndex = 57
        Me._Label1_0.Text = "Département"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_108
        '
        Me._Label1_108.BackColor = System.Drawing.Color.Transparent
        Me._Label1_108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_108, CType(108, Short))
        Me._Label1_108.Location = New System.Drawing.Point(409, 10)
        Me._Label1_108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_108.Name = "_Label1_108"
        Me._Label1_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_108.Size = New System.Drawing.Size(147, 37)
        Me._Label1_108.TabIndex = 41
        Me._Label1_108.Text = "EPCI"
        Me._Label1_108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_109
        '
        Me._Label1_109.BackColor = System.Drawing.Color.Transparent
        Me._Label1_109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_109.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_109, CType(109, Short))
        Me._Label1_109.Location = New System.Drawing.Point(264, 10)
        Me._Label1_109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_109.Name = "_Label1_109"
        Me._Label1_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_109.Size = New System.Drawing.Size(146, 37)
        Me._Label1_109.TabIndex = 42
        Me._Label1_109.Text = "Commune"
        Me._Label1_109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_85
        '
        Me._Label1_85.BackColor = System.Drawing.Color.Transparent
        Me._Label1_85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Label1_85.Location = New System.Drawing.Point(1, 10)
        Me._Label1_85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_85.Name = "_Label1_85"
        Me._Label1_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_85.Size = New System.Drawing.Size(264, 37)
        Me._Label1_85.TabIndex = 40
        Me._Label1_85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(1, 46)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(264, 248)
        Me.Label9.TabIndex = 127
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(409, 46)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(147, 248)
        Me.Label11.TabIndex = 129
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(555, 46)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(146, 248)
        Me.Label12.TabIndex = 130
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(555, 293)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(146, 121)
        Me.Label13.TabIndex = 131
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(700, 46)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(146, 248)
        Me.Label14.TabIndex = 132
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(700, 293)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(146, 121)
        Me.Label15.TabIndex = 133
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'mntpsr
        '
        Me.mntpsr.AcceptsReturn = True
        Me.mntpsr.BackColor = System.Drawing.SystemColors.Window
        Me.mntpsr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpsr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpsr.Location = New System.Drawing.Point(789, 807)
        Me.mntpsr.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpsr.MaxLength = 0
        Me.mntpsr.Name = "mntpsr"
        Me.mntpsr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpsr.Size = New System.Drawing.Size(137, 22)
        Me.mntpsr.TabIndex = 115
        Me.mntpsr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpsr.Visible = False
        '
        'nbchf1
        '
        Me.nbchf1.AcceptsReturn = True
        Me.nbchf1.BackColor = System.Drawing.SystemColors.Window
        Me.nbchf1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbchf1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbchf1.Location = New System.Drawing.Point(643, 748)
        Me.nbchf1.Margin = New System.Windows.Forms.Padding(4)
        Me.nbchf1.MaxLength = 0
        Me.nbchf1.Name = "nbchf1"
        Me.nbchf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbchf1.Size = New System.Drawing.Size(112, 22)
        Me.nbchf1.TabIndex = 112
        Me.nbchf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nbchf1.Visible = False
        '
        'nbchpa
        '
        Me.nbchpa.AcceptsReturn = True
        Me.nbchpa.BackColor = System.Drawing.SystemColors.Window
        Me.nbchpa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbchpa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbchpa.Location = New System.Drawing.Point(643, 719)
        Me.nbchpa.Margin = New System.Windows.Forms.Padding(4)
        Me.nbchpa.MaxLength = 0
        Me.nbchpa.Name = "nbchpa"
        Me.nbchpa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbchpa.Size = New System.Drawing.Size(112, 22)
        Me.nbchpa.TabIndex = 111
        Me.nbchpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nbchpa.Visible = False
        '
        'bn10ae
        '
        Me.bn10ae.AcceptsReturn = True
        Me.bn10ae.BackColor = System.Drawing.SystemColors.Window
        Me.bn10ae.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10ae.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10ae.Location = New System.Drawing.Point(320, 807)
        Me.bn10ae.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10ae.MaxLength = 0
        Me.bn10ae.Name = "bn10ae"
        Me.bn10ae.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10ae.Size = New System.Drawing.Size(137, 22)
        Me.bn10ae.TabIndex = 92
        Me.bn10ae.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cicuz
        '
        Me.cicuz.AcceptsReturn = True
        Me.cicuz.BackColor = System.Drawing.SystemColors.Window
        Me.cicuz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cicuz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cicuz.Location = New System.Drawing.Point(1003, 315)
        Me.cicuz.Margin = New System.Windows.Forms.Padding(4)
        Me.cicuz.MaxLength = 0
        Me.cicuz.Name = "cicuz"
        Me.cicuz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cicuz.Size = New System.Drawing.Size(75, 22)
        Me.cicuz.TabIndex = 9
        Me.cicuz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cicuz.Visible = False
        '
        'bx001d
        '
        Me.bx001d.AcceptsReturn = True
        Me.bx001d.BackColor = System.Drawing.SystemColors.Window
        Me.bx001d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bx001d.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bx001d.Location = New System.Drawing.Point(1003, 236)
        Me.bx001d.Margin = New System.Windows.Forms.Padding(4)
        Me.bx001d.MaxLength = 0
        Me.bx001d.Name = "bx001d"
        Me.bx001d.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bx001d.Size = New System.Drawing.Size(75, 22)
        Me.bx001d.TabIndex = 7
        Me.bx001d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bx001d.Visible = False
        '
        'citpcn
        '
        Me.citpcn.AcceptsReturn = True
        Me.citpcn.BackColor = System.Drawing.SystemColors.Window
        Me.citpcn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.citpcn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.citpcn.Location = New System.Drawing.Point(1003, 158)
        Me.citpcn.Margin = New System.Windows.Forms.Padding(4)
        Me.citpcn.MaxLength = 0
        Me.citpcn.Name = "citpcn"
        Me.citpcn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.citpcn.Size = New System.Drawing.Size(75, 22)
        Me.citpcn.TabIndex = 5
        Me.citpcn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.citpcn.Visible = False
        '
        'tbInfo
        '
        Me.tbInfo.Controls.Add(Me.TabAgregatsCFE)
        Me.tbInfo.Controls.Add(Me.TabAgregatsIFER)
        Me.tbInfo.Controls.Add(Me.TabAgregatsCommuneHR)
        Me.tbInfo.Controls.Add(Me.TabAgregatsIFERHR)
        Me.tbInfo.Controls.Add(Me.TabAgregatsCommuneZAE)
        Me.tbInfo.Controls.Add(Me.TabAgregatsIFERZAE)
        Me.tbInfo.Controls.Add(Me.TabAgregatsCommuneEolien)
        Me.tbInfo.Controls.Add(Me.TabAgregatsIFEREolien)
        Me.tbInfo.Location = New System.Drawing.Point(0, 25)
        Me.tbInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.tbInfo.Name = "tbInfo"
        Me.tbInfo.SelectedIndex = 0
        Me.tbInfo.Size = New System.Drawing.Size(1043, 28)
        Me.tbInfo.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tbInfo.TabIndex = 4
        '
        'TabAgregatsCFE
        '
        Me.TabAgregatsCFE.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsCFE.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsCFE.Name = "TabAgregatsCFE"
        Me.TabAgregatsCFE.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsCFE.TabIndex = 0
        Me.TabAgregatsCFE.Tag = "A2"
        Me.TabAgregatsCFE.Text = "Agrégats CFE"
        Me.TabAgregatsCFE.UseVisualStyleBackColor = True
        '
        'TabAgregatsIFER
        '
        Me.TabAgregatsIFER.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsIFER.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsIFER.Name = "TabAgregatsIFER"
        Me.TabAgregatsIFER.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsIFER.TabIndex = 1
        Me.TabAgregatsIFER.Tag = "A3"
        Me.TabAgregatsIFER.Text = "Agrégats IFER"
        Me.TabAgregatsIFER.UseVisualStyleBackColor = True
        '
        'TabAgregatsCommuneHR
        '
        Me.TabAgregatsCommuneHR.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsCommuneHR.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsCommuneHR.Name = "TabAgregatsCommuneHR"
        Me.TabAgregatsCommuneHR.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsCommuneHR.TabIndex = 2
        Me.TabAgregatsCommuneHR.Tag = "A4"
        Me.TabAgregatsCommuneHR.Text = "Agrégats Commune hors régime"
        Me.TabAgregatsCommuneHR.UseVisualStyleBackColor = True
        '
        'TabAgregatsIFERHR
        '
        Me.TabAgregatsIFERHR.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsIFERHR.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsIFERHR.Name = "TabAgregatsIFERHR"
        Me.TabAgregatsIFERHR.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsIFERHR.TabIndex = 3
        Me.TabAgregatsIFERHR.Tag = "A5"
        Me.TabAgregatsIFERHR.Text = "Agrégats IFER hors régime"
        Me.TabAgregatsIFERHR.UseVisualStyleBackColor = True
        '
        'TabAgregatsCommuneZAE
        '
        Me.TabAgregatsCommuneZAE.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsCommuneZAE.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsCommuneZAE.Name = "TabAgregatsCommuneZAE"
        Me.TabAgregatsCommuneZAE.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsCommuneZAE.TabIndex = 4
        Me.TabAgregatsCommuneZAE.Tag = "A6"
        Me.TabAgregatsCommuneZAE.Text = "Agrégats Commune régime ZAE"
        Me.TabAgregatsCommuneZAE.UseVisualStyleBackColor = True
        '
        'TabAgregatsIFERZAE
        '
        Me.TabAgregatsIFERZAE.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsIFERZAE.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsIFERZAE.Name = "TabAgregatsIFERZAE"
        Me.TabAgregatsIFERZAE.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsIFERZAE.TabIndex = 5
        Me.TabAgregatsIFERZAE.Tag = "A7"
        Me.TabAgregatsIFERZAE.Text = "Agrégats IFER régime ZAE"
        Me.TabAgregatsIFERZAE.UseVisualStyleBackColor = True
        '
        'TabAgregatsCommuneEolien
        '
        Me.TabAgregatsCommuneEolien.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsCommuneEolien.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsCommuneEolien.Name = "TabAgregatsCommuneEolien"
        Me.TabAgregatsCommuneEolien.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsCommuneEolien.TabIndex = 6
        Me.TabAgregatsCommuneEolien.Tag = "A8"
        Me.TabAgregatsCommuneEolien.Text = "Agrégats Commune régime éolien"
        Me.TabAgregatsCommuneEolien.UseVisualStyleBackColor = True
        '
        'TabAgregatsIFEREolien
        '
        Me.TabAgregatsIFEREolien.Location = New System.Drawing.Point(4, 25)
        Me.TabAgregatsIFEREolien.Margin = New System.Windows.Forms.Padding(4)
        Me.TabAgregatsIFEREolien.Name = "TabAgregatsIFEREolien"
        Me.TabAgregatsIFEREolien.Size = New System.Drawing.Size(1035, 0)
        Me.TabAgregatsIFEREolien.TabIndex = 7
        Me.TabAgregatsIFEREolien.Tag = "A9"
        Me.TabAgregatsIFEREolien.Text = "Agrégats IFER régime éolien"
        Me.TabAgregatsIFEREolien.UseVisualStyleBackColor = True
        '
        'nrtp
        '
        Me.nrtp.AcceptsReturn = True
        Me.nrtp.BackColor = System.Drawing.SystemColors.Window
        Me.nrtp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nrtp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nrtp.Location = New System.Drawing.Point(80, 2)
        Me.nrtp.Margin = New System.Windows.Forms.Padding(4)
        Me.nrtp.MaxLength = 0
        Me.nrtp.Name = "nrtp"
        Me.nrtp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nrtp.Size = New System.Drawing.Size(89, 22)
        Me.nrtp.TabIndex = 2
        '
        'libcom
        '
        Me.libcom.AcceptsReturn = True
        Me.libcom.BackColor = System.Drawing.SystemColors.Window
        Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libcom.Location = New System.Drawing.Point(779, 758)
        Me.libcom.Margin = New System.Windows.Forms.Padding(4)
        Me.libcom.MaxLength = 0
        Me.libcom.Name = "libcom"
        Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libcom.Size = New System.Drawing.Size(319, 22)
        Me.libcom.TabIndex = 1
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(533, 807)
        Me._Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(217, 16)
        Me._Label1_2.TabIndex = 116
        Me._Label1_2.Text = "Contribution additionnelle 1519 H"
        Me._Label1_2.Visible = False
        '
        '_Label1_65
        '
        Me._Label1_65.BackColor = System.Drawing.Color.Transparent
        Me._Label1_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_65, CType(65, Short))
        Me._Label1_65.Location = New System.Drawing.Point(427, 729)
        Me._Label1_65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_65.Name = "_Label1_65"
        Me._Label1_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_65.Size = New System.Drawing.Size(147, 23)
        Me._Label1_65.TabIndex = 114
        Me._Label1_65.Text = "Promotion artisanat"
        Me._Label1_65.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_65.Visible = False
        '
        '_Label1_66
        '
        Me._Label1_66.BackColor = System.Drawing.Color.Transparent
        Me._Label1_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_66, CType(66, Short))
        Me._Label1_66.Location = New System.Drawing.Point(427, 748)
        Me._Label1_66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_66.Name = "_Label1_66"
        Me._Label1_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_66.Size = New System.Drawing.Size(147, 23)
        Me._Label1_66.TabIndex = 113
        Me._Label1_66.Text = "Formation continue"
        Me._Label1_66.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_66.Visible = False
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(128, 807)
        Me._Label1_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(165, 16)
        Me._Label1_14.TabIndex = 93
        Me._Label1_14.Text = "1599 quater B répartiteur"
        '
        'lbl_cicuz
        '
        Me.lbl_cicuz.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cicuz.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_cicuz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_cicuz.Location = New System.Drawing.Point(992, 276)
        Me.lbl_cicuz.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_cicuz.Name = "lbl_cicuz"
        Me.lbl_cicuz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_cicuz.Size = New System.Drawing.Size(113, 36)
        Me.lbl_cicuz.TabIndex = 10
        Me.lbl_cicuz.Text = "code EPCI"
        Me.lbl_cicuz.Visible = False
        '
        'lbl_bx001d
        '
        Me.lbl_bx001d.BackColor = System.Drawing.Color.Transparent
        Me.lbl_bx001d.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_bx001d.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_bx001d.Location = New System.Drawing.Point(992, 197)
        Me.lbl_bx001d.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_bx001d.Name = "lbl_bx001d"
        Me.lbl_bx001d.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_bx001d.Size = New System.Drawing.Size(103, 36)
        Me.lbl_bx001d.TabIndex = 8
        Me.lbl_bx001d.Text = "Récapitulatif"
        Me.lbl_bx001d.Visible = False
        '
        'lbl_citpcn
        '
        Me.lbl_citpcn.BackColor = System.Drawing.Color.Transparent
        Me.lbl_citpcn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_citpcn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_citpcn.Location = New System.Drawing.Point(992, 118)
        Me.lbl_citpcn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_citpcn.Name = "lbl_citpcn"
        Me.lbl_citpcn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_citpcn.Size = New System.Drawing.Size(103, 36)
        Me.lbl_citpcn.TabIndex = 6
        Me.lbl_citpcn.Text = "Indicateur commune"
        Me.lbl_citpcn.Visible = False
        '
        'lblnumrol
        '
        Me.lblnumrol.BackColor = System.Drawing.Color.Transparent
        Me.lblnumrol.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblnumrol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnumrol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblnumrol.Location = New System.Drawing.Point(0, 4)
        Me.lblnumrol.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblnumrol.Name = "lblnumrol"
        Me.lblnumrol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnumrol.Size = New System.Drawing.Size(82, 16)
        Me.lblnumrol.TabIndex = 3
        Me.lblnumrol.Text = "Num Rôle"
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
        Me.lblTitre.Size = New System.Drawing.Size(849, 23)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "AGREGATS"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmCommuneAgregatTP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1121, 862)
        Me.Controls.Add(Me.mntpsr)
        Me.Controls.Add(Me.nbchf1)
        Me.Controls.Add(Me.nbchpa)
        Me.Controls.Add(Me.bn10ae)
        Me.Controls.Add(Me.cicuz)
        Me.Controls.Add(Me.bx001d)
        Me.Controls.Add(Me.citpcn)
        Me.Controls.Add(Me.tbInfo)
        Me.Controls.Add(Me.nrtp)
        Me.Controls.Add(Me.libcom)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_65)
        Me.Controls.Add(Me._Label1_66)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me.lbl_cicuz)
        Me.Controls.Add(Me.lbl_bx001d)
        Me.Controls.Add(Me.lbl_citpcn)
        Me.Controls.Add(Me.lblnumrol)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.frmGenCFE)
        Me.Controls.Add(Me.frmDegrevCFE)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmCommuneAgregatTP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.frmGenCFE.ResumeLayout(False)
        Me.frmGenCFE.PerformLayout()
        Me.frmDegrevCFE.ResumeLayout(False)
        Me.frmDegrevCFE.PerformLayout()
        Me.tbInfo.ResumeLayout(False)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
