<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRedevableTH
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'This form is an MDI child.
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
    Public WithEvents mntdegrefth As System.Windows.Forms.TextBox
    Public WithEvents inclissageref As System.Windows.Forms.TextBox
    Public WithEvents codexoref As System.Windows.Forms.TextBox
    Public WithEvents mntdegref As System.Windows.Forms.TextBox
    Public WithEvents codk3 As System.Windows.Forms.TextBox
    Public WithEvents libgemapi As System.Windows.Forms.TextBox
    Public WithEvents nomprop3 As System.Windows.Forms.TextBox
    Public WithEvents lbl_CGRP As System.Windows.Forms.Label
    Public WithEvents frm_thlv As System.Windows.Forms.Panel
    Public WithEvents codorigthlv As System.Windows.Forms.TextBox
    Public WithEvents indicdebit As System.Windows.Forms.TextBox
    Public WithEvents nomprop As System.Windows.Forms.TextBox
    Public WithEvents nomprop2 As System.Windows.Forms.TextBox
    Public WithEvents totprelev15 As System.Windows.Forms.TextBox
    Public WithEvents NumSpi1 As System.Windows.Forms.TextBox
    Public WithEvents NumSpi2 As System.Windows.Forms.TextBox
    Public WithEvents codrol As System.Windows.Forms.TextBox
    Public WithEvents mntdegrev As System.Windows.Forms.TextBox
    Public WithEvents ERA As System.Windows.Forms.TextBox
    Public WithEvents codtax As System.Windows.Forms.TextBox
    Public WithEvents totpers As System.Windows.Forms.TextBox
    Public WithEvents numfact As System.Windows.Forms.TextBox
    Public WithEvents numfip As System.Windows.Forms.TextBox
    Public WithEvents libvoie As System.Windows.Forms.TextBox
    Public WithEvents btq As System.Windows.Forms.TextBox
    Public WithEvents numimm As System.Windows.Forms.TextBox
    Public WithEvents ifp As System.Windows.Forms.TextBox
    Public WithEvents numtax As System.Windows.Forms.TextBox
    Public WithEvents numrole As System.Windows.Forms.TextBox
    Public WithEvents ctresor As System.Windows.Forms.TextBox
    Public WithEvents ccdif As System.Windows.Forms.TextBox
    Public WithEvents csect As System.Windows.Forms.TextBox
    Public WithEvents mtpayer As System.Windows.Forms.TextBox
    Public WithEvents mtinf12 As System.Windows.Forms.TextBox
    Public WithEvents totprelev As System.Windows.Forms.TextBox
    Public WithEvents nomcpt As System.Windows.Forms.TextBox
    Public WithEvents nomsuitecpt As System.Windows.Forms.TextBox
    Public WithEvents compadrcpt As System.Windows.Forms.TextBox
    Public WithEvents numimmcpt As System.Windows.Forms.TextBox
    Public WithEvents libcomccpt As System.Windows.Forms.TextBox
    Public WithEvents codpostcpt As System.Windows.Forms.TextBox
    Public WithEvents burdistri As System.Windows.Forms.TextBox
    Public WithEvents degmug As System.Windows.Forms.TextBox
    Public WithEvents nomprop1 As System.Windows.Forms.TextBox
    Public WithEvents ccodir As System.Windows.Forms.TextBox
    Public WithEvents ccodep As System.Windows.Forms.TextBox
    Public WithEvents ccocom As System.Windows.Forms.TextBox
    Public WithEvents libcom As System.Windows.Forms.TextBox
    Public WithEvents AnneeTrait As System.Windows.Forms.TextBox
    Public WithEvents ccoriv As System.Windows.Forms.TextBox
    Public WithEvents totcotisbrute As System.Windows.Forms.TextBox
    Public WithEvents mtfrais As System.Windows.Forms.TextBox
    Public WithEvents codrolcode As System.Windows.Forms.TextBox
    Public WithEvents plafth As System.Windows.Forms.TextBox
    Public WithEvents lbl_mntdegrefth As System.Windows.Forms.Label
    Public WithEvents _lbl_mntdegref_7 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents label11 As System.Windows.Forms.Label
    Public WithEvents lbl_numspi1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents label9 As System.Windows.Forms.Label
    Public WithEvents lbl_numfact As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents lblifp As System.Windows.Forms.Label
    Public WithEvents lblnumtax As System.Windows.Forms.Label
    Public WithEvents lblcotisinfdouz As System.Windows.Forms.Label
    Public WithEvents lbl_mntdegrev As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents lblcotisjacl As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents lbl_numfip As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents lblsompay As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents lblcotisjaetat As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents lbl_coddegref As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lbl_mntdegref As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.mntdegrefth = New System.Windows.Forms.TextBox()
        Me.codk3 = New System.Windows.Forms.TextBox()
        Me.codrol = New System.Windows.Forms.TextBox()
        Me.ERA = New System.Windows.Forms.TextBox()
        Me.totpers = New System.Windows.Forms.TextBox()
        Me.lbl_mntdegrefth = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.lbl_mntdegrev = New System.Windows.Forms.Label()
        Me.lblcotisjacl = New System.Windows.Forms.Label()
        Me.lblcotisjaetat = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.inclissageref = New System.Windows.Forms.TextBox()
        Me.codexoref = New System.Windows.Forms.TextBox()
        Me.mntdegref = New System.Windows.Forms.TextBox()
        Me.libgemapi = New System.Windows.Forms.TextBox()
        Me.nomprop3 = New System.Windows.Forms.TextBox()
        Me.frm_thlv = New System.Windows.Forms.Panel()
        Me.lbl_CGRP = New System.Windows.Forms.Label()
        Me.codorigthlv = New System.Windows.Forms.TextBox()
        Me.indicdebit = New System.Windows.Forms.TextBox()
        Me.nomprop = New System.Windows.Forms.TextBox()
        Me.nomprop2 = New System.Windows.Forms.TextBox()
        Me.totprelev15 = New System.Windows.Forms.TextBox()
        Me.NumSpi1 = New System.Windows.Forms.TextBox()
        Me.NumSpi2 = New System.Windows.Forms.TextBox()
        Me.mntdegrev = New System.Windows.Forms.TextBox()
        Me.codtax = New System.Windows.Forms.TextBox()
        Me.numfact = New System.Windows.Forms.TextBox()
        Me.numfip = New System.Windows.Forms.TextBox()
        Me.libvoie = New System.Windows.Forms.TextBox()
        Me.btq = New System.Windows.Forms.TextBox()
        Me.numimm = New System.Windows.Forms.TextBox()
        Me.ifp = New System.Windows.Forms.TextBox()
        Me.numtax = New System.Windows.Forms.TextBox()
        Me.numrole = New System.Windows.Forms.TextBox()
        Me.ctresor = New System.Windows.Forms.TextBox()
        Me.ccdif = New System.Windows.Forms.TextBox()
        Me.csect = New System.Windows.Forms.TextBox()
        Me.mtpayer = New System.Windows.Forms.TextBox()
        Me.mtinf12 = New System.Windows.Forms.TextBox()
        Me.totprelev = New System.Windows.Forms.TextBox()
        Me.nomcpt = New System.Windows.Forms.TextBox()
        Me.nomsuitecpt = New System.Windows.Forms.TextBox()
        Me.compadrcpt = New System.Windows.Forms.TextBox()
        Me.numimmcpt = New System.Windows.Forms.TextBox()
        Me.libcomccpt = New System.Windows.Forms.TextBox()
        Me.codpostcpt = New System.Windows.Forms.TextBox()
        Me.burdistri = New System.Windows.Forms.TextBox()
        Me.degmug = New System.Windows.Forms.TextBox()
        Me.nomprop1 = New System.Windows.Forms.TextBox()
        Me.ccodir = New System.Windows.Forms.TextBox()
        Me.ccodep = New System.Windows.Forms.TextBox()
        Me.ccocom = New System.Windows.Forms.TextBox()
        Me.libcom = New System.Windows.Forms.TextBox()
        Me.AnneeTrait = New System.Windows.Forms.TextBox()
        Me.ccoriv = New System.Windows.Forms.TextBox()
        Me.totcotisbrute = New System.Windows.Forms.TextBox()
        Me.mtfrais = New System.Windows.Forms.TextBox()
        Me.codrolcode = New System.Windows.Forms.TextBox()
        Me.plafth = New System.Windows.Forms.TextBox()
        Me._lbl_mntdegref_7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.label11 = New System.Windows.Forms.Label()
        Me.lbl_numspi1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_numfact = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.lblifp = New System.Windows.Forms.Label()
        Me.lblnumtax = New System.Windows.Forms.Label()
        Me.lblcotisinfdouz = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me._Label1_10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._Label1_17 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me.lbl_numfip = New System.Windows.Forms.Label()
        Me._Label1_15 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me.lblsompay = New System.Windows.Forms.Label()
        Me._Label1_13 = New System.Windows.Forms.Label()
        Me._Label1_11 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me._Label1_9 = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me.lbl_coddegref = New System.Windows.Forms.Label()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me._Label1_18 = New System.Windows.Forms.Label()
        Me._Label1_16 = New System.Windows.Forms.Label()
        Me._Label3_5 = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lbl_mntdegref = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.frm_thlv.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_mntdegref, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mntdegrefth
        '
        Me.mntdegrefth.AcceptsReturn = True
        Me.mntdegrefth.BackColor = System.Drawing.SystemColors.Window
        Me.mntdegrefth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntdegrefth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntdegrefth.Location = New System.Drawing.Point(432, 702)
        Me.mntdegrefth.Margin = New System.Windows.Forms.Padding(4)
        Me.mntdegrefth.MaxLength = 0
        Me.mntdegrefth.Name = "mntdegrefth"
        Me.mntdegrefth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntdegrefth.Size = New System.Drawing.Size(120, 22)
        Me.mntdegrefth.TabIndex = 98
        Me.ToolTip1.SetToolTip(Me.mntdegrefth, "DT : Deg Total, EX : Exonération, ED : Exonération DOM, PA : Plaf1414-A , NV : No" & _
        "n Valeur ")
        Me.mntdegrefth.Visible = False
        '
        'codk3
        '
        Me.codk3.AcceptsReturn = True
        Me.codk3.BackColor = System.Drawing.SystemColors.Window
        Me.codk3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codk3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codk3.Location = New System.Drawing.Point(1024, 89)
        Me.codk3.Margin = New System.Windows.Forms.Padding(4)
        Me.codk3.MaxLength = 0
        Me.codk3.Name = "codk3"
        Me.codk3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codk3.Size = New System.Drawing.Size(117, 22)
        Me.codk3.TabIndex = 91
        Me.codk3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.codk3, "Dispositif de sortie progressive d'exonération" & Global.Microsoft.VisualBasic.ChrW(160) & ":  K3" & Global.Microsoft.VisualBasic.ChrW(160) & ": abattement de 2/3 de la v" & _
        "aleur locative" & Global.Microsoft.VisualBasic.ChrW(160) & ";  K4" & Global.Microsoft.VisualBasic.ChrW(160) & ": abattement de 1/3 " & _
        "de la valeur locative")
        Me.codk3.Visible = False
        '
        'codrol
        '
        Me.codrol.AcceptsReturn = True
        Me.codrol.BackColor = System.Drawing.SystemColors.Window
        Me.codrol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codrol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codrol.Location = New System.Drawing.Point(719, 454)
        Me.codrol.Margin = New System.Windows.Forms.Padding(4)
        Me.codrol.MaximumSize = New System.Drawing.Size(150, 25)
        Me.codrol.MaxLength = 0
        Me.codrol.Name = "codrol"
        Me.codrol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codrol.Size = New System.Drawing.Size(120, 22)
        Me.codrol.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.codrol, "DT : Deg Total, EX : Exonération, ED : Exonération DOM, PA : Plaf1414-A , NV : No" & _
        "n Valeur ")
        '
        'ERA
        '
        Me.ERA.AcceptsReturn = True
        Me.ERA.BackColor = System.Drawing.SystemColors.Window
        Me.ERA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ERA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ERA.Location = New System.Drawing.Point(708, 533)
        Me.ERA.Margin = New System.Windows.Forms.Padding(4)
        Me.ERA.MaxLength = 0
        Me.ERA.Name = "ERA"
        Me.ERA.ReadOnly = True
        Me.ERA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ERA.Size = New System.Drawing.Size(120, 22)
        Me.ERA.TabIndex = 66
        Me.ERA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.ERA, "Enfants en Résidence Alternée")
        Me.ERA.Visible = False
        '
        'totpers
        '
        Me.totpers.AcceptsReturn = True
        Me.totpers.BackColor = System.Drawing.SystemColors.Window
        Me.totpers.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totpers.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totpers.Location = New System.Drawing.Point(457, 533)
        Me.totpers.Margin = New System.Windows.Forms.Padding(4)
        Me.totpers.MaxLength = 0
        Me.totpers.Name = "totpers"
        Me.totpers.ReadOnly = True
        Me.totpers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totpers.Size = New System.Drawing.Size(140, 22)
        Me.totpers.TabIndex = 62
        Me.totpers.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.totpers, "Personne(s) à charge (enfants et/ou ascendants)")
        Me.totpers.Visible = False
        '
        'lbl_mntdegrefth
        '
        Me.lbl_mntdegrefth.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mntdegrefth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_mntdegrefth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_mntdegrefth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_mntdegrefth.Location = New System.Drawing.Point(320, 699)
        Me.lbl_mntdegrefth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_mntdegrefth.Name = "lbl_mntdegrefth"
        Me.lbl_mntdegrefth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_mntdegrefth.Size = New System.Drawing.Size(235, 29)
        Me.lbl_mntdegrefth.TabIndex = 99
        Me.lbl_mntdegrefth.Text = "Réduc Dég TH"
        Me.ToolTip1.SetToolTip(Me.lbl_mntdegrefth, "DT : Deg Total, EX : Exonération, ED : Exonération DOM, PA : Plaf1414-A , NV : No" & _
        "n Valeur ")
        Me.lbl_mntdegrefth.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(351, 530)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(105, 29)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = " Nb PAC"
        Me.ToolTip1.SetToolTip(Me.Label5, "Personne(s) à charge (enfants et/ou ascendants)")
        Me.Label5.Visible = False
        '
        'label9
        '
        Me.label9.BackColor = System.Drawing.Color.Transparent
        Me.label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.label9.Location = New System.Drawing.Point(599, 530)
        Me.label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label9.Name = "label9"
        Me.label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label9.Size = New System.Drawing.Size(107, 29)
        Me.label9.TabIndex = 63
        Me.label9.Text = "dont ERA"
        Me.ToolTip1.SetToolTip(Me.label9, "Enfants en Résidence Alternée")
        Me.label9.Visible = False
        '
        'lbl_mntdegrev
        '
        Me.lbl_mntdegrev.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mntdegrev.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_mntdegrev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_mntdegrev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_mntdegrev.Location = New System.Drawing.Point(325, 423)
        Me.lbl_mntdegrev.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_mntdegrev.Name = "lbl_mntdegrev"
        Me.lbl_mntdegrev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_mntdegrev.Size = New System.Drawing.Size(155, 30)
        Me.lbl_mntdegrev.TabIndex = 48
        Me.lbl_mntdegrev.Text = "DégG"
        Me.ToolTip1.SetToolTip(Me.lbl_mntdegrev, "Dégrèvement total RMIste ou Gestionnaire")
        '
        'lblcotisjacl
        '
        Me.lblcotisjacl.BackColor = System.Drawing.Color.Transparent
        Me.lblcotisjacl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcotisjacl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcotisjacl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblcotisjacl.Location = New System.Drawing.Point(667, 581)
        Me.lblcotisjacl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcotisjacl.Name = "lblcotisjacl"
        Me.lblcotisjacl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcotisjacl.Size = New System.Drawing.Size(282, 29)
        Me.lblcotisjacl.TabIndex = 30
        Me.lblcotisjacl.Text = "Plafonnement TH"
        Me.ToolTip1.SetToolTip(Me.lblcotisjacl, "Plafonnement en fonction du revenu")
        Me.lblcotisjacl.Visible = False
        '
        'lblcotisjaetat
        '
        Me.lblcotisjaetat.BackColor = System.Drawing.Color.Transparent
        Me.lblcotisjaetat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcotisjaetat.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcotisjaetat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblcotisjaetat.Location = New System.Drawing.Point(607, 452)
        Me.lblcotisjaetat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcotisjaetat.Name = "lblcotisjaetat"
        Me.lblcotisjaetat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcotisjaetat.Size = New System.Drawing.Size(108, 30)
        Me.lblcotisjaetat.TabIndex = 31
        Me.lblcotisjaetat.Text = "Code rôle"
        Me.ToolTip1.SetToolTip(Me.lblcotisjaetat, "DT : Deg Total, EX : Exonération, ED : Exonération DOM, PA : Plaf1414-A , NV : No" & _
        "n Valeur ")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(853, 89)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(321, 29)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "Code abattement"
        Me.ToolTip1.SetToolTip(Me.Label14, "Dispositif de sortie progressive d'exonération" & Global.Microsoft.VisualBasic.ChrW(160) & ":  K3" & Global.Microsoft.VisualBasic.ChrW(160) & ": abattement de 2/3 de la v" & _
        "aleur locative" & Global.Microsoft.VisualBasic.ChrW(160) & ";  K4" & Global.Microsoft.VisualBasic.ChrW(160) & ": abattement de 1/3 " & _
        "de la valeur locative")
        Me.Label14.Visible = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(480, 423)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(128, 30)
        Me.Label26.TabIndex = 115
        Me.ToolTip1.SetToolTip(Me.Label26, "Dégrèvement total RMIste ou Gestionnaire")
        '
        'inclissageref
        '
        Me.inclissageref.AcceptsReturn = True
        Me.inclissageref.BackColor = System.Drawing.SystemColors.Window
        Me.inclissageref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.inclissageref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.inclissageref.Location = New System.Drawing.Point(853, 640)
        Me.inclissageref.Margin = New System.Windows.Forms.Padding(4)
        Me.inclissageref.MaxLength = 0
        Me.inclissageref.Name = "inclissageref"
        Me.inclissageref.ReadOnly = True
        Me.inclissageref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.inclissageref.Size = New System.Drawing.Size(119, 22)
        Me.inclissageref.TabIndex = 97
        Me.inclissageref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.inclissageref.Visible = False
        '
        'codexoref
        '
        Me.codexoref.AcceptsReturn = True
        Me.codexoref.BackColor = System.Drawing.SystemColors.Window
        Me.codexoref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codexoref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codexoref.Location = New System.Drawing.Point(537, 601)
        Me.codexoref.Margin = New System.Windows.Forms.Padding(4)
        Me.codexoref.MaxLength = 0
        Me.codexoref.Name = "codexoref"
        Me.codexoref.ReadOnly = True
        Me.codexoref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codexoref.Size = New System.Drawing.Size(119, 22)
        Me.codexoref.TabIndex = 95
        Me.codexoref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.codexoref.Visible = False
        '
        'mntdegref
        '
        Me.mntdegref.AcceptsReturn = True
        Me.mntdegref.BackColor = System.Drawing.SystemColors.Window
        Me.mntdegref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntdegref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntdegref.Location = New System.Drawing.Point(149, 709)
        Me.mntdegref.Margin = New System.Windows.Forms.Padding(4)
        Me.mntdegref.MaxLength = 0
        Me.mntdegref.Name = "mntdegref"
        Me.mntdegref.ReadOnly = True
        Me.mntdegref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntdegref.Size = New System.Drawing.Size(119, 22)
        Me.mntdegref.TabIndex = 94
        Me.mntdegref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntdegref.Visible = False
        '
        'libgemapi
        '
        Me.libgemapi.AcceptsReturn = True
        Me.libgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.libgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libgemapi.Location = New System.Drawing.Point(1035, 689)
        Me.libgemapi.Margin = New System.Windows.Forms.Padding(4)
        Me.libgemapi.MaxLength = 0
        Me.libgemapi.Name = "libgemapi"
        Me.libgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libgemapi.Size = New System.Drawing.Size(96, 22)
        Me.libgemapi.TabIndex = 89
        '
        'nomprop3
        '
        Me.nomprop3.AcceptsReturn = True
        Me.nomprop3.BackColor = System.Drawing.SystemColors.Window
        Me.nomprop3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nomprop3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nomprop3.Location = New System.Drawing.Point(527, 107)
        Me.nomprop3.Margin = New System.Windows.Forms.Padding(4)
        Me.nomprop3.MaxLength = 0
        Me.nomprop3.Name = "nomprop3"
        Me.nomprop3.ReadOnly = True
        Me.nomprop3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomprop3.Size = New System.Drawing.Size(313, 22)
        Me.nomprop3.TabIndex = 88
        '
        'frm_thlv
        '
        Me.frm_thlv.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.frm_thlv.Controls.Add(Me.lbl_CGRP)
        Me.frm_thlv.Cursor = System.Windows.Forms.Cursors.Default
        Me.frm_thlv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm_thlv.Location = New System.Drawing.Point(0, 561)
        Me.frm_thlv.Margin = New System.Windows.Forms.Padding(4)
        Me.frm_thlv.Name = "frm_thlv"
        Me.frm_thlv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm_thlv.Size = New System.Drawing.Size(407, 119)
        Me.frm_thlv.TabIndex = 77
        Me.frm_thlv.Text = "Frame1"
        Me.frm_thlv.Visible = False
        '
        'lbl_CGRP
        '
        Me.lbl_CGRP.AutoSize = True
        Me.lbl_CGRP.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.lbl_CGRP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_CGRP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_CGRP.Location = New System.Drawing.Point(0, 0)
        Me.lbl_CGRP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_CGRP.Name = "lbl_CGRP"
        Me.lbl_CGRP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_CGRP.Size = New System.Drawing.Size(516, 17)
        Me.lbl_CGRP.TabIndex = 78
        Me.lbl_CGRP.Text = "Vous n'avez pas accès à ces informations ou il n'y a pas de données à consulter"
        Me.lbl_CGRP.Visible = False
        '
        'codorigthlv
        '
        Me.codorigthlv.AcceptsReturn = True
        Me.codorigthlv.BackColor = System.Drawing.SystemColors.Window
        Me.codorigthlv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codorigthlv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codorigthlv.Location = New System.Drawing.Point(1035, 610)
        Me.codorigthlv.Margin = New System.Windows.Forms.Padding(4)
        Me.codorigthlv.MaxLength = 0
        Me.codorigthlv.Name = "codorigthlv"
        Me.codorigthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codorigthlv.Size = New System.Drawing.Size(96, 22)
        Me.codorigthlv.TabIndex = 86
        '
        'indicdebit
        '
        Me.indicdebit.AcceptsReturn = True
        Me.indicdebit.BackColor = System.Drawing.SystemColors.Window
        Me.indicdebit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.indicdebit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.indicdebit.Location = New System.Drawing.Point(661, 650)
        Me.indicdebit.Margin = New System.Windows.Forms.Padding(4)
        Me.indicdebit.MaxLength = 0
        Me.indicdebit.Name = "indicdebit"
        Me.indicdebit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.indicdebit.Size = New System.Drawing.Size(128, 22)
        Me.indicdebit.TabIndex = 83
        '
        'nomprop
        '
        Me.nomprop.AcceptsReturn = True
        Me.nomprop.BackColor = System.Drawing.SystemColors.Window
        Me.nomprop.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nomprop.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nomprop.Location = New System.Drawing.Point(661, 709)
        Me.nomprop.Margin = New System.Windows.Forms.Padding(4)
        Me.nomprop.MaxLength = 0
        Me.nomprop.Name = "nomprop"
        Me.nomprop.ReadOnly = True
        Me.nomprop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomprop.Size = New System.Drawing.Size(313, 22)
        Me.nomprop.TabIndex = 82
        '
        'nomprop2
        '
        Me.nomprop2.AcceptsReturn = True
        Me.nomprop2.BackColor = System.Drawing.SystemColors.Window
        Me.nomprop2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nomprop2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nomprop2.Location = New System.Drawing.Point(527, 78)
        Me.nomprop2.Margin = New System.Windows.Forms.Padding(4)
        Me.nomprop2.MaximumSize = New System.Drawing.Size(410, 24)
        Me.nomprop2.MaxLength = 0
        Me.nomprop2.Name = "nomprop2"
        Me.nomprop2.ReadOnly = True
        Me.nomprop2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomprop2.Size = New System.Drawing.Size(313, 22)
        Me.nomprop2.TabIndex = 81
        '
        'totprelev15
        '
        Me.totprelev15.AcceptsReturn = True
        Me.totprelev15.BackColor = System.Drawing.SystemColors.Window
        Me.totprelev15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totprelev15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totprelev15.Location = New System.Drawing.Point(1024, 138)
        Me.totprelev15.Margin = New System.Windows.Forms.Padding(4)
        Me.totprelev15.MaxLength = 0
        Me.totprelev15.Name = "totprelev15"
        Me.totprelev15.ReadOnly = True
        Me.totprelev15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totprelev15.Size = New System.Drawing.Size(119, 22)
        Me.totprelev15.TabIndex = 79
        Me.totprelev15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totprelev15.Visible = False
        '
        'NumSpi1
        '
        Me.NumSpi1.AcceptsReturn = True
        Me.NumSpi1.BackColor = System.Drawing.SystemColors.Window
        Me.NumSpi1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NumSpi1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumSpi1.Location = New System.Drawing.Point(203, 222)
        Me.NumSpi1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumSpi1.MaxLength = 0
        Me.NumSpi1.Name = "NumSpi1"
        Me.NumSpi1.ReadOnly = True
        Me.NumSpi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumSpi1.Size = New System.Drawing.Size(105, 22)
        Me.NumSpi1.TabIndex = 75
        Me.NumSpi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumSpi2
        '
        Me.NumSpi2.AcceptsReturn = True
        Me.NumSpi2.BackColor = System.Drawing.SystemColors.Window
        Me.NumSpi2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NumSpi2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NumSpi2.Location = New System.Drawing.Point(312, 222)
        Me.NumSpi2.Margin = New System.Windows.Forms.Padding(4)
        Me.NumSpi2.MaxLength = 0
        Me.NumSpi2.Name = "NumSpi2"
        Me.NumSpi2.ReadOnly = True
        Me.NumSpi2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumSpi2.Size = New System.Drawing.Size(105, 22)
        Me.NumSpi2.TabIndex = 74
        Me.NumSpi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mntdegrev
        '
        Me.mntdegrev.AcceptsReturn = True
        Me.mntdegrev.BackColor = System.Drawing.SystemColors.Window
        Me.mntdegrev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntdegrev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntdegrev.Location = New System.Drawing.Point(484, 426)
        Me.mntdegrev.Margin = New System.Windows.Forms.Padding(4)
        Me.mntdegrev.MaxLength = 0
        Me.mntdegrev.Name = "mntdegrev"
        Me.mntdegrev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntdegrev.Size = New System.Drawing.Size(119, 22)
        Me.mntdegrev.TabIndex = 67
        Me.mntdegrev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'codtax
        '
        Me.codtax.AcceptsReturn = True
        Me.codtax.BackColor = System.Drawing.SystemColors.Window
        Me.codtax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codtax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codtax.Location = New System.Drawing.Point(719, 337)
        Me.codtax.Margin = New System.Windows.Forms.Padding(4)
        Me.codtax.MaximumSize = New System.Drawing.Size(150, 25)
        Me.codtax.MaxLength = 0
        Me.codtax.Name = "codtax"
        Me.codtax.ReadOnly = True
        Me.codtax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codtax.Size = New System.Drawing.Size(120, 22)
        Me.codtax.TabIndex = 64
        '
        'numfact
        '
        Me.numfact.AcceptsReturn = True
        Me.numfact.BackColor = System.Drawing.SystemColors.Window
        Me.numfact.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numfact.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numfact.Location = New System.Drawing.Point(468, 337)
        Me.numfact.Margin = New System.Windows.Forms.Padding(4)
        Me.numfact.MaximumSize = New System.Drawing.Size(180, 25)
        Me.numfact.MaxLength = 0
        Me.numfact.Name = "numfact"
        Me.numfact.ReadOnly = True
        Me.numfact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numfact.Size = New System.Drawing.Size(139, 22)
        Me.numfact.TabIndex = 60
        Me.numfact.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numfip
        '
        Me.numfip.AcceptsReturn = True
        Me.numfip.BackColor = System.Drawing.SystemColors.Window
        Me.numfip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numfip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numfip.Location = New System.Drawing.Point(203, 337)
        Me.numfip.Margin = New System.Windows.Forms.Padding(4)
        Me.numfip.MaximumSize = New System.Drawing.Size(180, 25)
        Me.numfip.MaxLength = 0
        Me.numfip.Name = "numfip"
        Me.numfip.ReadOnly = True
        Me.numfip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numfip.Size = New System.Drawing.Size(157, 22)
        Me.numfip.TabIndex = 59
        Me.numfip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'libvoie
        '
        Me.libvoie.AcceptsReturn = True
        Me.libvoie.BackColor = System.Drawing.SystemColors.Window
        Me.libvoie.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libvoie.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libvoie.Location = New System.Drawing.Point(327, 281)
        Me.libvoie.Margin = New System.Windows.Forms.Padding(4)
        Me.libvoie.MaximumSize = New System.Drawing.Size(360, 25)
        Me.libvoie.MaxLength = 0
        Me.libvoie.Name = "libvoie"
        Me.libvoie.ReadOnly = True
        Me.libvoie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libvoie.Size = New System.Drawing.Size(280, 22)
        Me.libvoie.TabIndex = 58
        '
        'btq
        '
        Me.btq.AcceptsReturn = True
        Me.btq.BackColor = System.Drawing.SystemColors.Window
        Me.btq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.btq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.btq.Location = New System.Drawing.Point(271, 281)
        Me.btq.Margin = New System.Windows.Forms.Padding(4)
        Me.btq.MaximumSize = New System.Drawing.Size(52, 25)
        Me.btq.MaxLength = 0
        Me.btq.Name = "btq"
        Me.btq.ReadOnly = True
        Me.btq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btq.Size = New System.Drawing.Size(52, 22)
        Me.btq.TabIndex = 57
        '
        'numimm
        '
        Me.numimm.AcceptsReturn = True
        Me.numimm.BackColor = System.Drawing.SystemColors.Window
        Me.numimm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numimm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numimm.Location = New System.Drawing.Point(203, 281)
        Me.numimm.Margin = New System.Windows.Forms.Padding(4)
        Me.numimm.MaximumSize = New System.Drawing.Size(65, 25)
        Me.numimm.MaxLength = 0
        Me.numimm.Name = "numimm"
        Me.numimm.ReadOnly = True
        Me.numimm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numimm.Size = New System.Drawing.Size(65, 22)
        Me.numimm.TabIndex = 56
        '
        'ifp
        '
        Me.ifp.AcceptsReturn = True
        Me.ifp.BackColor = System.Drawing.SystemColors.Window
        Me.ifp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ifp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ifp.Location = New System.Drawing.Point(719, 252)
        Me.ifp.Margin = New System.Windows.Forms.Padding(4)
        Me.ifp.MaximumSize = New System.Drawing.Size(150, 25)
        Me.ifp.MaxLength = 0
        Me.ifp.Name = "ifp"
        Me.ifp.ReadOnly = True
        Me.ifp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ifp.Size = New System.Drawing.Size(120, 22)
        Me.ifp.TabIndex = 27
        '
        'numtax
        '
        Me.numtax.AcceptsReturn = True
        Me.numtax.BackColor = System.Drawing.SystemColors.Window
        Me.numtax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numtax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numtax.Location = New System.Drawing.Point(984, 260)
        Me.numtax.Margin = New System.Windows.Forms.Padding(4)
        Me.numtax.MaxLength = 0
        Me.numtax.Name = "numtax"
        Me.numtax.ReadOnly = True
        Me.numtax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numtax.Size = New System.Drawing.Size(120, 22)
        Me.numtax.TabIndex = 26
        Me.numtax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numrole
        '
        Me.numrole.AcceptsReturn = True
        Me.numrole.BackColor = System.Drawing.SystemColors.Window
        Me.numrole.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numrole.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numrole.Location = New System.Drawing.Point(719, 309)
        Me.numrole.Margin = New System.Windows.Forms.Padding(4)
        Me.numrole.MaximumSize = New System.Drawing.Size(150, 25)
        Me.numrole.MaxLength = 0
        Me.numrole.Name = "numrole"
        Me.numrole.ReadOnly = True
        Me.numrole.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numrole.Size = New System.Drawing.Size(120, 22)
        Me.numrole.TabIndex = 25
        Me.numrole.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ctresor
        '
        Me.ctresor.AcceptsReturn = True
        Me.ctresor.BackColor = System.Drawing.SystemColors.Window
        Me.ctresor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ctresor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ctresor.Location = New System.Drawing.Point(468, 309)
        Me.ctresor.Margin = New System.Windows.Forms.Padding(4)
        Me.ctresor.MaximumSize = New System.Drawing.Size(180, 25)
        Me.ctresor.MaxLength = 0
        Me.ctresor.Name = "ctresor"
        Me.ctresor.ReadOnly = True
        Me.ctresor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ctresor.Size = New System.Drawing.Size(139, 22)
        Me.ctresor.TabIndex = 24
        Me.ctresor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccdif
        '
        Me.ccdif.AcceptsReturn = True
        Me.ccdif.BackColor = System.Drawing.SystemColors.Window
        Me.ccdif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccdif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccdif.Location = New System.Drawing.Point(203, 309)
        Me.ccdif.Margin = New System.Windows.Forms.Padding(4)
        Me.ccdif.MaximumSize = New System.Drawing.Size(86, 25)
        Me.ccdif.MaxLength = 0
        Me.ccdif.Name = "ccdif"
        Me.ccdif.ReadOnly = True
        Me.ccdif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccdif.Size = New System.Drawing.Size(76, 22)
        Me.ccdif.TabIndex = 23
        Me.ccdif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'csect
        '
        Me.csect.AcceptsReturn = True
        Me.csect.BackColor = System.Drawing.SystemColors.Window
        Me.csect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.csect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.csect.Location = New System.Drawing.Point(283, 309)
        Me.csect.Margin = New System.Windows.Forms.Padding(4)
        Me.csect.MaximumSize = New System.Drawing.Size(86, 25)
        Me.csect.MaxLength = 0
        Me.csect.Name = "csect"
        Me.csect.ReadOnly = True
        Me.csect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.csect.Size = New System.Drawing.Size(76, 22)
        Me.csect.TabIndex = 22
        Me.csect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mtpayer
        '
        Me.mtpayer.AcceptsReturn = True
        Me.mtpayer.BackColor = System.Drawing.SystemColors.Window
        Me.mtpayer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mtpayer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mtpayer.Location = New System.Drawing.Point(719, 396)
        Me.mtpayer.Margin = New System.Windows.Forms.Padding(4)
        Me.mtpayer.MaximumSize = New System.Drawing.Size(150, 25)
        Me.mtpayer.MaxLength = 0
        Me.mtpayer.Name = "mtpayer"
        Me.mtpayer.ReadOnly = True
        Me.mtpayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mtpayer.Size = New System.Drawing.Size(120, 22)
        Me.mtpayer.TabIndex = 21
        Me.mtpayer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mtinf12
        '
        Me.mtinf12.AcceptsReturn = True
        Me.mtinf12.BackColor = System.Drawing.SystemColors.Window
        Me.mtinf12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mtinf12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mtinf12.Location = New System.Drawing.Point(719, 426)
        Me.mtinf12.Margin = New System.Windows.Forms.Padding(4)
        Me.mtinf12.MaximumSize = New System.Drawing.Size(150, 25)
        Me.mtinf12.MaxLength = 0
        Me.mtinf12.Name = "mtinf12"
        Me.mtinf12.ReadOnly = True
        Me.mtinf12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mtinf12.Size = New System.Drawing.Size(120, 22)
        Me.mtinf12.TabIndex = 20
        Me.mtinf12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totprelev
        '
        Me.totprelev.AcceptsReturn = True
        Me.totprelev.BackColor = System.Drawing.SystemColors.Window
        Me.totprelev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totprelev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totprelev.Location = New System.Drawing.Point(149, 679)
        Me.totprelev.Margin = New System.Windows.Forms.Padding(4)
        Me.totprelev.MaxLength = 0
        Me.totprelev.Name = "totprelev"
        Me.totprelev.ReadOnly = True
        Me.totprelev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totprelev.Size = New System.Drawing.Size(117, 22)
        Me.totprelev.TabIndex = 19
        Me.totprelev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totprelev.Visible = False
        '
        'nomcpt
        '
        Me.nomcpt.AcceptsReturn = True
        Me.nomcpt.BackColor = System.Drawing.SystemColors.Window
        Me.nomcpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nomcpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nomcpt.Location = New System.Drawing.Point(204, 49)
        Me.nomcpt.Margin = New System.Windows.Forms.Padding(4)
        Me.nomcpt.MaximumSize = New System.Drawing.Size(410, 24)
        Me.nomcpt.MaxLength = 0
        Me.nomcpt.Name = "nomcpt"
        Me.nomcpt.ReadOnly = True
        Me.nomcpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomcpt.Size = New System.Drawing.Size(317, 22)
        Me.nomcpt.TabIndex = 18
        '
        'nomsuitecpt
        '
        Me.nomsuitecpt.AcceptsReturn = True
        Me.nomsuitecpt.BackColor = System.Drawing.SystemColors.Window
        Me.nomsuitecpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nomsuitecpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nomsuitecpt.Location = New System.Drawing.Point(203, 78)
        Me.nomsuitecpt.Margin = New System.Windows.Forms.Padding(4)
        Me.nomsuitecpt.MaximumSize = New System.Drawing.Size(410, 24)
        Me.nomsuitecpt.MaxLength = 0
        Me.nomsuitecpt.Name = "nomsuitecpt"
        Me.nomsuitecpt.ReadOnly = True
        Me.nomsuitecpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomsuitecpt.Size = New System.Drawing.Size(317, 22)
        Me.nomsuitecpt.TabIndex = 17
        '
        'compadrcpt
        '
        Me.compadrcpt.AcceptsReturn = True
        Me.compadrcpt.BackColor = System.Drawing.SystemColors.Window
        Me.compadrcpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.compadrcpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.compadrcpt.Location = New System.Drawing.Point(203, 107)
        Me.compadrcpt.Margin = New System.Windows.Forms.Padding(4)
        Me.compadrcpt.MaxLength = 0
        Me.compadrcpt.Name = "compadrcpt"
        Me.compadrcpt.ReadOnly = True
        Me.compadrcpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.compadrcpt.Size = New System.Drawing.Size(317, 22)
        Me.compadrcpt.TabIndex = 16
        '
        'numimmcpt
        '
        Me.numimmcpt.AcceptsReturn = True
        Me.numimmcpt.BackColor = System.Drawing.SystemColors.Window
        Me.numimmcpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numimmcpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numimmcpt.Location = New System.Drawing.Point(203, 135)
        Me.numimmcpt.Margin = New System.Windows.Forms.Padding(4)
        Me.numimmcpt.MaxLength = 0
        Me.numimmcpt.Name = "numimmcpt"
        Me.numimmcpt.ReadOnly = True
        Me.numimmcpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numimmcpt.Size = New System.Drawing.Size(317, 22)
        Me.numimmcpt.TabIndex = 15
        '
        'libcomccpt
        '
        Me.libcomccpt.AcceptsReturn = True
        Me.libcomccpt.BackColor = System.Drawing.SystemColors.Window
        Me.libcomccpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libcomccpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libcomccpt.Location = New System.Drawing.Point(203, 164)
        Me.libcomccpt.Margin = New System.Windows.Forms.Padding(4)
        Me.libcomccpt.MaxLength = 0
        Me.libcomccpt.Name = "libcomccpt"
        Me.libcomccpt.ReadOnly = True
        Me.libcomccpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libcomccpt.Size = New System.Drawing.Size(317, 22)
        Me.libcomccpt.TabIndex = 14
        '
        'codpostcpt
        '
        Me.codpostcpt.AcceptsReturn = True
        Me.codpostcpt.BackColor = System.Drawing.SystemColors.Window
        Me.codpostcpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codpostcpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codpostcpt.Location = New System.Drawing.Point(203, 192)
        Me.codpostcpt.Margin = New System.Windows.Forms.Padding(4)
        Me.codpostcpt.MaxLength = 0
        Me.codpostcpt.Name = "codpostcpt"
        Me.codpostcpt.ReadOnly = True
        Me.codpostcpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codpostcpt.Size = New System.Drawing.Size(72, 22)
        Me.codpostcpt.TabIndex = 13
        '
        'burdistri
        '
        Me.burdistri.AcceptsReturn = True
        Me.burdistri.BackColor = System.Drawing.SystemColors.Window
        Me.burdistri.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.burdistri.ForeColor = System.Drawing.SystemColors.WindowText
        Me.burdistri.Location = New System.Drawing.Point(279, 192)
        Me.burdistri.Margin = New System.Windows.Forms.Padding(4)
        Me.burdistri.MaxLength = 0
        Me.burdistri.Name = "burdistri"
        Me.burdistri.ReadOnly = True
        Me.burdistri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.burdistri.Size = New System.Drawing.Size(241, 22)
        Me.burdistri.TabIndex = 12
        '
        'degmug
        '
        Me.degmug.AcceptsReturn = True
        Me.degmug.BackColor = System.Drawing.SystemColors.Window
        Me.degmug.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.degmug.ForeColor = System.Drawing.SystemColors.WindowText
        Me.degmug.Location = New System.Drawing.Point(821, 551)
        Me.degmug.Margin = New System.Windows.Forms.Padding(4)
        Me.degmug.MaxLength = 0
        Me.degmug.Name = "degmug"
        Me.degmug.ReadOnly = True
        Me.degmug.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.degmug.Size = New System.Drawing.Size(119, 22)
        Me.degmug.TabIndex = 11
        Me.degmug.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.degmug.Visible = False
        '
        'nomprop1
        '
        Me.nomprop1.AcceptsReturn = True
        Me.nomprop1.BackColor = System.Drawing.SystemColors.Window
        Me.nomprop1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nomprop1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nomprop1.Location = New System.Drawing.Point(527, 49)
        Me.nomprop1.Margin = New System.Windows.Forms.Padding(4)
        Me.nomprop1.MaxLength = 0
        Me.nomprop1.Name = "nomprop1"
        Me.nomprop1.ReadOnly = True
        Me.nomprop1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomprop1.Size = New System.Drawing.Size(313, 22)
        Me.nomprop1.TabIndex = 10
        '
        'ccodir
        '
        Me.ccodir.AcceptsReturn = True
        Me.ccodir.BackColor = System.Drawing.SystemColors.Window
        Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodir.Location = New System.Drawing.Point(240, 252)
        Me.ccodir.Margin = New System.Windows.Forms.Padding(4)
        Me.ccodir.MaximumSize = New System.Drawing.Size(27, 25)
        Me.ccodir.MaxLength = 0
        Me.ccodir.Name = "ccodir"
        Me.ccodir.ReadOnly = True
        Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodir.Size = New System.Drawing.Size(27, 22)
        Me.ccodir.TabIndex = 9
        '
        'ccodep
        '
        Me.ccodep.AcceptsReturn = True
        Me.ccodep.BackColor = System.Drawing.SystemColors.Window
        Me.ccodep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodep.Location = New System.Drawing.Point(203, 252)
        Me.ccodep.Margin = New System.Windows.Forms.Padding(4)
        Me.ccodep.MaximumSize = New System.Drawing.Size(35, 25)
        Me.ccodep.MaxLength = 0
        Me.ccodep.Name = "ccodep"
        Me.ccodep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodep.Size = New System.Drawing.Size(35, 22)
        Me.ccodep.TabIndex = 8
        Me.ccodep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccocom
        '
        Me.ccocom.AcceptsReturn = True
        Me.ccocom.BackColor = System.Drawing.SystemColors.Window
        Me.ccocom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocom.Location = New System.Drawing.Point(278, 252)
        Me.ccocom.Margin = New System.Windows.Forms.Padding(4)
        Me.ccocom.MaximumSize = New System.Drawing.Size(75, 25)
        Me.ccocom.MaxLength = 0
        Me.ccocom.Name = "ccocom"
        Me.ccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocom.Size = New System.Drawing.Size(55, 22)
        Me.ccocom.TabIndex = 7
        Me.ccocom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'libcom
        '
        Me.libcom.AcceptsReturn = True
        Me.libcom.BackColor = System.Drawing.SystemColors.Window
        Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libcom.Location = New System.Drawing.Point(347, 252)
        Me.libcom.Margin = New System.Windows.Forms.Padding(4)
        Me.libcom.MaximumSize = New System.Drawing.Size(330, 25)
        Me.libcom.MaxLength = 0
        Me.libcom.Name = "libcom"
        Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libcom.Size = New System.Drawing.Size(280, 22)
        Me.libcom.TabIndex = 6
        '
        'AnneeTrait
        '
        Me.AnneeTrait.AcceptsReturn = True
        Me.AnneeTrait.BackColor = System.Drawing.SystemColors.Window
        Me.AnneeTrait.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AnneeTrait.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AnneeTrait.Location = New System.Drawing.Point(203, 366)
        Me.AnneeTrait.Margin = New System.Windows.Forms.Padding(4)
        Me.AnneeTrait.MaxLength = 0
        Me.AnneeTrait.Name = "AnneeTrait"
        Me.AnneeTrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AnneeTrait.Size = New System.Drawing.Size(157, 22)
        Me.AnneeTrait.TabIndex = 5
        Me.AnneeTrait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccoriv
        '
        Me.ccoriv.AcceptsReturn = True
        Me.ccoriv.BackColor = System.Drawing.SystemColors.Window
        Me.ccoriv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoriv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoriv.Location = New System.Drawing.Point(719, 281)
        Me.ccoriv.Margin = New System.Windows.Forms.Padding(4)
        Me.ccoriv.MaximumSize = New System.Drawing.Size(150, 25)
        Me.ccoriv.MaxLength = 0
        Me.ccoriv.Name = "ccoriv"
        Me.ccoriv.ReadOnly = True
        Me.ccoriv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoriv.Size = New System.Drawing.Size(120, 22)
        Me.ccoriv.TabIndex = 4
        '
        'totcotisbrute
        '
        Me.totcotisbrute.AcceptsReturn = True
        Me.totcotisbrute.BackColor = System.Drawing.SystemColors.Window
        Me.totcotisbrute.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcotisbrute.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcotisbrute.Location = New System.Drawing.Point(203, 396)
        Me.totcotisbrute.Margin = New System.Windows.Forms.Padding(4)
        Me.totcotisbrute.MaxLength = 0
        Me.totcotisbrute.Name = "totcotisbrute"
        Me.totcotisbrute.ReadOnly = True
        Me.totcotisbrute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcotisbrute.Size = New System.Drawing.Size(117, 22)
        Me.totcotisbrute.TabIndex = 3
        Me.totcotisbrute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mtfrais
        '
        Me.mtfrais.AcceptsReturn = True
        Me.mtfrais.BackColor = System.Drawing.SystemColors.Window
        Me.mtfrais.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mtfrais.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mtfrais.Location = New System.Drawing.Point(203, 426)
        Me.mtfrais.Margin = New System.Windows.Forms.Padding(4)
        Me.mtfrais.MaxLength = 0
        Me.mtfrais.Name = "mtfrais"
        Me.mtfrais.ReadOnly = True
        Me.mtfrais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mtfrais.Size = New System.Drawing.Size(117, 22)
        Me.mtfrais.TabIndex = 2
        Me.mtfrais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'codrolcode
        '
        Me.codrolcode.AcceptsReturn = True
        Me.codrolcode.BackColor = System.Drawing.SystemColors.Window
        Me.codrolcode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codrolcode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codrolcode.Location = New System.Drawing.Point(973, 460)
        Me.codrolcode.Margin = New System.Windows.Forms.Padding(4)
        Me.codrolcode.MaxLength = 0
        Me.codrolcode.Name = "codrolcode"
        Me.codrolcode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codrolcode.Size = New System.Drawing.Size(117, 22)
        Me.codrolcode.TabIndex = 1
        Me.codrolcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'plafth
        '
        Me.plafth.AcceptsReturn = True
        Me.plafth.BackColor = System.Drawing.SystemColors.Window
        Me.plafth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.plafth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.plafth.Location = New System.Drawing.Point(825, 583)
        Me.plafth.Margin = New System.Windows.Forms.Padding(4)
        Me.plafth.MaxLength = 0
        Me.plafth.Name = "plafth"
        Me.plafth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.plafth.Size = New System.Drawing.Size(119, 22)
        Me.plafth.TabIndex = 0
        Me.plafth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.plafth.Visible = False
        '
        '_lbl_mntdegref_7
        '
        Me._lbl_mntdegref_7.BackColor = System.Drawing.Color.Transparent
        Me._lbl_mntdegref_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._lbl_mntdegref_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_mntdegref_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_mntdegref.SetIndex(Me._lbl_mntdegref_7, CType(7, Short))
        Me._lbl_mntdegref_7.Location = New System.Drawing.Point(0, 709)
        Me._lbl_mntdegref_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_mntdegref_7.Name = "_lbl_mntdegref_7"
        Me._lbl_mntdegref_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_mntdegref_7.Size = New System.Drawing.Size(282, 29)
        Me._lbl_mntdegref_7.TabIndex = 96
        Me._lbl_mntdegref_7.Text = "Dég Réforme TH"
        Me._lbl_mntdegref_7.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(1024, 650)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(113, 77)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "Code origine GEMAPI"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label13.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(1024, 571)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(113, 77)
        Me.Label12.TabIndex = 87
        Me.Label12.Text = "Code origine THLV"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(661, 679)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(293, 25)
        Me.Label10.TabIndex = 85
        Me.Label10.Text = "nom gestionnaire ancien nomprop"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(661, 620)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(186, 25)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Indicateurs indivisaires"
        '
        'label11
        '
        Me.label11.BackColor = System.Drawing.Color.Transparent
        Me.label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.label11.Location = New System.Drawing.Point(609, 335)
        Me.label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.label11.Name = "label11"
        Me.label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label11.Size = New System.Drawing.Size(108, 29)
        Me.label11.TabIndex = 51
        Me.label11.Text = "Régime Tax"
        '
        'lbl_numspi1
        '
        Me.lbl_numspi1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_numspi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_numspi1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_numspi1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_numspi1.Location = New System.Drawing.Point(5, 219)
        Me.lbl_numspi1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_numspi1.Name = "lbl_numspi1"
        Me.lbl_numspi1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_numspi1.Size = New System.Drawing.Size(195, 30)
        Me.lbl_numspi1.TabIndex = 76
        Me.lbl_numspi1.Text = "N° SPI"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(609, 279)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(108, 28)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Rivoli"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(975, 434)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(90, 25)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "Code rôle"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(980, 353)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(179, 27)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "mnt Dégrèv ou plaf"
        '
        'lbl_numfact
        '
        Me.lbl_numfact.BackColor = System.Drawing.Color.Transparent
        Me.lbl_numfact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_numfact.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_numfact.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_numfact.Location = New System.Drawing.Point(361, 335)
        Me.lbl_numfact.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_numfact.Name = "lbl_numfact"
        Me.lbl_numfact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_numfact.Size = New System.Drawing.Size(105, 29)
        Me.lbl_numfact.TabIndex = 61
        Me.lbl_numfact.Text = " N° facture"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(4, 0)
        Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(849, 22)
        Me.lblTitre.TabIndex = 54
        Me.lblTitre.Text = "REDEVABLE(S)"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblifp
        '
        Me.lblifp.BackColor = System.Drawing.Color.Transparent
        Me.lblifp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblifp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblifp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblifp.Location = New System.Drawing.Point(609, 250)
        Me.lblifp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblifp.Name = "lblifp"
        Me.lblifp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblifp.Size = New System.Drawing.Size(108, 29)
        Me.lblifp.TabIndex = 53
        Me.lblifp.Text = "Code IFP"
        '
        'lblnumtax
        '
        Me.lblnumtax.BackColor = System.Drawing.Color.Transparent
        Me.lblnumtax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblnumtax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblnumtax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblnumtax.Location = New System.Drawing.Point(987, 229)
        Me.lblnumtax.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnumtax.Name = "lblnumtax"
        Me.lblnumtax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnumtax.Size = New System.Drawing.Size(107, 29)
        Me.lblnumtax.TabIndex = 52
        Me.lblnumtax.Text = "N° taxation"
        '
        'lblcotisinfdouz
        '
        Me.lblcotisinfdouz.BackColor = System.Drawing.Color.Transparent
        Me.lblcotisinfdouz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcotisinfdouz.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcotisinfdouz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblcotisinfdouz.Location = New System.Drawing.Point(607, 423)
        Me.lblcotisinfdouz.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcotisinfdouz.Name = "lblcotisinfdouz"
        Me.lblcotisinfdouz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcotisinfdouz.Size = New System.Drawing.Size(108, 30)
        Me.lblcotisinfdouz.TabIndex = 49
        Me.lblcotisinfdouz.Text = "Non valeur"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(524, 22)
        Me._Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(318, 26)
        Me._Label1_2.TabIndex = 45
        Me._Label1_2.Text = "Propriétaire"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(5, 48)
        Me._Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(195, 55)
        Me._Label1_3.TabIndex = 44
        Me._Label1_3.Text = "Désignation"
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(5, 279)
        Me._Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(195, 28)
        Me._Label1_10.TabIndex = 41
        Me._Label1_10.Text = "Adresse de taxation"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(609, 306)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(108, 29)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "N° rôle"
        '
        '_Label1_17
        '
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(0, 679)
        Me._Label1_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(321, 29)
        Me._Label1_17.TabIndex = 34
        Me._Label1_17.Text = "Prél. Base élevée"
        Me._Label1_17.Visible = False
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(5, 101)
        Me._Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(195, 119)
        Me._Label1_4.TabIndex = 43
        Me._Label1_4.Text = "Adresse envoi"
        '
        'lbl_numfip
        '
        Me.lbl_numfip.BackColor = System.Drawing.Color.Transparent
        Me.lbl_numfip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_numfip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_numfip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_numfip.Location = New System.Drawing.Point(5, 335)
        Me.lbl_numfip.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_numfip.Name = "lbl_numfip"
        Me.lbl_numfip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_numfip.Size = New System.Drawing.Size(195, 29)
        Me.lbl_numfip.TabIndex = 39
        Me.lbl_numfip.Text = "FIP"
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(361, 306)
        Me._Label1_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(105, 29)
        Me._Label1_15.TabIndex = 36
        Me._Label1_15.Text = " Trésorerie"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.Transparent
        Me._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(361, 306)
        Me._Label3_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(105, 56)
        Me._Label3_1.TabIndex = 73
        '
        'lblsompay
        '
        Me.lblsompay.BackColor = System.Drawing.Color.Transparent
        Me.lblsompay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsompay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblsompay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblsompay.Location = New System.Drawing.Point(607, 393)
        Me.lblsompay.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblsompay.Name = "lblsompay"
        Me.lblsompay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblsompay.Size = New System.Drawing.Size(108, 31)
        Me.lblsompay.TabIndex = 50
        Me.lblsompay.Text = "Montant impôt"
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(5, 363)
        Me._Label1_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(195, 29)
        Me._Label1_13.TabIndex = 38
        Me._Label1_13.Text = "Année imposition"
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(5, 306)
        Me._Label1_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(195, 29)
        Me._Label1_11.TabIndex = 40
        Me._Label1_11.Text = "Service DGFiP : SIP"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(5, 22)
        Me._Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(195, 26)
        Me._Label1_0.TabIndex = 47
        Me._Label1_0.Text = "REDEVABLES"
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(5, 250)
        Me._Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(195, 29)
        Me._Label1_9.TabIndex = 42
        Me._Label1_9.Text = "Direction - Commune"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.Transparent
        Me._Label3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(5, 250)
        Me._Label3_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(194, 142)
        Me._Label3_4.TabIndex = 55
        '
        'lbl_coddegref
        '
        Me.lbl_coddegref.BackColor = System.Drawing.Color.Transparent
        Me.lbl_coddegref.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_coddegref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_coddegref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_coddegref.Location = New System.Drawing.Point(379, 598)
        Me.lbl_coddegref.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_coddegref.Name = "lbl_coddegref"
        Me.lbl_coddegref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_coddegref.Size = New System.Drawing.Size(282, 29)
        Me.lbl_coddegref.TabIndex = 93
        Me.lbl_coddegref.Text = "Code Exo Réf TH"
        Me.lbl_coddegref.Visible = False
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(875, 138)
        Me._Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(282, 30)
        Me._Label1_5.TabIndex = 80
        Me._Label1_5.Text = "Prél. 1,5% rés. sec."
        Me._Label1_5.Visible = False
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.Transparent
        Me._Label3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(325, 393)
        Me._Label3_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(155, 31)
        Me._Label3_6.TabIndex = 29
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.Transparent
        Me._Label1_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(5, 423)
        Me._Label1_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(195, 30)
        Me._Label1_18.TabIndex = 33
        Me._Label1_18.Text = "Total frais"
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(5, 393)
        Me._Label1_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(195, 31)
        Me._Label1_16.TabIndex = 35
        Me._Label1_16.Text = "Total cotisations brutes"
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.Transparent
        Me._Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(5, 394)
        Me._Label3_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(194, 56)
        Me._Label3_5.TabIndex = 32
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(200, 48)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(325, 55)
        Me.Label15.TabIndex = 101
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(524, 48)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(318, 172)
        Me.Label16.TabIndex = 102
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Label1_1.Location = New System.Drawing.Point(200, 22)
        Me._Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(325, 26)
        Me._Label1_1.TabIndex = 46
        Me._Label1_1.Text = "Redevable"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(200, 219)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(325, 30)
        Me.Label17.TabIndex = 103
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(524, 219)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(318, 30)
        Me.Label18.TabIndex = 104
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(200, 250)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(410, 29)
        Me.Label19.TabIndex = 105
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(717, 250)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(125, 29)
        Me.Label20.TabIndex = 106
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(200, 306)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(162, 28)
        Me.Label22.TabIndex = 108
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(717, 279)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(124, 28)
        Me.Label23.TabIndex = 109
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label24.Location = New System.Drawing.Point(465, 306)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(145, 28)
        Me.Label24.TabIndex = 110
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(717, 335)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(125, 29)
        Me.Label25.TabIndex = 111
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(200, 335)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(162, 29)
        Me.Label27.TabIndex = 113
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(465, 335)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(145, 29)
        Me.Label28.TabIndex = 114
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(200, 423)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(126, 30)
        Me.Label29.TabIndex = 116
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(714, 393)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(128, 31)
        Me.Label30.TabIndex = 117
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(714, 453)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(128, 29)
        Me.Label31.TabIndex = 118
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(714, 423)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(128, 30)
        Me.Label32.TabIndex = 119
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(200, 279)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(410, 28)
        Me.Label21.TabIndex = 107
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(717, 306)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(125, 28)
        Me.Label33.TabIndex = 120
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(200, 363)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(642, 29)
        Me.Label34.TabIndex = 121
        '
        'frmRedevableTH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1169, 746)
        Me.Controls.Add(Me.mntdegrefth)
        Me.Controls.Add(Me.inclissageref)
        Me.Controls.Add(Me.codexoref)
        Me.Controls.Add(Me.mntdegref)
        Me.Controls.Add(Me.codk3)
        Me.Controls.Add(Me.libgemapi)
        Me.Controls.Add(Me.nomprop3)
        Me.Controls.Add(Me.frm_thlv)
        Me.Controls.Add(Me.codorigthlv)
        Me.Controls.Add(Me.indicdebit)
        Me.Controls.Add(Me.nomprop)
        Me.Controls.Add(Me.nomprop2)
        Me.Controls.Add(Me.totprelev15)
        Me.Controls.Add(Me.NumSpi1)
        Me.Controls.Add(Me.NumSpi2)
        Me.Controls.Add(Me.codrol)
        Me.Controls.Add(Me.mntdegrev)
        Me.Controls.Add(Me.ERA)
        Me.Controls.Add(Me.codtax)
        Me.Controls.Add(Me.totpers)
        Me.Controls.Add(Me.numfact)
        Me.Controls.Add(Me.numfip)
        Me.Controls.Add(Me.libvoie)
        Me.Controls.Add(Me.btq)
        Me.Controls.Add(Me.numimm)
        Me.Controls.Add(Me.ifp)
        Me.Controls.Add(Me.numtax)
        Me.Controls.Add(Me.numrole)
        Me.Controls.Add(Me.ctresor)
        Me.Controls.Add(Me.ccdif)
        Me.Controls.Add(Me.csect)
        Me.Controls.Add(Me.mtpayer)
        Me.Controls.Add(Me.mtinf12)
        Me.Controls.Add(Me.totprelev)
        Me.Controls.Add(Me.nomcpt)
        Me.Controls.Add(Me.nomsuitecpt)
        Me.Controls.Add(Me.compadrcpt)
        Me.Controls.Add(Me.numimmcpt)
        Me.Controls.Add(Me.libcomccpt)
        Me.Controls.Add(Me.codpostcpt)
        Me.Controls.Add(Me.burdistri)
        Me.Controls.Add(Me.degmug)
        Me.Controls.Add(Me.nomprop1)
        Me.Controls.Add(Me.ccodir)
        Me.Controls.Add(Me.ccodep)
        Me.Controls.Add(Me.ccocom)
        Me.Controls.Add(Me.libcom)
        Me.Controls.Add(Me.AnneeTrait)
        Me.Controls.Add(Me.ccoriv)
        Me.Controls.Add(Me.totcotisbrute)
        Me.Controls.Add(Me.mtfrais)
        Me.Controls.Add(Me.codrolcode)
        Me.Controls.Add(Me.plafth)
        Me.Controls.Add(Me.lbl_mntdegrefth)
        Me.Controls.Add(Me._lbl_mntdegref_7)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.lbl_numspi1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.lbl_numfact)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.lblifp)
        Me.Controls.Add(Me.lblnumtax)
        Me.Controls.Add(Me.lblcotisinfdouz)
        Me.Controls.Add(Me.lbl_mntdegrev)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me.lblcotisjacl)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me.lbl_numfip)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me.lblsompay)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me.lblcotisjaetat)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl_coddegref)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label3_6)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label3_5)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label33)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmRedevableTH"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.frm_thlv.ResumeLayout(False)
        Me.frm_thlv.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_mntdegref, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
End Class
