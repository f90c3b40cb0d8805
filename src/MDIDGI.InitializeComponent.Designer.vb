Partial Class MDIDGI
    Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIDGI))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me._CommandBar_5 = New System.Windows.Forms.Button
		Me._CommandBar_3 = New System.Windows.Forms.Button
		Me.cmdRechSuiv = New System.Windows.Forms.Button
		Me.cmdRechPrec = New System.Windows.Forms.Button
		Me._CommandBar_2 = New System.Windows.Forms.Button
		Me.BOND = New System.Windows.Forms.TextBox
		Me.HCNT = New System.Windows.Forms.TextBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me._CommandBar_6 = New System.Windows.Forms.Button
		Me._CommandBar_4 = New System.Windows.Forms.Button
		Me._CommandBar_0 = New System.Windows.Forms.Button
		Me._CommandBar_1 = New System.Windows.Forms.Button
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuApropos = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuInterneSolmeVan = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.mnuInterneDGFiP = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.mnuService = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuVille = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuColloc = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuDepart = New System.Windows.Forms.ToolStripMenuItem
		Me.mnuRegion = New System.Windows.Forms.ToolStripMenuItem
		Me.mnu60346035 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnu6034 = New System.Windows.Forms.ToolStripMenuItem
		Me.mnu6035 = New System.Windows.Forms.ToolStripMenuItem
		Me.Picture5 = New System.Windows.Forms.Panel
		Me.lblInfo = New System.Windows.Forms.Label
		Me.pctHisto = New System.Windows.Forms.Panel
		Me._cmdRechPlus_3 = New System.Windows.Forms.Button
		Me._cmdRechPlus_2 = New System.Windows.Forms.Button
		Me._cmdRechPlus_1 = New System.Windows.Forms.Button
		Me._cmdRechPlus_0 = New System.Windows.Forms.Button
		Me.lblRech = New System.Windows.Forms.Label
		Me.pctNavig = New System.Windows.Forms.Panel
		Me.entitePEV = New ZalmeTra.ctlEntite
		Me.entiteTFCommuneAgregat = New ZalmeTra.ctlEntite
		Me.entiteIRPage7 = New ZalmeTra.ctlEntite
		Me.entiteIRPage6 = New ZalmeTra.ctlEntite
		Me.entiteTFCommune = New ZalmeTra.ctlEntite
		Me.entiteTFBati = New ZalmeTra.ctlEntite
		Me.entiteTFNonbati = New ZalmeTra.ctlEntite
		Me.entiteTFRedevable = New ZalmeTra.ctlEntite
		Me.entiteVoie = New ZalmeTra.ctlEntite
		Me.entiteLot = New ZalmeTra.ctlEntite
		Me.entitePDL = New ZalmeTra.ctlEntite
		Me.entiteProp = New ZalmeTra.ctlEntite
		Me.entiteDep = New ZalmeTra.ctlEntite
		Me.entiteDNH = New ZalmeTra.ctlEntite
		Me.entiteDHA = New ZalmeTra.ctlEntite
		Me.entiteImpPEV = New ZalmeTra.ctlEntite
		Me.entiteExoPEV = New ZalmeTra.ctlEntite
		Me.entiteBati = New ZalmeTra.ctlEntite
		Me.entiteImpSUF = New ZalmeTra.ctlEntite
		Me.entiteParc = New ZalmeTra.ctlEntite
		Me.entiteTHCommune = New ZalmeTra.ctlEntite
		Me.entiteTHDetail = New ZalmeTra.ctlEntite
		Me.entiteTHRedevable = New ZalmeTra.ctlEntite
		Me.entiteTPContribuable = New ZalmeTra.ctlEntite
		Me.entiteTPCommune = New ZalmeTra.ctlEntite
		Me.entiteTPCotis = New ZalmeTra.ctlEntite
		Me.entiteTPBases = New ZalmeTra.ctlEntite
		Me.entitePUBRedevable = New ZalmeTra.ctlEntite
		Me.entiteIRRedevable = New ZalmeTra.ctlEntite
		Me.entiteIRPage2 = New ZalmeTra.ctlEntite
		Me.entiteIRPage3 = New ZalmeTra.ctlEntite
		Me.entiteIRPage4 = New ZalmeTra.ctlEntite
		Me.entiteTHCommuneAgregat = New ZalmeTra.ctlEntite
		Me.entiteTHoccupants = New ZalmeTra.ctlEntite
		Me.entiteTPCommuneAgregat = New ZalmeTra.ctlEntite
		Me.entiteTHDetailTHLV = New ZalmeTra.ctlEntite
		Me.entiteIRPage9 = New ZalmeTra.ctlEntite
		Me.entiteIRPage8 = New ZalmeTra.ctlEntite
		Me.entiteIRPage1 = New ZalmeTra.ctlEntite
		Me.entiteIRPage5 = New ZalmeTra.ctlEntite
		Me.entiteExoSUF = New ZalmeTra.ctlEntite
		Me.entiteSUF = New ZalmeTra.ctlEntite
		Me.entiteTHAbattements = New ZalmeTra.ctlEntite
		Me.entiteTPCotisIFER = New ZalmeTra.ctlEntite
		Me.entiteTPCotisIFERH = New ZalmeTra.ctlEntite
		Me.entiteTHAbattementsReforme = New ZalmeTra.ctlEntite
		Me.pctTop = New System.Windows.Forms.Panel
		Me.tbRech = New System.Windows.Forms.TabControl
		Me.TabEntiteProp = New System.Windows.Forms.TabPage
		Me.TabEntiteBati = New System.Windows.Forms.TabPage
		Me.TabEntitePDL = New System.Windows.Forms.TabPage
		Me.TabEntiteParc = New System.Windows.Forms.TabPage
		Me.TabEntiteVoie = New System.Windows.Forms.TabPage
		Me.TabEntiteTFRedevable = New System.Windows.Forms.TabPage
		Me.TabEntiteTHRedevable = New System.Windows.Forms.TabPage
		Me.TabEntiteTPContribuable = New System.Windows.Forms.TabPage
		Me.TabEntitePUBRedevable = New System.Windows.Forms.TabPage
		Me.TabEntiteIRRedevable = New System.Windows.Forms.TabPage
		Me.TabEntiteTEST = New System.Windows.Forms.TabPage
		Me.Label1 = New System.Windows.Forms.Label
		Me.Picture7 = New System.Windows.Forms.PictureBox
		Me.Picture4 = New System.Windows.Forms.PictureBox
		Me.pctRech = New System.Windows.Forms.Panel
		Me.ComboVille = New System.Windows.Forms.ComboBox
		Me.ComboInsee = New System.Windows.Forms.ComboBox
		Me.Frame1 = New System.Windows.Forms.Panel
		Me.frmRechentiteTH = New System.Windows.Forms.Panel
		Me.ComboCodRol = New System.Windows.Forms.ComboBox
		Me.ComboRegime = New System.Windows.Forms.ComboBox
		Me.THNumSPI = New System.Windows.Forms.TextBox
		Me.THnumimm = New System.Windows.Forms.TextBox
		Me.THbtq = New System.Windows.Forms.TextBox
		Me.THadresse = New System.Windows.Forms.ComboBox
		Me.THccoriv = New System.Windows.Forms.TextBox
		Me.THRedevable = New System.Windows.Forms.TextBox
		Me.THnumfip = New System.Windows.Forms.TextBox
		Me.THnumfact = New System.Windows.Forms.TextBox
		Me.THinvar = New System.Windows.Forms.TextBox
		Me.THccdif = New System.Windows.Forms.TextBox
		Me.THsect = New System.Windows.Forms.TextBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.lbl_THnumspi = New System.Windows.Forms.Label
		Me._Label2_45 = New System.Windows.Forms.Label
		Me._Label2_44 = New System.Windows.Forms.Label
		Me._Label2_43 = New System.Windows.Forms.Label
		Me._Label2_42 = New System.Windows.Forms.Label
		Me._Label2_32 = New System.Windows.Forms.Label
		Me._lbl_THRedevable_28 = New System.Windows.Forms.Label
		Me.lbl_THnumfip = New System.Windows.Forms.Label
		Me.lbl_THnumfact = New System.Windows.Forms.Label
		Me.lbl_THinvar = New System.Windows.Forms.Label
		Me._Label2_21 = New System.Windows.Forms.Label
		Me.lbl_THccdif = New System.Windows.Forms.Label
		Me.lbl_THsect = New System.Windows.Forms.Label
		Me.frmRechentiteTF = New System.Windows.Forms.Panel
		Me.TFccoriv = New System.Windows.Forms.TextBox
		Me.TFadrtaxation = New System.Windows.Forms.ComboBox
		Me.TFbtq = New System.Windows.Forms.TextBox
		Me.TFnumimm = New System.Windows.Forms.TextBox
		Me.TFNumSPI = New System.Windows.Forms.TextBox
		Me.TFcsect = New System.Windows.Forms.TextBox
		Me.TFccdif = New System.Windows.Forms.TextBox
		Me.TFdebmajic = New System.Windows.Forms.TextBox
		Me.TFnumfact = New System.Windows.Forms.TextBox
		Me.TFdnupro = New System.Windows.Forms.TextBox
		Me.TFDebiteur = New System.Windows.Forms.TextBox
		Me._Label2_41 = New System.Windows.Forms.Label
		Me._Label2_40 = New System.Windows.Forms.Label
		Me._Label2_38 = New System.Windows.Forms.Label
		Me.lbl_TFnumSpi = New System.Windows.Forms.Label
		Me.lbl_TFcsect = New System.Windows.Forms.Label
		Me.lbl_TFccdif = New System.Windows.Forms.Label
		Me._Label2_22 = New System.Windows.Forms.Label
		Me.lbl_TFdebmajic = New System.Windows.Forms.Label
		Me.lbl_TFnumfact = New System.Windows.Forms.Label
		Me._Label2_24 = New System.Windows.Forms.Label
		Me.lbl_Tfdnupro = New System.Windows.Forms.Label
		Me._Label2_20 = New System.Windows.Forms.Label
		Me._Label2_23 = New System.Windows.Forms.Label
		Me.frmRechentiteIR = New System.Windows.Forms.Panel
		Me.IRCdi = New System.Windows.Forms.ComboBox
		Me.IRLibVoie = New System.Windows.Forms.ComboBox
		Me.IRPrenom = New System.Windows.Forms.TextBox
		Me.IRnsco = New System.Windows.Forms.TextBox
		Me.IRNumVoie = New System.Windows.Forms.TextBox
		Me.IRRedevable = New System.Windows.Forms.TextBox
		Me.IRbtq = New System.Windows.Forms.TextBox
		Me.IRCodeVoie = New System.Windows.Forms.TextBox
		Me.IRCommune = New System.Windows.Forms.ComboBox
		Me.lbl_IRPrenom = New System.Windows.Forms.Label
		Me.lbl_IRCdi = New System.Windows.Forms.Label
		Me.lbl_IRnsco = New System.Windows.Forms.Label
		Me.lbl_IRLibVoie = New System.Windows.Forms.Label
		Me.lbl_IRNumVoie = New System.Windows.Forms.Label
		Me.lbl_IRCommune = New System.Windows.Forms.Label
		Me.lbl_IRRedevable = New System.Windows.Forms.Label
		Me.lbl_IRbtq = New System.Windows.Forms.Label
		Me.lbl_IRCodeVoie = New System.Windows.Forms.Label
		Me.frmRechentitePub = New System.Windows.Forms.Panel
		Me.PUBLibVoie = New System.Windows.Forms.ComboBox
		Me.PUBprenom = New System.Windows.Forms.TextBox
		Me.PUBCommune = New System.Windows.Forms.TextBox
		Me.PUBCodVoie = New System.Windows.Forms.TextBox
		Me.PUBbtq = New System.Windows.Forms.TextBox
		Me.PUBRedevable = New System.Windows.Forms.TextBox
		Me.PUBNumVoie = New System.Windows.Forms.TextBox
		Me._Label2_50 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me._Label2_39 = New System.Windows.Forms.Label
		Me._Label2_37 = New System.Windows.Forms.Label
		Me._Label2_36 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.frmRechentiteParc = New System.Windows.Forms.Panel
		Me.ParcDNUPLA = New System.Windows.Forms.TextBox
		Me.ParcCCOPRE = New System.Windows.Forms.TextBox
		Me.ParcDNUPRO = New System.Windows.Forms.TextBox
		Me.ParcCCORIV = New System.Windows.Forms.TextBox
		Me.ParcCCOSEC = New System.Windows.Forms.TextBox
		Me.ParcLibVoie = New System.Windows.Forms.ComboBox
		Me._Label2_31 = New System.Windows.Forms.Label
		Me._Label2_15 = New System.Windows.Forms.Label
		Me._Label2_14 = New System.Windows.Forms.Label
		Me._Label2_13 = New System.Windows.Forms.Label
		Me.LabelParcLibVoie = New System.Windows.Forms.Label
		Me._Label2_12 = New System.Windows.Forms.Label
		Me.frmRechentitePDL = New System.Windows.Forms.Panel
		Me.PDLCCOSEC = New System.Windows.Forms.TextBox
		Me.PDLdnupdl = New System.Windows.Forms.TextBox
		Me.PDLDNUPRO = New System.Windows.Forms.TextBox
		Me.PDLCCOPRE = New System.Windows.Forms.TextBox
		Me.PDLDNUPLA = New System.Windows.Forms.TextBox
		Me._Label2_29 = New System.Windows.Forms.Label
		Me._Label2_11 = New System.Windows.Forms.Label
		Me._Label2_10 = New System.Windows.Forms.Label
		Me._Label2_9 = New System.Windows.Forms.Label
		Me._Label2_8 = New System.Windows.Forms.Label
		Me.frmRechentiteVoie = New System.Windows.Forms.Panel
		Me.VoieLibelle = New System.Windows.Forms.ComboBox
		Me.VoiePrefixe = New System.Windows.Forms.ComboBox
		Me.voieCCOVOI = New System.Windows.Forms.ComboBox
		Me.voieCCORIV = New System.Windows.Forms.ComboBox
		Me.Voiedindic = New System.Windows.Forms.TextBox
		Me.Voiednvoiri = New System.Windows.Forms.TextBox
		Me._Label2_51 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me._Label2_30 = New System.Windows.Forms.Label
		Me._Label2_19 = New System.Windows.Forms.Label
		Me._Label2_18 = New System.Windows.Forms.Label
		Me._Label2_16 = New System.Windows.Forms.Label
		Me._Label2_17 = New System.Windows.Forms.Label
		Me.frmRechentiteTP = New System.Windows.Forms.Panel
		Me.TPccoriv = New System.Windows.Forms.TextBox
		Me.TPadrtaxation = New System.Windows.Forms.ComboBox
		Me.TPbtq = New System.Windows.Forms.TextBox
		Me.TPnumimm = New System.Windows.Forms.TextBox
		Me.TPNic = New System.Windows.Forms.TextBox
		Me.TPnaf = New System.Windows.Forms.TextBox
		Me.TPcontribuable = New System.Windows.Forms.TextBox
		Me.TPsatp = New System.Windows.Forms.TextBox
		Me.TPactivite = New System.Windows.Forms.TextBox
		Me.TPfacture = New System.Windows.Forms.TextBox
		Me.TPsiret = New System.Windows.Forms.TextBox
		Me.TPcicb = New System.Windows.Forms.TextBox
		Me._Label2_49 = New System.Windows.Forms.Label
		Me._Label2_48 = New System.Windows.Forms.Label
		Me._Label2_47 = New System.Windows.Forms.Label
		Me._Label2_46 = New System.Windows.Forms.Label
		Me._Label2_35 = New System.Windows.Forms.Label
		Me._Label2_28 = New System.Windows.Forms.Label
		Me._Label2_34 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.lbl_TPfacture = New System.Windows.Forms.Label
		Me.lblTPsiret = New System.Windows.Forms.Label
		Me._Label2_26 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.lbl_TPNic = New System.Windows.Forms.Label
		Me._Label2_33 = New System.Windows.Forms.Label
		Me.frmRechentiteBati = New System.Windows.Forms.Panel
		Me.BatiInseeInvar = New System.Windows.Forms.TextBox
		Me.BatiDNUPLA = New System.Windows.Forms.TextBox
		Me.BatiDNUPRO = New System.Windows.Forms.TextBox
		Me.BatiInvar = New System.Windows.Forms.TextBox
		Me.BatiCCOSEC = New System.Windows.Forms.TextBox
		Me.BatiCCOPRE = New System.Windows.Forms.TextBox
		Me._Label2_25 = New System.Windows.Forms.Label
		Me._Label2_6 = New System.Windows.Forms.Label
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._Label2_7 = New System.Windows.Forms.Label
		Me.frmRechentiteProp = New System.Windows.Forms.Panel
		Me.PropDNUPER = New System.Windows.Forms.TextBox
		Me.PropDNUPRO = New System.Windows.Forms.TextBox
		Me.PropDNOMLP = New System.Windows.Forms.TextBox
		Me._Label2_27 = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.Picture1 = New System.Windows.Forms.PictureBox
		Me.pctCacher = New System.Windows.Forms.Panel
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.CommandBar = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.cmdRechPlus = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.lbl_THRedevable = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.MainMenu1.SuspendLayout()
		Me.Picture5.SuspendLayout()
		Me.pctHisto.SuspendLayout()
		Me.pctNavig.SuspendLayout()
		CType(Me.entitePEV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTFCommuneAgregat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTFCommune, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTFBati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTFNonbati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTFRedevable, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteVoie, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteLot, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entitePDL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteProp, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteDep, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteDNH, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteDHA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteImpPEV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteExoPEV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteBati, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteImpSUF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteParc, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHCommune, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHDetail, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHRedevable, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTPContribuable, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTPCommune, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTPCotis, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTPBases, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entitePUBRedevable, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRRedevable, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHCommuneAgregat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHoccupants, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTPCommuneAgregat, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHDetailTHLV, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteIRPage5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteExoSUF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteSUF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHAbattements, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTPCotisIFER, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTPCotisIFERH, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.entiteTHAbattementsReforme, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pctTop.SuspendLayout()
		Me.tbRech.SuspendLayout()
		CType(Me.Picture7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pctRech.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.frmRechentiteTH.SuspendLayout()
		Me.frmRechentiteTF.SuspendLayout()
		Me.frmRechentiteIR.SuspendLayout()
		Me.frmRechentitePub.SuspendLayout()
		Me.frmRechentiteParc.SuspendLayout()
		Me.frmRechentitePDL.SuspendLayout()
		Me.frmRechentiteVoie.SuspendLayout()
		Me.frmRechentiteTP.SuspendLayout()
		Me.frmRechentiteBati.SuspendLayout()
		Me.frmRechentiteProp.SuspendLayout()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CommandBar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdRechPlus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lbl_THRedevable, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_CommandBar_5
		'
		Me._CommandBar_5.BackColor = System.Drawing.SystemColors.Control
		Me._CommandBar_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._CommandBar_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._CommandBar_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._CommandBar_5.Image = CType(resources.GetObject("_CommandBar_5.Image"), System.Drawing.Image)
		Me.CommandBar.SetIndex(Me._CommandBar_5, CType(5, Short))
		Me._CommandBar_5.Location = New System.Drawing.Point(763, 1)
		Me._CommandBar_5.Name = "_CommandBar_5"
		Me._CommandBar_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CommandBar_5.Size = New System.Drawing.Size(22, 25)
		Me._CommandBar_5.TabIndex = 189
		Me._CommandBar_5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me._CommandBar_5, "A propos de VisuSolmeVan ...")
		Me._CommandBar_5.UseVisualStyleBackColor = False
		'
		'_CommandBar_3
		'
		Me._CommandBar_3.BackColor = System.Drawing.SystemColors.Control
		Me._CommandBar_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._CommandBar_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._CommandBar_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._CommandBar_3.Image = CType(resources.GetObject("_CommandBar_3.Image"), System.Drawing.Image)
		Me.CommandBar.SetIndex(Me._CommandBar_3, CType(3, Short))
		Me._CommandBar_3.Location = New System.Drawing.Point(729, 1)
		Me._CommandBar_3.Name = "_CommandBar_3"
		Me._CommandBar_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CommandBar_3.Size = New System.Drawing.Size(32, 25)
		Me._CommandBar_3.TabIndex = 107
		Me._CommandBar_3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me._CommandBar_3, "Aide")
		Me._CommandBar_3.UseVisualStyleBackColor = False
		'
		'cmdRechSuiv
		'
		Me.cmdRechSuiv.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRechSuiv.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRechSuiv.Enabled = False
		Me.cmdRechSuiv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdRechSuiv.Font = New System.Drawing.Font("Comic Sans MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRechSuiv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRechSuiv.Image = CType(resources.GetObject("cmdRechSuiv.Image"), System.Drawing.Image)
		Me.cmdRechSuiv.Location = New System.Drawing.Point(88, 0)
		Me.cmdRechSuiv.Name = "cmdRechSuiv"
		Me.cmdRechSuiv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRechSuiv.Size = New System.Drawing.Size(80, 26)
		Me.cmdRechSuiv.TabIndex = 30
		Me.cmdRechSuiv.Text = "&Suivant"
		Me.cmdRechSuiv.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.ToolTip1.SetToolTip(Me.cmdRechSuiv, "Recherche suivante")
		Me.cmdRechSuiv.UseVisualStyleBackColor = False
		'
		'cmdRechPrec
		'
		Me.cmdRechPrec.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRechPrec.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRechPrec.Enabled = False
		Me.cmdRechPrec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.cmdRechPrec.Font = New System.Drawing.Font("Comic Sans MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRechPrec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRechPrec.Image = CType(resources.GetObject("cmdRechPrec.Image"), System.Drawing.Image)
		Me.cmdRechPrec.Location = New System.Drawing.Point(1, 1)
		Me.cmdRechPrec.Name = "cmdRechPrec"
		Me.cmdRechPrec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRechPrec.Size = New System.Drawing.Size(80, 26)
		Me.cmdRechPrec.TabIndex = 29
		Me.cmdRechPrec.Text = "&Précédent"
		Me.cmdRechPrec.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.ToolTip1.SetToolTip(Me.cmdRechPrec, "Recherche précédente")
		Me.cmdRechPrec.UseVisualStyleBackColor = False
		'
		'_CommandBar_2
		'
		Me._CommandBar_2.BackColor = System.Drawing.SystemColors.Control
		Me._CommandBar_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._CommandBar_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._CommandBar_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._CommandBar_2.Image = CType(resources.GetObject("_CommandBar_2.Image"), System.Drawing.Image)
		Me.CommandBar.SetIndex(Me._CommandBar_2, CType(2, Short))
		Me._CommandBar_2.Location = New System.Drawing.Point(694, 1)
		Me._CommandBar_2.Name = "_CommandBar_2"
		Me._CommandBar_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CommandBar_2.Size = New System.Drawing.Size(33, 25)
		Me._CommandBar_2.TabIndex = 33
		Me._CommandBar_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.ToolTip1.SetToolTip(Me._CommandBar_2, "Rapport")
		Me._CommandBar_2.UseVisualStyleBackColor = False
		'
		'BOND
		'
		Me.BOND.AcceptsReturn = True
		Me.BOND.BackColor = System.Drawing.SystemColors.Window
		Me.BOND.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BOND.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BOND.Location = New System.Drawing.Point(672, 68)
		Me.BOND.MaxLength = 4
		Me.BOND.Name = "BOND"
		Me.BOND.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BOND.Size = New System.Drawing.Size(49, 22)
		Me.BOND.TabIndex = 244
		Me.ToolTip1.SetToolTip(Me.BOND, "Rentrez B,O,N,D dans cet ordre, ou complétez avec des espaces afin d'affiner votr" & _
				"e recherche")
		'
		'HCNT
		'
		Me.HCNT.AcceptsReturn = True
		Me.HCNT.BackColor = System.Drawing.SystemColors.Window
		Me.HCNT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.HCNT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.HCNT.Location = New System.Drawing.Point(616, 68)
		Me.HCNT.MaxLength = 4
		Me.HCNT.Name = "HCNT"
		Me.HCNT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HCNT.Size = New System.Drawing.Size(49, 22)
		Me.HCNT.TabIndex = 243
		Me.ToolTip1.SetToolTip(Me.HCNT, "Rentrez H,C,N,T dans cet ordre, ou complétez avec des espaces afin d'affiner votr" & _
				"e recherche")
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(616, 48)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(49, 17)
		Me.Label11.TabIndex = 238
		Me.Label11.Text = " H C N T"
		Me.ToolTip1.SetToolTip(Me.Label11, "Rentrez H,C,N,T dans cet ordre, ou complétez avec des espaces afin d'affiner votr" & _
				"e recherche")
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(672, 48)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(62, 17)
		Me.Label5.TabIndex = 237
		Me.Label5.Text = " B O N D"
		Me.ToolTip1.SetToolTip(Me.Label5, "Rentrez B,O,N,D dans cet ordre, ou complétez avec des espaces afin d'affiner votr" & _
				"e recherche")
		'
		'_CommandBar_6
		'
		Me._CommandBar_6.BackColor = System.Drawing.SystemColors.Control
		Me._CommandBar_6.ContextMenuStrip = Me.mnuInterneSolmeVan
		Me._CommandBar_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._CommandBar_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._CommandBar_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._CommandBar_6.Image = CType(resources.GetObject("_CommandBar_6.Image"), System.Drawing.Image)
		Me.CommandBar.SetIndex(Me._CommandBar_6, CType(6, Short))
		Me._CommandBar_6.Location = New System.Drawing.Point(4, 72)
		Me._CommandBar_6.Name = "_CommandBar_6"
		Me._CommandBar_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CommandBar_6.Size = New System.Drawing.Size(34, 23)
		Me._CommandBar_6.TabIndex = 250
		Me.ToolTip1.SetToolTip(Me._CommandBar_6, "Interne SolmeVan")
		Me._CommandBar_6.UseVisualStyleBackColor = False
		Me._CommandBar_6.Visible = False
		'
		'_CommandBar_4
		'
		Me._CommandBar_4.BackColor = System.Drawing.SystemColors.Control
		Me._CommandBar_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._CommandBar_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._CommandBar_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._CommandBar_4.Image = CType(resources.GetObject("_CommandBar_4.Image"), System.Drawing.Image)
		Me.CommandBar.SetIndex(Me._CommandBar_4, CType(4, Short))
		Me._CommandBar_4.Location = New System.Drawing.Point(4, 50)
		Me._CommandBar_4.Name = "_CommandBar_4"
		Me._CommandBar_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CommandBar_4.Size = New System.Drawing.Size(34, 23)
		Me._CommandBar_4.TabIndex = 130
		Me.ToolTip1.SetToolTip(Me._CommandBar_4, "Aide")
		Me._CommandBar_4.UseVisualStyleBackColor = False
		'
		'_CommandBar_0
		'
		Me._CommandBar_0.BackColor = System.Drawing.SystemColors.Control
		Me._CommandBar_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._CommandBar_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._CommandBar_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._CommandBar_0.Image = CType(resources.GetObject("_CommandBar_0.Image"), System.Drawing.Image)
		Me.CommandBar.SetIndex(Me._CommandBar_0, CType(0, Short))
		Me._CommandBar_0.Location = New System.Drawing.Point(4, 1)
		Me._CommandBar_0.Name = "_CommandBar_0"
		Me._CommandBar_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CommandBar_0.Size = New System.Drawing.Size(34, 29)
		Me._CommandBar_0.TabIndex = 127
		Me.ToolTip1.SetToolTip(Me._CommandBar_0, "Lance la recherche")
		Me._CommandBar_0.UseVisualStyleBackColor = False
		'
		'_CommandBar_1
		'
		Me._CommandBar_1.BackColor = System.Drawing.SystemColors.Control
		Me._CommandBar_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._CommandBar_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._CommandBar_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._CommandBar_1.Image = CType(resources.GetObject("_CommandBar_1.Image"), System.Drawing.Image)
		Me.CommandBar.SetIndex(Me._CommandBar_1, CType(1, Short))
		Me._CommandBar_1.Location = New System.Drawing.Point(4, 30)
		Me._CommandBar_1.Name = "_CommandBar_1"
		Me._CommandBar_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CommandBar_1.Size = New System.Drawing.Size(34, 20)
		Me._CommandBar_1.TabIndex = 128
		Me.ToolTip1.SetToolTip(Me._CommandBar_1, "Annule recherche courante")
		Me._CommandBar_1.UseVisualStyleBackColor = False
		'
		'MainMenu1
		'
		Me.MainMenu1.ImageScalingSize = New System.Drawing.Size(20, 20)
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.mnu60346035})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(1040, 24)
		Me.MainMenu1.TabIndex = 234
		Me.MainMenu1.Visible = False
		'
		'mnuHelp
		'
		Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuApropos})
		Me.mnuHelp.MergeAction = System.Windows.Forms.MergeAction.Remove
		Me.mnuHelp.Name = "mnuHelp"
		Me.mnuHelp.Size = New System.Drawing.Size(83, 20)
		Me.mnuHelp.Text = "&A Propos"
		Me.mnuHelp.Visible = False
		'
		'mnuApropos
		'
		Me.mnuApropos.Name = "mnuApropos"
		Me.mnuApropos.Size = New System.Drawing.Size(152, 26)
		Me.mnuApropos.Text = "A Propos"
		'
		'mnuInterneSolmeVan
		'
		Me.mnuInterneSolmeVan.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuService, Me.mnuVille, Me.mnuColloc, Me.mnuDepart, Me.mnuRegion})
		Me.mnuInterneSolmeVan.Name = "mnuInterneSolmeVan"
		Me.mnuInterneSolmeVan.Size = New System.Drawing.Size(240, 20)
		Me.mnuInterneSolmeVan.Text = "&Outil de validation interne SolmeVan"
		Me.mnuInterneSolmeVan.Visible = False
		'
		'mnuInterneDGFiP
		'
		Me.mnuInterneDGFiP.Name = "mnuInterneDGFiP"
		Me.mnuInterneDGFiP.Size = New System.Drawing.Size(240, 20)
		Me.mnuInterneDGFiP.Text = "&Outil de validation interne DGFiP"
		Me.mnuInterneDGFiP.Visible = False
		'
		'mnuService
		'
		Me.mnuService.Checked = True
		Me.mnuService.CheckState = System.Windows.Forms.CheckState.Checked
		Me.mnuService.Name = "mnuService"
		Me.mnuService.Size = New System.Drawing.Size(264, 26)
		Me.mnuService.Text = "Destinataire &Service"
		'
		'mnuVille
		'
		Me.mnuVille.Checked = True
		Me.mnuVille.CheckState = System.Windows.Forms.CheckState.Checked
		Me.mnuVille.Name = "mnuVille"
		Me.mnuVille.Size = New System.Drawing.Size(264, 26)
		Me.mnuVille.Text = "Destinataire &Ville"
		'
		'mnuColloc
		'
		Me.mnuColloc.Checked = True
		Me.mnuColloc.CheckState = System.Windows.Forms.CheckState.Checked
		Me.mnuColloc.Name = "mnuColloc"
		Me.mnuColloc.Size = New System.Drawing.Size(264, 26)
		Me.mnuColloc.Text = "Destinataire &Collectivité"
		'
		'mnuDepart
		'
		Me.mnuDepart.Checked = True
		Me.mnuDepart.CheckState = System.Windows.Forms.CheckState.Checked
		Me.mnuDepart.Name = "mnuDepart"
		Me.mnuDepart.Size = New System.Drawing.Size(264, 26)
		Me.mnuDepart.Text = "Destinataire &Département"
		'
		'mnuRegion
		'
		Me.mnuRegion.Checked = True
		Me.mnuRegion.CheckState = System.Windows.Forms.CheckState.Checked
		Me.mnuRegion.Name = "mnuRegion"
		Me.mnuRegion.Size = New System.Drawing.Size(264, 26)
		Me.mnuRegion.Text = "Destinataire &Région"
		'
		'mnu60346035
		'
		Me.mnu60346035.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu6034, Me.mnu6035})
		Me.mnu60346035.MergeAction = System.Windows.Forms.MergeAction.Remove
		Me.mnu60346035.Name = "mnu60346035"
		Me.mnu60346035.Size = New System.Drawing.Size(99, 20)
		Me.mnu60346035.Text = "&Statistiques"
		Me.mnu60346035.Visible = False
		'
		'mnu6034
		'
		Me.mnu6034.Name = "mnu6034"
		Me.mnu6034.Size = New System.Drawing.Size(124, 26)
		Me.mnu6034.Text = "6034"
		'
		'mnu6035
		'
		Me.mnu6035.Name = "mnu6035"
		Me.mnu6035.Size = New System.Drawing.Size(124, 26)
		Me.mnu6035.Text = "6035"
		'
		'Picture5
		'
		Me.Picture5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.Picture5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture5.Controls.Add(Me.lblInfo)
		Me.Picture5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture5.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.Picture5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture5.Location = New System.Drawing.Point(157, 681)
		Me.Picture5.Name = "Picture5"
		Me.Picture5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture5.Size = New System.Drawing.Size(1032, 18)
		Me.Picture5.TabIndex = 88
		Me.Picture5.TabStop = True
		'
		'lblInfo
		'
		Me.lblInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lblInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblInfo.Location = New System.Drawing.Point(0, 1)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo.Size = New System.Drawing.Size(827, 20)
		Me.lblInfo.TabIndex = 90
		'
		'pctHisto
		'
		Me.pctHisto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.pctHisto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pctHisto.Controls.Add(Me._cmdRechPlus_3)
		Me.pctHisto.Controls.Add(Me._CommandBar_5)
		Me.pctHisto.Controls.Add(Me._CommandBar_3)
		Me.pctHisto.Controls.Add(Me._cmdRechPlus_2)
		Me.pctHisto.Controls.Add(Me._cmdRechPlus_1)
		Me.pctHisto.Controls.Add(Me.cmdRechSuiv)
		Me.pctHisto.Controls.Add(Me.cmdRechPrec)
		Me.pctHisto.Controls.Add(Me._cmdRechPlus_0)
		Me.pctHisto.Controls.Add(Me._CommandBar_2)
		Me.pctHisto.Controls.Add(Me.lblRech)
		Me.pctHisto.Cursor = System.Windows.Forms.Cursors.Default
		Me.pctHisto.Dock = System.Windows.Forms.DockStyle.Top
		Me.pctHisto.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pctHisto.Location = New System.Drawing.Point(0, 133)
		Me.pctHisto.Name = "pctHisto"
		Me.pctHisto.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pctHisto.Size = New System.Drawing.Size(1189, 31)
		Me.pctHisto.TabIndex = 87
		Me.pctHisto.TabStop = True
		'
		'_cmdRechPlus_3
		'
		Me._cmdRechPlus_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdRechPlus_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdRechPlus_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._cmdRechPlus_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRechPlus.SetIndex(Me._cmdRechPlus_3, CType(3, Short))
		Me._cmdRechPlus_3.Location = New System.Drawing.Point(487, 1)
		Me._cmdRechPlus_3.Name = "_cmdRechPlus_3"
		Me._cmdRechPlus_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdRechPlus_3.Size = New System.Drawing.Size(47, 25)
		Me._cmdRechPlus_3.TabIndex = 251
		Me._cmdRechPlus_3.UseVisualStyleBackColor = False
		Me._cmdRechPlus_3.Visible = False
		'
		'_cmdRechPlus_2
		'
		Me._cmdRechPlus_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdRechPlus_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdRechPlus_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._cmdRechPlus_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRechPlus.SetIndex(Me._cmdRechPlus_2, CType(2, Short))
		Me._cmdRechPlus_2.Location = New System.Drawing.Point(535, 1)
		Me._cmdRechPlus_2.Name = "_cmdRechPlus_2"
		Me._cmdRechPlus_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdRechPlus_2.Size = New System.Drawing.Size(47, 25)
		Me._cmdRechPlus_2.TabIndex = 98
		Me._cmdRechPlus_2.UseVisualStyleBackColor = False
		Me._cmdRechPlus_2.Visible = False
		'
		'_cmdRechPlus_1
		'
		Me._cmdRechPlus_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdRechPlus_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdRechPlus_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._cmdRechPlus_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRechPlus.SetIndex(Me._cmdRechPlus_1, CType(1, Short))
		Me._cmdRechPlus_1.Location = New System.Drawing.Point(583, 1)
		Me._cmdRechPlus_1.Name = "_cmdRechPlus_1"
		Me._cmdRechPlus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdRechPlus_1.Size = New System.Drawing.Size(55, 25)
		Me._cmdRechPlus_1.TabIndex = 31
		Me._cmdRechPlus_1.UseVisualStyleBackColor = False
		Me._cmdRechPlus_1.Visible = False
		'
		'_cmdRechPlus_0
		'
		Me._cmdRechPlus_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdRechPlus_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdRechPlus_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._cmdRechPlus_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRechPlus.SetIndex(Me._cmdRechPlus_0, CType(0, Short))
		Me._cmdRechPlus_0.Location = New System.Drawing.Point(639, 1)
		Me._cmdRechPlus_0.Name = "_cmdRechPlus_0"
		Me._cmdRechPlus_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdRechPlus_0.Size = New System.Drawing.Size(53, 25)
		Me._cmdRechPlus_0.TabIndex = 32
		Me._cmdRechPlus_0.UseVisualStyleBackColor = False
		Me._cmdRechPlus_0.Visible = False
		'
		'lblRech
		'
		Me.lblRech.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.lblRech.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRech.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRech.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRech.Location = New System.Drawing.Point(174, 0)
		Me.lblRech.Name = "lblRech"
		Me.lblRech.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRech.Size = New System.Drawing.Size(336, 30)
		Me.lblRech.TabIndex = 89
		'
		'pctNavig
		'
		Me.pctNavig.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.pctNavig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pctNavig.Controls.Add(Me.entitePEV)
		Me.pctNavig.Controls.Add(Me.entiteTFCommuneAgregat)
		Me.pctNavig.Controls.Add(Me.entiteIRPage7)
		Me.pctNavig.Controls.Add(Me.entiteIRPage6)
		Me.pctNavig.Controls.Add(Me.entiteTFCommune)
		Me.pctNavig.Controls.Add(Me.entiteTFBati)
		Me.pctNavig.Controls.Add(Me.entiteTFNonbati)
		Me.pctNavig.Controls.Add(Me.entiteTFRedevable)
		Me.pctNavig.Controls.Add(Me.entiteVoie)
		Me.pctNavig.Controls.Add(Me.entiteLot)
		Me.pctNavig.Controls.Add(Me.entitePDL)
		Me.pctNavig.Controls.Add(Me.entiteProp)
		Me.pctNavig.Controls.Add(Me.entiteDep)
		Me.pctNavig.Controls.Add(Me.entiteDNH)
		Me.pctNavig.Controls.Add(Me.entiteDHA)
		Me.pctNavig.Controls.Add(Me.entiteImpPEV)
		Me.pctNavig.Controls.Add(Me.entiteExoPEV)
		Me.pctNavig.Controls.Add(Me.entiteBati)
		Me.pctNavig.Controls.Add(Me.entiteImpSUF)
		Me.pctNavig.Controls.Add(Me.entiteParc)
		Me.pctNavig.Controls.Add(Me.entiteTHCommune)
		Me.pctNavig.Controls.Add(Me.entiteTHDetail)
		Me.pctNavig.Controls.Add(Me.entiteTHRedevable)
		Me.pctNavig.Controls.Add(Me.entiteTPContribuable)
		Me.pctNavig.Controls.Add(Me.entiteTPCommune)
		Me.pctNavig.Controls.Add(Me.entiteTPCotis)
		Me.pctNavig.Controls.Add(Me.entiteTPBases)
		Me.pctNavig.Controls.Add(Me.entitePUBRedevable)
		Me.pctNavig.Controls.Add(Me.entiteIRRedevable)
		Me.pctNavig.Controls.Add(Me.entiteIRPage2)
		Me.pctNavig.Controls.Add(Me.entiteIRPage3)
		Me.pctNavig.Controls.Add(Me.entiteIRPage4)
		Me.pctNavig.Controls.Add(Me.entiteTHCommuneAgregat)
		Me.pctNavig.Controls.Add(Me.entiteTHoccupants)
		Me.pctNavig.Controls.Add(Me.entiteTPCommuneAgregat)
		Me.pctNavig.Controls.Add(Me.entiteTHDetailTHLV)
		Me.pctNavig.Controls.Add(Me.entiteIRPage9)
		Me.pctNavig.Controls.Add(Me.entiteIRPage8)
		Me.pctNavig.Controls.Add(Me.entiteIRPage1)
		Me.pctNavig.Controls.Add(Me.entiteIRPage5)
		Me.pctNavig.Controls.Add(Me.entiteExoSUF)
		Me.pctNavig.Controls.Add(Me.entiteSUF)
		Me.pctNavig.Controls.Add(Me.entiteTHAbattements)
		Me.pctNavig.Controls.Add(Me.entiteTPCotisIFER)
		Me.pctNavig.Controls.Add(Me.entiteTPCotisIFERH)
		Me.pctNavig.Controls.Add(Me.entiteTHAbattementsReforme)
		Me.pctNavig.Cursor = System.Windows.Forms.Cursors.Default
		Me.pctNavig.Dock = System.Windows.Forms.DockStyle.Left
		Me.pctNavig.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pctNavig.Location = New System.Drawing.Point(0, 164)
		Me.pctNavig.Name = "pctNavig"
		Me.pctNavig.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pctNavig.Size = New System.Drawing.Size(157, 535)
		Me.pctNavig.TabIndex = 85
		Me.pctNavig.TabStop = True
		'
		'entitePEV
		'
		Me.entitePEV.CodeEnreg = "21"
		Me.entitePEV.ColAffiche = "dnupev"
		Me.entitePEV.ColBtn = "&HFFC0FF"
		Me.entitePEV.ColIdent = "dnupev"
		Me.entitePEV.EcranAppele = "frmPEV"
		Me.entitePEV.EnCours = False
		Me.entitePEV.EtatOuvert = False
		Me.entitePEV.Location = New System.Drawing.Point(0, 75)
		Me.entitePEV.lstEnreg = Nothing
		Me.entitePEV.memo = Nothing
		Me.entitePEV.Name = "entitePEV"
		Me.entitePEV.Pere = "entiteBati"
		Me.entitePEV.Separateur = " "
		Me.entitePEV.Size = New System.Drawing.Size(155, 19)
		Me.entitePEV.TabIndex = 39
		Me.entitePEV.Titre = "Pev"
		Me.entitePEV.TitreAffiche = False
		Me.entitePEV.Titrelst = "Affectation|ccoaff|Catégorie|dcapec|Occupant|libocc"
		Me.entitePEV.TypeCD = "CAD"
		Me.entitePEV.TypeFic = "BATI"
		Me.entitePEV.Visible = False
		'
		'entiteTFCommuneAgregat
		'
		Me.entiteTFCommuneAgregat.CodeEnreg = "A2|A3"
		Me.entiteTFCommuneAgregat.ColAffiche = "'serierole'"
		Me.entiteTFCommuneAgregat.ColBtn = "&H0080C0FF"
		Me.entiteTFCommuneAgregat.ColIdent = "'serierole'"
		Me.entiteTFCommuneAgregat.EcranAppele = "frmCommuneAgregatTF"
		Me.entiteTFCommuneAgregat.EnCours = False
		Me.entiteTFCommuneAgregat.EtatOuvert = False
		Me.entiteTFCommuneAgregat.Location = New System.Drawing.Point(0, 0)
		Me.entiteTFCommuneAgregat.lstEnreg = Nothing
		Me.entiteTFCommuneAgregat.memo = Nothing
		Me.entiteTFCommuneAgregat.Name = "entiteTFCommuneAgregat"
		Me.entiteTFCommuneAgregat.Pere = Nothing
		Me.entiteTFCommuneAgregat.Separateur = " "
		Me.entiteTFCommuneAgregat.Size = New System.Drawing.Size(155, 19)
		Me.entiteTFCommuneAgregat.TabIndex = 192
		Me.entiteTFCommuneAgregat.Titre = "COMMUNE-IFP-Trés."
		Me.entiteTFCommuneAgregat.TitreAffiche = True
		Me.entiteTFCommuneAgregat.Titrelst = "Code IFP|serierole"
		Me.entiteTFCommuneAgregat.TypeCD = "TF"
		Me.entiteTFCommuneAgregat.TypeFic = "TF"
		Me.entiteTFCommuneAgregat.Visible = False
		'
		'entiteIRPage7
		'
		Me.entiteIRPage7.CodeEnreg = "37"
		Me.entiteIRPage7.ColAffiche = "-1"
		Me.entiteIRPage7.ColBtn = "&HFFC0C0"
		Me.entiteIRPage7.ColIdent = "-1"
		Me.entiteIRPage7.EcranAppele = "frmPage7IR"
		Me.entiteIRPage7.EnCours = False
		Me.entiteIRPage7.EtatOuvert = False
		Me.entiteIRPage7.Location = New System.Drawing.Point(0, 500)
		Me.entiteIRPage7.lstEnreg = Nothing
		Me.entiteIRPage7.memo = Nothing
		Me.entiteIRPage7.Name = "entiteIRPage7"
		Me.entiteIRPage7.Pere = "entiteIRRedevable"
		Me.entiteIRPage7.Separateur = " "
		Me.entiteIRPage7.Size = New System.Drawing.Size(155, 19)
		Me.entiteIRPage7.TabIndex = 247
		Me.entiteIRPage7.Titre = "Page 7"
		Me.entiteIRPage7.TitreAffiche = True
		Me.entiteIRPage7.Titrelst = ""
		Me.entiteIRPage7.TypeCD = "IR"
		Me.entiteIRPage7.TypeFic = "IR"
		Me.entiteIRPage7.Visible = False
		'
		'entiteIRPage6
		'
		Me.entiteIRPage6.CodeEnreg = "36"
		Me.entiteIRPage6.ColAffiche = "-1"
		Me.entiteIRPage6.ColBtn = "&HFFC0C0"
		Me.entiteIRPage6.ColIdent = "-1"
		Me.entiteIRPage6.EcranAppele = "frmPage6IR"
		Me.entiteIRPage6.EnCours = False
		Me.entiteIRPage6.EtatOuvert = False
		Me.entiteIRPage6.Location = New System.Drawing.Point(0, 492)
		Me.entiteIRPage6.lstEnreg = Nothing
		Me.entiteIRPage6.memo = Nothing
		Me.entiteIRPage6.Name = "entiteIRPage6"
		Me.entiteIRPage6.Pere = "entiteIRRedevable"
		Me.entiteIRPage6.Separateur = " "
		Me.entiteIRPage6.Size = New System.Drawing.Size(155, 19)
		Me.entiteIRPage6.TabIndex = 246
		Me.entiteIRPage6.Titre = "Page 6"
		Me.entiteIRPage6.TitreAffiche = True
		Me.entiteIRPage6.Titrelst = ""
		Me.entiteIRPage6.TypeCD = "IR"
		Me.entiteIRPage6.TypeFic = "IR"
		Me.entiteIRPage6.Visible = False
		'
		'entiteTFCommune
		'
		Me.entiteTFCommune.CodeEnreg = "A1"
		Me.entiteTFCommune.ColAffiche = "'libcom'|'ifp'"
		Me.entiteTFCommune.ColBtn = "&HFFC0C0"
		Me.entiteTFCommune.ColIdent = "'libcom'|'ifp'"
		Me.entiteTFCommune.EcranAppele = "frmCommuneTF"
		Me.entiteTFCommune.EnCours = False
		Me.entiteTFCommune.EtatOuvert = False
		Me.entiteTFCommune.Location = New System.Drawing.Point(0, 268)
		Me.entiteTFCommune.lstEnreg = Nothing
		Me.entiteTFCommune.memo = Nothing
		Me.entiteTFCommune.Name = "entiteTFCommune"
		Me.entiteTFCommune.Pere = Nothing
		Me.entiteTFCommune.Separateur = " "
		Me.entiteTFCommune.Size = New System.Drawing.Size(155, 19)
		Me.entiteTFCommune.TabIndex = 52
		Me.entiteTFCommune.Titre = "COMMUNE TAUX"
		Me.entiteTFCommune.TitreAffiche = True
		Me.entiteTFCommune.Titrelst = "Commune|Libcom|Code IFP|ifp"
		Me.entiteTFCommune.TypeCD = "TF"
		Me.entiteTFCommune.TypeFic = "TF"
		Me.entiteTFCommune.Visible = False
		'
		'entiteTFBati
		'
		Me.entiteTFBati.CodeEnreg = "P1"
		Me.entiteTFBati.ColAffiche = "libvoie{"
		Me.entiteTFBati.ColBtn = "&HC0FFC0"
		Me.entiteTFBati.ColIdent = "ccoriv"
		Me.entiteTFBati.EcranAppele = "frmBatiTF"
		Me.entiteTFBati.EnCours = False
		Me.entiteTFBati.EtatOuvert = False
		Me.entiteTFBati.Location = New System.Drawing.Point(0, 253)
		Me.entiteTFBati.lstEnreg = Nothing
		Me.entiteTFBati.memo = Nothing
		Me.entiteTFBati.Name = "entiteTFBati"
		Me.entiteTFBati.Pere = "entiteTFRedevable"
		Me.entiteTFBati.Separateur = " "
		Me.entiteTFBati.Size = New System.Drawing.Size(155, 19)
		Me.entiteTFBati.TabIndex = 51
		Me.entiteTFBati.Titre = "Adresse bâtie"
		Me.entiteTFBati.TitreAffiche = False
		Me.entiteTFBati.Titrelst = "N° immeuble|numimm{|bis/ter/quater|btq{|Adresse|libvoie{"
		Me.entiteTFBati.TypeCD = "TF"
		Me.entiteTFBati.TypeFic = "TF"
		Me.entiteTFBati.Visible = False
		'
		'entiteTFNonbati
		'
		Me.entiteTFNonbati.CodeEnreg = "N1"
		Me.entiteTFNonbati.ColAffiche = "-1"
		Me.entiteTFNonbati.ColBtn = "&HC0FFC0"
		Me.entiteTFNonbati.ColIdent = "-1"
		Me.entiteTFNonbati.EcranAppele = "frmNonbatiTF"
		Me.entiteTFNonbati.EnCours = False
		Me.entiteTFNonbati.EtatOuvert = False
		Me.entiteTFNonbati.Location = New System.Drawing.Point(0, 237)
		Me.entiteTFNonbati.lstEnreg = Nothing
		Me.entiteTFNonbati.memo = Nothing
		Me.entiteTFNonbati.Name = "entiteTFNonbati"
		Me.entiteTFNonbati.Pere = "entiteTFRedevable"
		Me.entiteTFNonbati.Separateur = " "
		Me.entiteTFNonbati.Size = New System.Drawing.Size(155, 19)
		Me.entiteTFNonbati.TabIndex = 50
		Me.entiteTFNonbati.Titre = "Partie non bâtie"
		Me.entiteTFNonbati.TitreAffiche = True
		Me.entiteTFNonbati.Titrelst = ""
		Me.entiteTFNonbati.TypeCD = "TF"
		Me.entiteTFNonbati.TypeFic = "TF"
		Me.entiteTFNonbati.Visible = False
		'
		'entiteTFRedevable
		'
		Me.entiteTFRedevable.CodeEnreg = "C1|C2"
		Me.entiteTFRedevable.ColAffiche = "'premzone'"
		Me.entiteTFRedevable.ColBtn = "&H80FF80"
		Me.entiteTFRedevable.ColIdent = "numtax"
		Me.entiteTFRedevable.EcranAppele = "frmRedevableTF"
		Me.entiteTFRedevable.EnCours = False
		Me.entiteTFRedevable.EtatOuvert = False
		Me.entiteTFRedevable.Location = New System.Drawing.Point(0, 223)
		Me.entiteTFRedevable.lstEnreg = Nothing
		Me.entiteTFRedevable.memo = Nothing
		Me.entiteTFRedevable.Name = "entiteTFRedevable"
		Me.entiteTFRedevable.Pere = Nothing
		Me.entiteTFRedevable.Separateur = " "
		Me.entiteTFRedevable.Size = New System.Drawing.Size(155, 19)
		Me.entiteTFRedevable.TabIndex = 49
		Me.entiteTFRedevable.Titre = "ARTICLE"
		Me.entiteTFRedevable.TitreAffiche = True
		Me.entiteTFRedevable.Titrelst = "1er débiteur|premzone|2ème débiteur|premzone2|N° voie|Numimm1|Libellé|Adr1|CICB|c" & _
			"cdif|FON|csect|BOND|bond|HCNT|hcnt"
		Me.entiteTFRedevable.TypeCD = "TF"
		Me.entiteTFRedevable.TypeFic = "TF"
		Me.entiteTFRedevable.Visible = False
		'
		'entiteVoie
		'
		Me.entiteVoie.CodeEnreg = ""
		Me.entiteVoie.ColAffiche = "'Libelle'"
		Me.entiteVoie.ColBtn = "&HFFFF00"
		Me.entiteVoie.ColIdent = "'ccoriv'"
		Me.entiteVoie.EcranAppele = "frmVoie"
		Me.entiteVoie.EnCours = False
		Me.entiteVoie.EtatOuvert = False
		Me.entiteVoie.Location = New System.Drawing.Point(0, 196)
		Me.entiteVoie.lstEnreg = Nothing
		Me.entiteVoie.memo = Nothing
		Me.entiteVoie.Name = "entiteVoie"
		Me.entiteVoie.Pere = Nothing
		Me.entiteVoie.Separateur = " "
		Me.entiteVoie.Size = New System.Drawing.Size(155, 19)
		Me.entiteVoie.TabIndex = 48
		Me.entiteVoie.Titre = "VOIE"
		Me.entiteVoie.TitreAffiche = True
		Me.entiteVoie.Titrelst = "Type voie|typvoie|Nom voie|libelle|Code rivoli|ccoriv|Code voie|ccovoi"
		Me.entiteVoie.TypeCD = "CAD"
		Me.entiteVoie.TypeFic = "FANR"
		Me.entiteVoie.Visible = False
		'
		'entiteLot
		'
		Me.entiteLot.CodeEnreg = "30"
		Me.entiteLot.ColAffiche = "dnulot"
		Me.entiteLot.ColBtn = "&H00C0E0FF"
		Me.entiteLot.ColIdent = "dnulot"
		Me.entiteLot.EcranAppele = "frmLot"
		Me.entiteLot.EnCours = False
		Me.entiteLot.EtatOuvert = False
		Me.entiteLot.Location = New System.Drawing.Point(0, 184)
		Me.entiteLot.lstEnreg = Nothing
		Me.entiteLot.memo = Nothing
		Me.entiteLot.Name = "entiteLot"
		Me.entiteLot.Pere = "entitePDL"
		Me.entiteLot.Separateur = " "
		Me.entiteLot.Size = New System.Drawing.Size(155, 19)
		Me.entiteLot.TabIndex = 47
		Me.entiteLot.Titre = "Lot"
		Me.entiteLot.TitreAffiche = True
		Me.entiteLot.Titrelst = "Lot|dnulot|Compte|dnupro{|Numérateur|dnumql|Dénominateur|ddenql|Nature|cconlo"
		Me.entiteLot.TypeCD = "CAD"
		Me.entiteLot.TypeFic = "FPDL"
		Me.entiteLot.Visible = False
		'
		'entitePDL
		'
		Me.entitePDL.CodeEnreg = "10"
		Me.entitePDL.ColAffiche = "'CCOPRE'|'CCOSEC'|DNUPLA|DNUPDL"
		Me.entitePDL.ColBtn = "&H0080C0FF"
		Me.entitePDL.ColIdent = "'CCOPRE'|'CCOSEC'|DNUPLA|DNUPDL"
		Me.entitePDL.EcranAppele = "frmPDL"
		Me.entitePDL.EnCours = False
		Me.entitePDL.EtatOuvert = False
		Me.entitePDL.Location = New System.Drawing.Point(0, 168)
		Me.entitePDL.lstEnreg = Nothing
		Me.entitePDL.memo = Nothing
		Me.entitePDL.Name = "entitePDL"
		Me.entitePDL.Pere = Nothing
		Me.entitePDL.Separateur = " "
		Me.entitePDL.Size = New System.Drawing.Size(155, 19)
		Me.entitePDL.TabIndex = 46
		Me.entitePDL.Titre = "PDL"
		Me.entitePDL.TitreAffiche = True
		Me.entitePDL.Titrelst = "Préfixe|ccopre|Section|ccosec|N° parcelle|dnupla|N° propriétaire|dnupro|Type|ctpdl"
		Me.entitePDL.TypeCD = "CAD"
		Me.entitePDL.TypeFic = "FPDL"
		Me.entitePDL.Visible = False
		'
		'entiteProp
		'
		Me.entiteProp.CodeEnreg = ""
		Me.entiteProp.ColAffiche = "'ddenom'"
		Me.entiteProp.ColBtn = "&HFFC0C0"
		Me.entiteProp.ColIdent = "'dnupro'"
		Me.entiteProp.EcranAppele = "frmProp"
		Me.entiteProp.EnCours = False
		Me.entiteProp.EtatOuvert = False
		Me.entiteProp.Location = New System.Drawing.Point(0, 157)
		Me.entiteProp.lstEnreg = Nothing
		Me.entiteProp.memo = Nothing
		Me.entiteProp.Name = "entiteProp"
		Me.entiteProp.Pere = Nothing
		Me.entiteProp.Separateur = " - "
		Me.entiteProp.Size = New System.Drawing.Size(155, 19)
		Me.entiteProp.TabIndex = 45
		Me.entiteProp.Titre = "PROPRIETAIRE"
		Me.entiteProp.TitreAffiche = True
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region
End Class
