<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommuneTF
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
    ' Fields: each is named as the TF/A1 description rows and the TF columns name it.
    Public WithEvents AnneeTrait, ccodep, ccodir, ccocom, libcom, ifp, txbc As System.Windows.Forms.TextBox
    Public WithEvents txbs, txbic, txbd, txbtsef, txbgemapi, txnc, txns As System.Windows.Forms.TextBox
    Public WithEvents txnic, txntatfpnb, txngemapi, txntsef, txnca, txncaaa As System.Windows.Forms.TextBox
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
        Me.lblTitre.Text = "COMMUNE TAUX"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblTitre)
        '
        'Commune and IFP
        '
        Libelle(Me, "lbl_AnneeTrait", "Année", 7, 26, 33) : Me.AnneeTrait = Champ(Me, "AnneeTrait", 40, 26, 30)
        Libelle(Me, "lbl_ccodep", "Dépt/Dir", 76, 26, 43) : Me.ccodep = Champ(Me, "ccodep", 119, 26, 20)
        Me.ccodir = Champ(Me, "ccodir", 140, 26, 13)
        Libelle(Me, "lbl_ccocom", "Commune", 156, 26, 49) : Me.ccocom = Champ(Me, "ccocom", 205, 26, 23)
        Me.libcom = Champ(Me, "libcom", 230, 26, 145, G)
        Libelle(Me, "lbl_ifp", "Code IFP", 386, 26, 43) : Me.ifp = Champ(Me, "ifp", 429, 26, 26)
        '
        'Rates of the built and non built land
        '
        Libelle(Me, "lblCol0_70", "Commune", 86, 57, 58, True) : Libelle(Me, "lblCol1_70", "Syndicat", 147, 57, 58, True) : Libelle(Me, "lblCol2_70", "Inter-Co", 207, 57, 58, True)
        Libelle(Me, "lblCol3_70", "Départ.", 268, 57, 58, True) : Libelle(Me, "lblCol4_70", "TSE autres", 329, 57, 58, True) : Libelle(Me, "lblCol5_70", "GEMAPI", 389, 57, 58, True)
        Libelle(Me, "lbl_txbc", "Taux bâti", 7, 79, 76) : Me.txbc = Champ(Me, "txbc", 86, 79, 58)
        Me.txbs = Champ(Me, "txbs", 147, 79, 58) : Me.txbic = Champ(Me, "txbic", 207, 79, 58)
        Me.txbd = Champ(Me, "txbd", 268, 79, 58) : Me.txbtsef = Champ(Me, "txbtsef", 329, 79, 58)
        Me.txbgemapi = Champ(Me, "txbgemapi", 389, 79, 58)
        Libelle(Me, "lblCol0_130", "Commune", 86, 107, 58, True) : Libelle(Me, "lblCol1_130", "Syndicat", 147, 107, 58, True) : Libelle(Me, "lblCol2_130", "Inter-Co", 207, 107, 58, True)
        Libelle(Me, "lblCol3_130", "TATFPNB", 268, 107, 58, True) : Libelle(Me, "lblCol4_130", "GEMAPI", 329, 107, 58, True) : Libelle(Me, "lblCol5_130", "TSE", 389, 107, 58, True)
        Libelle(Me, "lblCol6_130", "Ch. Agr", 450, 107, 58, True) : Libelle(Me, "lblCol7_130", "CAAA", 511, 107, 58, True)
        Libelle(Me, "lbl_txnc", "Taux non bâti", 7, 128, 76) : Me.txnc = Champ(Me, "txnc", 86, 128, 58)
        Me.txns = Champ(Me, "txns", 147, 128, 58) : Me.txnic = Champ(Me, "txnic", 207, 128, 58)
        Me.txntatfpnb = Champ(Me, "txntatfpnb", 268, 128, 58) : Me.txngemapi = Champ(Me, "txngemapi", 329, 128, 58)
        Me.txntsef = Champ(Me, "txntsef", 389, 128, 58) : Me.txnca = Champ(Me, "txnca", 450, 128, 58)
        Me.txncaaa = Champ(Me, "txncaaa", 511, 128, 58)
        '
        'Surface
        '
        Me._Surface_0 = Cadre(Me.Surface, 0, 3, 21, 634, 28)
        Me._Surface_1 = Cadre(Me.Surface, 1, 3, 52, 634, 98)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_0})
        Me.ShapeContainer1.Size = New System.Drawing.Size(644, 156)
        Me.Controls.Add(Me.ShapeContainer1)
        '
        'frmCommuneTF
        '
        Me.ClientSize = New System.Drawing.Size(644, 156)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCommuneTF"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "COMMUNE TAUX"
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

#End Region
End Class
