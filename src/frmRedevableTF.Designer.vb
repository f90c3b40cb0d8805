<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRedevableTF
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'This form is an MDI child.
        Me.MdiParent = MDIDGI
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
    ' Fields: each is named as the TF/C1 and TF/C2 description rows and the TF columns name it.
    Public WithEvents AnneeTrait, ccodep, ccocom, libcom, ifp, numtax, numrole As System.Windows.Forms.TextBox
    Public WithEvents ccdif, csect, ccpper, dnupro, numfact, hcnt, BOND As System.Windows.Forms.TextBox
    Public WithEvents premzone, deuxzone, troiszone, quatzone, cinqzone, sixzone, Transapl1 As System.Windows.Forms.TextBox
    Public WithEvents coddr, coddem, debmajic1, NumSpi1 As System.Windows.Forms.TextBox
    Public WithEvents premzone2, deuxzone2, troiszone2, quatzone2, cinqzone2, sixzone2, Transapl2 As System.Windows.Forms.TextBox
    Public WithEvents coddr2, coddem2, debmajic2, NumSpi2 As System.Windows.Forms.TextBox
    Public WithEvents adrimpos, TotCotisBati, TotCotisNBati, cotistsegp, cotistasalissee, cotisteomi As System.Windows.Forms.TextBox
    Public WithEvents fpdl, deghab, Cotisjacl, cotisjaetat, cotisinfdouz, sompay, baseecf As System.Windows.Forms.TextBox
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Surface_0, _Surface_1, _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim G As System.Windows.Forms.HorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Left
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitre
        '
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitre.Location = New System.Drawing.Point(4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.Size = New System.Drawing.Size(630, 19)
        Me.lblTitre.Text = "ARTICLE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblTitre)
        '
        'Article: year, commune, role, services
        '
        Libelle(Me, "lbl_AnneeTrait", "Année", 7, 26, 33) : Me.AnneeTrait = Champ(Me, "AnneeTrait", 40, 26, 30)
        Libelle(Me, "lbl_ccodep", "Commune", 72, 26, 47) : Me.ccodep = Champ(Me, "ccodep", 119, 26, 20)
        Me.ccocom = Champ(Me, "ccocom", 140, 26, 23) : Me.libcom = Champ(Me, "libcom", 165, 26, 132, G)
        Libelle(Me, "lbl_ifp", "Code IFP", 307, 26, 43) : Me.ifp = Champ(Me, "ifp", 350, 26, 26)
        Libelle(Me, "lbl_numtax", "Article", 386, 26, 36) : Me.numtax = Champ(Me, "numtax", 422, 26, 46)
        Libelle(Me, "lbl_numrole", "Rôle", 478, 26, 26) : Me.numrole = Champ(Me, "numrole", 505, 26, 26)
        Libelle(Me, "lbl_ccdif", "CDIF/CDI", 7, 48, 46) : Me.ccdif = Champ(Me, "ccdif", 53, 48, 30)
        Libelle(Me, "lbl_csect", "Sect. foncier", 89, 48, 56) : Me.csect = Champ(Me, "csect", 145, 48, 23)
        Libelle(Me, "lbl_ccpper", "Trésorerie", 175, 48, 46) : Me.ccpper = Champ(Me, "ccpper", 221, 48, 23)
        Libelle(Me, "lbl_dnupro", "Compte", 251, 48, 36) : Me.dnupro = Champ(Me, "dnupro", 287, 48, 46, G)
        Libelle(Me, "lbl_numfact", "N° facture", 340, 48, 46) : Me.numfact = Champ(Me, "numfact", 386, 48, 86, G)
        Libelle(Me, "lbl_hcnt", "Caract TF", 477, 48, 43) : Me.hcnt = Champ(Me, "hcnt", 520, 48, 16)
        Libelle(Me, "lbl_BOND", "CodRol", 543, 48, 36) : Me.BOND = Champ(Me, "BOND", 579, 48, 16)
        '
        'Debtors: first in the left column, second in the right one
        '
        Libelle(Me, "lblDebiteur1", "1er débiteur légal ou fonctionnaire logé", 99, 75, 257, True)
        Libelle(Me, "lblDebiteur2", "Gestionnaire ou 2è débiteur légal", 363, 75, 257, True)
        Libelle(Me, "lbl_premzone", "Désignation", 7, 97, 86)
        Me.premzone = Champ(Me, "premzone", 99, 97, 257, G) : Me.premzone2 = Champ(Me, "premzone2", 363, 97, 257, G)
        Me.deuxzone = Champ(Me, "deuxzone", 99, 116, 257, G) : Me.deuxzone2 = Champ(Me, "deuxzone2", 363, 116, 257, G)
        Libelle(Me, "lbl_troiszone", "Adresse", 7, 136, 86)
        Me.troiszone = Champ(Me, "troiszone", 99, 136, 257, G)
        Me.troiszone2 = Champ(Me, "troiszone2", 363, 136, 257, G)
        Me.quatzone = Champ(Me, "quatzone", 99, 156, 257, G) : Me.quatzone2 = Champ(Me, "quatzone2", 363, 156, 257, G)
        Me.cinqzone = Champ(Me, "cinqzone", 99, 175, 257, G) : Me.cinqzone2 = Champ(Me, "cinqzone2", 363, 175, 257, G)
        Me.sixzone = Champ(Me, "sixzone", 99, 195, 205, G) : Me.Transapl1 = Champ(Me, "Transapl1", 307, 195, 50, G)
        Me.sixzone2 = Champ(Me, "sixzone2", 363, 195, 205, G) : Me.Transapl2 = Champ(Me, "Transapl2", 571, 195, 50, G)
        Libelle(Me, "lbl_coddr", "Dt réel | Dém", 7, 215, 86)
        Me.coddr = Champ(Me, "coddr", 99, 215, 99, G) : Me.coddem = Champ(Me, "coddem", 201, 215, 40, G)
        Me.coddr2 = Champ(Me, "coddr2", 363, 215, 99, G) : Me.coddem2 = Champ(Me, "coddem2", 465, 215, 40, G)
        Libelle(Me, "lbl_debmajic1", "N° MAJIC", 7, 235, 86)
        Me.debmajic1 = Champ(Me, "debmajic1", 99, 235, 66, G)
        Me.debmajic2 = Champ(Me, "debmajic2", 363, 235, 66, G)
        Libelle(Me, "lbl_NumSpi1", "N° SPI", 7, 254, 86)
        Me.NumSpi1 = Champ(Me, "NumSpi1", 99, 254, 86, G) : Me.NumSpi2 = Champ(Me, "NumSpi2", 363, 254, 86, G)
        '
        'Taxed address and totals
        '
        Libelle(Me, "lbl_adrimpos", "Adresse bâtie", 7, 284, 86)
        Me.adrimpos = Champ(Me, "adrimpos", 99, 284, 257, G)
        Libelle(Me, "lbl_TotCotisBati", "Total cotisation bâti", 7, 305, 112)
        Me.TotCotisBati = Champ(Me, "TotCotisBati", 122, 305, 66)
        Libelle(Me, "lbl_TotCotisNBati", "Total cotis. non bâti", 7, 325, 112)
        Me.TotCotisNBati = Champ(Me, "TotCotisNBati", 122, 325, 66)
        Libelle(Me, "lbl_cotistsegp", "Dont TSE autres", 7, 344, 112)
        Me.cotistsegp = Champ(Me, "cotistsegp", 122, 344, 66)
        Libelle(Me, "lbl_cotistasalissee", "Dont TASA", 7, 364, 112)
        Me.cotistasalissee = Champ(Me, "cotistasalissee", 122, 364, 66)
        Libelle(Me, "lbl_deghab", "Dégrèvement ECF", 211, 305, 112) : Me.deghab = Champ(Me, "deghab", 327, 305, 66)
        Libelle(Me, "lbl_Cotisjacl", "Dégrèvement JA-CL", 211, 325, 112)
        Me.Cotisjacl = Champ(Me, "Cotisjacl", 327, 325, 66)
        Libelle(Me, "lbl_cotisjaetat", "Dégrèvement JA-Etat", 211, 344, 112)
        Me.cotisjaetat = Champ(Me, "cotisjaetat", 327, 344, 66)
        Libelle(Me, "lbl_cotisteomi", "Dont TEOMI", 211, 364, 112)
        Me.cotisteomi = Champ(Me, "cotisteomi", 327, 364, 66)
        Libelle(Me, "lbl_sompay", "Montant impôt", 416, 305, 112) : Me.sompay = Champ(Me, "sompay", 531, 305, 66)
        Libelle(Me, "lbl_cotisinfdouz", "Non valeur", 416, 325, 112)
        Me.cotisinfdouz = Champ(Me, "cotisinfdouz", 531, 325, 66)
        Libelle(Me, "lbl_baseecf", "Base exo ECF", 416, 344, 112) : Me.baseecf = Champ(Me, "baseecf", 531, 344, 66)
        Libelle(Me, "lbl_fpdl", "Total frais", 416, 364, 112) : Me.fpdl = Champ(Me, "fpdl", 531, 364, 66)
        '
        'Surface
        '
        Me._Surface_0 = Cadre(Me.Surface, 0, 3, 21, 624, 48)
        Me._Surface_1 = Cadre(Me.Surface, 1, 3, 72, 624, 203)
        Me._Surface_2 = Cadre(Me.Surface, 2, 3, 279, 624, 108)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_2, Me._Surface_1, Me._Surface_0})
        Me.ShapeContainer1.Size = New System.Drawing.Size(634, 394)
        Me.Controls.Add(Me.ShapeContainer1)
        '
        'frmRedevableTF
        '
        Me.ClientSize = New System.Drawing.Size(634, 394)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmRedevableTF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "ARTICLE"
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#End Region
End Class
