<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNonbatiTF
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
    ' Fields: each is named as the TF/N1 (and, for the rates, TF/A1) description rows name it.
    Public WithEvents txnc, txns, txnic, txntatfpnb, txngemapi, txntsef, txnca As System.Windows.Forms.TextBox
    Public WithEvents txncaaa, basec, bases, baseic, basetatfpnb, basegemapi, basentatse As System.Windows.Forms.TextBox
    Public WithEvents baser, baseca, basecaaa, bastacosy, bastacosy2, bastainterco, basegta As System.Windows.Forms.TextBox
    Public WithEvents bastachagr, bastacaaa, cotisc, cotiss, cotisic, cotistatfpnb, cotisg As System.Windows.Forms.TextBox
    Public WithEvents cotistsen, cotisr, cotisca, cotiscaaadp, cotiscaaadf, basjaclc, basjacls As System.Windows.Forms.TextBox
    Public WithEvents basjaclic, cotisjacl, basjaec, basjaes, basjaeic, cotisjaetat, baseconst As System.Windows.Forms.TextBox
    Public WithEvents baseconsti, baseFF, total As System.Windows.Forms.TextBox
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Surface_0, _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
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
        Me.lblTitre.Text = "PARTIE NON BATIE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblTitre)
        '
        'Rates, bases and contributions by beneficiary
        '
        Libelle(Me, "lblCol0_32", "Commune", 86, 26, 58, True) : Libelle(Me, "lblCol1_32", "Syndicat", 147, 26, 58, True) : Libelle(Me, "lblCol2_32", "Inter-Co", 207, 26, 58, True)
        Libelle(Me, "lblCol3_32", "TATFPNB", 268, 26, 58, True) : Libelle(Me, "lblCol4_32", "GEMAPI", 329, 26, 58, True) : Libelle(Me, "lblCol5_32", "TSE", 389, 26, 58, True)
        Libelle(Me, "lblCol6_32", "Autres", 450, 26, 58, True) : Libelle(Me, "lblCol7_32", "Ch. Agr", 511, 26, 58, True) : Libelle(Me, "lblCol8_32", "CAAA", 572, 26, 58, True)
        Libelle(Me, "lbl_txnc", "Taux", 7, 48, 76) : Me.txnc = Champ(Me, "txnc", 86, 48, 58)
        Me.txns = Champ(Me, "txns", 147, 48, 58) : Me.txnic = Champ(Me, "txnic", 207, 48, 58)
        Me.txntatfpnb = Champ(Me, "txntatfpnb", 268, 48, 58) : Me.txngemapi = Champ(Me, "txngemapi", 329, 48, 58)
        Me.txntsef = Champ(Me, "txntsef", 389, 48, 58) : Me.txnca = Champ(Me, "txnca", 511, 48, 58)
        Me.txncaaa = Champ(Me, "txncaaa", 572, 48, 58)
        Libelle(Me, "lbl_basec", "Base NTA", 7, 67, 76) : Me.basec = Champ(Me, "basec", 86, 67, 58)
        Me.bases = Champ(Me, "bases", 147, 67, 58) : Me.baseic = Champ(Me, "baseic", 207, 67, 58)
        Me.basetatfpnb = Champ(Me, "basetatfpnb", 268, 67, 58) : Me.basegemapi = Champ(Me, "basegemapi", 329, 67, 58)
        Me.basentatse = Champ(Me, "basentatse", 389, 67, 58) : Me.baser = Champ(Me, "baser", 450, 67, 58)
        Me.baseca = Champ(Me, "baseca", 511, 67, 58) : Me.basecaaa = Champ(Me, "basecaaa", 572, 67, 58)
        Libelle(Me, "lbl_bastacosy", "Base TA", 7, 87, 76) : Me.bastacosy = Champ(Me, "bastacosy", 86, 87, 58)
        Me.bastacosy2 = Champ(Me, "bastacosy2", 147, 87, 58)
        Me.bastainterco = Champ(Me, "bastainterco", 207, 87, 58) : Me.basegta = Champ(Me, "basegta", 329, 87, 58)
        Me.bastachagr = Champ(Me, "bastachagr", 511, 87, 58) : Me.bastacaaa = Champ(Me, "bastacaaa", 572, 87, 58)
        Libelle(Me, "lbl_cotisc", "Cotisation", 7, 107, 76) : Me.cotisc = Champ(Me, "cotisc", 86, 107, 58)
        Me.cotiss = Champ(Me, "cotiss", 147, 107, 58) : Me.cotisic = Champ(Me, "cotisic", 207, 107, 58)
        Me.cotistatfpnb = Champ(Me, "cotistatfpnb", 268, 107, 58) : Me.cotisg = Champ(Me, "cotisg", 329, 107, 58)
        Me.cotistsen = Champ(Me, "cotistsen", 389, 107, 58) : Me.cotisr = Champ(Me, "cotisr", 450, 107, 58)
        Me.cotisca = Champ(Me, "cotisca", 511, 107, 58) : Me.cotiscaaadp = Champ(Me, "cotiscaaadp", 572, 107, 58)
        Libelle(Me, "lbl_cotiscaaadf", "Droit fixe CAAA", 7, 126, 76)
        Me.cotiscaaadf = Champ(Me, "cotiscaaadf", 572, 126, 58)
        '
        'Young farmers' relief, other bases, total
        '
        Libelle(Me, "lblCol0_200", "Commune", 86, 164, 58, True) : Libelle(Me, "lblCol1_200", "Syndicat", 147, 164, 58, True) : Libelle(Me, "lblCol2_200", "Inter-Co", 207, 164, 58, True)
        Libelle(Me, "lblCol3_200", "Dégrèv.", 268, 164, 58, True)
        Libelle(Me, "lbl_basjaclc", "JA - CL", 7, 185, 76)
        Me.basjaclc = Champ(Me, "basjaclc", 86, 185, 58) : Me.basjacls = Champ(Me, "basjacls", 147, 185, 58)
        Me.basjaclic = Champ(Me, "basjaclic", 207, 185, 58) : Me.cotisjacl = Champ(Me, "cotisjacl", 268, 185, 58)
        Libelle(Me, "lbl_basjaec", "JA - Etat", 7, 205, 76) : Me.basjaec = Champ(Me, "basjaec", 86, 205, 58)
        Me.basjaes = Champ(Me, "basjaes", 147, 205, 58) : Me.basjaeic = Champ(Me, "basjaeic", 207, 205, 58)
        Me.cotisjaetat = Champ(Me, "cotisjaetat", 268, 205, 58)
        Libelle(Me, "lbl_baseconst", "Base supp TC commune", 7, 233, 112)
        Me.baseconst = Champ(Me, "baseconst", 122, 233, 58) : Me.baseconsti = Champ(Me, "baseconsti", 183, 233, 58)
        Libelle(Me, "lbl_baseFF", "Forfait forestier", 268, 233, 79) : Me.baseFF = Champ(Me, "baseFF", 347, 233, 58)
        Libelle(Me, "lbl_total", "Total non bâti", 429, 233, 73) : Me.total = Champ(Me, "total", 502, 233, 58)
        '
        'Surface
        '
        Me._Surface_0 = Cadre(Me.Surface, 0, 3, 21, 634, 128)
        Me._Surface_1 = Cadre(Me.Surface, 1, 3, 159, 634, 98)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_0})
        Me.ShapeContainer1.Size = New System.Drawing.Size(644, 262)
        Me.Controls.Add(Me.ShapeContainer1)
        '
        'frmNonbatiTF
        '
        Me.ClientSize = New System.Drawing.Size(644, 262)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmNonbatiTF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "PARTIE NON BATIE"
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#End Region
End Class
