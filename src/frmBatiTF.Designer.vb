<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatiTF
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
    ' Fields: each is named as the TF/P1 (and, for the rates, TF/A1) description rows name it.
    Public WithEvents numimm, btq, libvoie, ccoriv, codeom, txbapp, txbc As System.Windows.Forms.TextBox
    Public WithEvents txbs, txbic, txbd, txbtsef, txbgemapi, basec, bases As System.Windows.Forms.TextBox
    Public WithEvents baseic, based, basetse, basetsen, baseg, basetom, cotisc As System.Windows.Forms.TextBox
    Public WithEvents cotiss, cotisic, cotisd, cotistse, cotistsen, cotisgemapi, cotisom As System.Windows.Forms.TextBox
    Public WithEvents cotistotal, cotisclissee, cotisslissee, cotisiclissee, cotisdlissee, cotistselissee, cotistsenlissee As System.Windows.Forms.TextBox
    Public WithEvents cotisgemapilissee, cotisteomlissee As System.Windows.Forms.TextBox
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
        Me.lblTitre.Text = "ADRESSE BATIE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblTitre)
        '
        'Address and TEOM zone
        '
        Libelle(Me, "lbl_numimm", "Adresse", 7, 26, 40) : Me.numimm = Champ(Me, "numimm", 46, 26, 30)
        Me.btq = Champ(Me, "btq", 78, 26, 16, G) : Me.libvoie = Champ(Me, "libvoie", 96, 26, 198, G)
        Libelle(Me, "lbl_ccoriv", "Rivoli", 304, 26, 33) : Me.ccoriv = Champ(Me, "ccoriv", 337, 26, 30, G)
        Libelle(Me, "lbl_codeom", "Zone TEOM", 376, 26, 53) : Me.codeom = Champ(Me, "codeom", 429, 26, 20, G)
        Libelle(Me, "lbl_txbapp", "Taux TEOM", 459, 26, 50) : Me.txbapp = Champ(Me, "txbapp", 508, 26, 40)
        '
        'Rates, bases and contributions by beneficiary
        '
        Libelle(Me, "lblCol0_70", "Commune", 86, 57, 58, True) : Libelle(Me, "lblCol1_70", "Syndicat", 147, 57, 58, True) : Libelle(Me, "lblCol2_70", "Inter-Co", 207, 57, 58, True)
        Libelle(Me, "lblCol3_70", "Départ.", 268, 57, 58, True) : Libelle(Me, "lblCol4_70", "TSE", 329, 57, 58, True) : Libelle(Me, "lblCol5_70", "TSE autres", 389, 57, 58, True)
        Libelle(Me, "lblCol6_70", "GEMAPI", 450, 57, 58, True) : Libelle(Me, "lblCol7_70", "TEOM", 511, 57, 58, True) : Libelle(Me, "lblCol8_70", "Total", 572, 57, 58, True)
        Libelle(Me, "lbl_txbc", "Taux", 7, 79, 76) : Me.txbc = Champ(Me, "txbc", 86, 79, 58)
        Me.txbs = Champ(Me, "txbs", 147, 79, 58) : Me.txbic = Champ(Me, "txbic", 207, 79, 58)
        Me.txbd = Champ(Me, "txbd", 268, 79, 58) : Me.txbtsef = Champ(Me, "txbtsef", 389, 79, 58)
        Me.txbgemapi = Champ(Me, "txbgemapi", 450, 79, 58)
        Libelle(Me, "lbl_basec", "Base", 7, 98, 76) : Me.basec = Champ(Me, "basec", 86, 98, 58)
        Me.bases = Champ(Me, "bases", 147, 98, 58) : Me.baseic = Champ(Me, "baseic", 207, 98, 58)
        Me.based = Champ(Me, "based", 268, 98, 58) : Me.basetse = Champ(Me, "basetse", 329, 98, 58)
        Me.basetsen = Champ(Me, "basetsen", 389, 98, 58) : Me.baseg = Champ(Me, "baseg", 450, 98, 58)
        Me.basetom = Champ(Me, "basetom", 511, 98, 58)
        Libelle(Me, "lbl_cotisc", "Cotisation", 7, 118, 76) : Me.cotisc = Champ(Me, "cotisc", 86, 118, 58)
        Me.cotiss = Champ(Me, "cotiss", 147, 118, 58) : Me.cotisic = Champ(Me, "cotisic", 207, 118, 58)
        Me.cotisd = Champ(Me, "cotisd", 268, 118, 58) : Me.cotistse = Champ(Me, "cotistse", 329, 118, 58)
        Me.cotistsen = Champ(Me, "cotistsen", 389, 118, 58) : Me.cotisgemapi = Champ(Me, "cotisgemapi", 450, 118, 58)
        Me.cotisom = Champ(Me, "cotisom", 511, 118, 58) : Me.cotistotal = Champ(Me, "cotistotal", 572, 118, 58)
        Libelle(Me, "lbl_cotisclissee", "Cot. lissée", 7, 138, 76)
        Me.cotisclissee = Champ(Me, "cotisclissee", 86, 138, 58)
        Me.cotisslissee = Champ(Me, "cotisslissee", 147, 138, 58)
        Me.cotisiclissee = Champ(Me, "cotisiclissee", 207, 138, 58)
        Me.cotisdlissee = Champ(Me, "cotisdlissee", 268, 138, 58)
        Me.cotistselissee = Champ(Me, "cotistselissee", 329, 138, 58)
        Me.cotistsenlissee = Champ(Me, "cotistsenlissee", 389, 138, 58)
        Me.cotisgemapilissee = Champ(Me, "cotisgemapilissee", 450, 138, 58)
        Me.cotisteomlissee = Champ(Me, "cotisteomlissee", 511, 138, 58)
        '
        'Surface
        '
        Me._Surface_0 = Cadre(Me.Surface, 0, 3, 21, 634, 28)
        Me._Surface_1 = Cadre(Me.Surface, 1, 3, 52, 634, 107)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_0})
        Me.ShapeContainer1.Size = New System.Drawing.Size(644, 164)
        Me.Controls.Add(Me.ShapeContainer1)
        '
        'frmBatiTF
        '
        Me.ClientSize = New System.Drawing.Size(644, 164)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBatiTF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "ADRESSE BATIE"
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#End Region
End Class
