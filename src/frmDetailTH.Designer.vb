<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetailTH
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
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
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents AnneeTrait As System.Windows.Forms.TextBox
    Public WithEvents ccodep As System.Windows.Forms.TextBox
    Public WithEvents ccocom As System.Windows.Forms.TextBox
    Public WithEvents txcom As System.Windows.Forms.TextBox
    Public WithEvents txsynd As System.Windows.Forms.TextBox
    Public WithEvents txgrp As System.Windows.Forms.TextBox
    Public WithEvents tauxtse As System.Windows.Forms.TextBox
    Public WithEvents txgemapi As System.Windows.Forms.TextBox
    Public WithEvents basecom As System.Windows.Forms.TextBox
    Public WithEvents basesynd As System.Windows.Forms.TextBox
    Public WithEvents basegrp As System.Windows.Forms.TextBox
    Public WithEvents basetse As System.Windows.Forms.TextBox
    Public WithEvents basegemapi As System.Windows.Forms.TextBox
    Public WithEvents agbcom As System.Windows.Forms.TextBox
    Public WithEvents agbsynd As System.Windows.Forms.TextBox
    Public WithEvents agbgrp As System.Windows.Forms.TextBox
    Public WithEvents agbtse As System.Windows.Forms.TextBox
    Public WithEvents agbgemapi As System.Windows.Forms.TextBox
    Public WithEvents apaccom As System.Windows.Forms.TextBox
    Public WithEvents apacsynd As System.Windows.Forms.TextBox
    Public WithEvents apacgrp As System.Windows.Forms.TextBox
    Public WithEvents apactse As System.Windows.Forms.TextBox
    Public WithEvents apacgemapi As System.Windows.Forms.TextBox
    Public WithEvents asbcom As System.Windows.Forms.TextBox
    Public WithEvents asbsynd As System.Windows.Forms.TextBox
    Public WithEvents asbgrp As System.Windows.Forms.TextBox
    Public WithEvents asbtse As System.Windows.Forms.TextBox
    Public WithEvents asbgemapi As System.Windows.Forms.TextBox
    Public WithEvents ashcom As System.Windows.Forms.TextBox
    Public WithEvents ashsynd As System.Windows.Forms.TextBox
    Public WithEvents ashgrp As System.Windows.Forms.TextBox
    Public WithEvents ashtse As System.Windows.Forms.TextBox
    Public WithEvents ashgemapi As System.Windows.Forms.TextBox
    Public WithEvents vlcom As System.Windows.Forms.TextBox
    Public WithEvents vlsynd As System.Windows.Forms.TextBox
    Public WithEvents vlgrp As System.Windows.Forms.TextBox
    Public WithEvents vltse As System.Windows.Forms.TextBox
    Public WithEvents vlgemapi As System.Windows.Forms.TextBox
    Public WithEvents vlcomad As System.Windows.Forms.TextBox
    Public WithEvents vlsyndad As System.Windows.Forms.TextBox
    Public WithEvents vlniad As System.Windows.Forms.TextBox
    Public WithEvents vlgemapiad As System.Windows.Forms.TextBox
    Public WithEvents vlcomad65 As System.Windows.Forms.TextBox
    Public WithEvents vlsyndad65 As System.Windows.Forms.TextBox
    Public WithEvents vlniad65 As System.Windows.Forms.TextBox
    Public WithEvents vlgemapiad65 As System.Windows.Forms.TextBox
    Public WithEvents totcotiscommajo As System.Windows.Forms.TextBox
    Public WithEvents cotissynd As System.Windows.Forms.TextBox
    Public WithEvents cotisgrp As System.Windows.Forms.TextBox
    Public WithEvents cotistse As System.Windows.Forms.TextBox
    Public WithEvents cotisgemapi As System.Windows.Forms.TextBox
    Public WithEvents cotiscomlissee As System.Windows.Forms.TextBox
    Public WithEvents cotissyndlissee As System.Windows.Forms.TextBox
    Public WithEvents cotisgrplissee As System.Windows.Forms.TextBox
    Public WithEvents cotistselissee As System.Windows.Forms.TextBox
    Public WithEvents cotisgemapilissee As System.Windows.Forms.TextBox
    Public WithEvents cotistsegp As System.Windows.Forms.TextBox
    Public WithEvents vllocprincthpthe As System.Windows.Forms.TextBox
    Public WithEvents vldpt As System.Windows.Forms.TextBox
    Public WithEvents esttsenouv As System.Windows.Forms.TextBox
    Public WithEvents mntmajo20ths As System.Windows.Forms.TextBox
    Public WithEvents paslissage As System.Windows.Forms.TextBox
    Public WithEvents totcotisbrute As System.Windows.Forms.TextBox
    Public WithEvents mtfrais As System.Windows.Forms.TextBox
    Public WithEvents mntdegrev As System.Windows.Forms.TextBox
    Public WithEvents mtpayer As System.Windows.Forms.TextBox
    Public WithEvents natloc1 As System.Windows.Forms.TextBox
    Public WithEvents invarloc1 As System.Windows.Forms.TextBox
    Public WithEvents vlloc1 As System.Windows.Forms.TextBox
    Public WithEvents natloc2 As System.Windows.Forms.TextBox
    Public WithEvents invarloc2 As System.Windows.Forms.TextBox
    Public WithEvents vlloc2 As System.Windows.Forms.TextBox
    Public WithEvents natloc3 As System.Windows.Forms.TextBox
    Public WithEvents invarloc3 As System.Windows.Forms.TextBox
    Public WithEvents vlloc3 As System.Windows.Forms.TextBox
    Public WithEvents natloc4 As System.Windows.Forms.TextBox
    Public WithEvents invarloc4 As System.Windows.Forms.TextBox
    Public WithEvents vlloc4 As System.Windows.Forms.TextBox
    ' The fields of the P1 and P2 records (desc_TH.sql) and those the role sheet reads by name
    ' (InitFicheRoleTH): one table, a line per item and a column per collectivity.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.lblTitre = New System.Windows.Forms.Label()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.Size = New System.Drawing.Size(736, 23)
        Me.lblTitre.Text = "DETAIL TH"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(Me.lblTitre)
        '
        'The table
        '
        Titre("Année imposition", 8, 28, 140, 20)
        Me.AnneeTrait = Zone("AnneeTrait", 150, 28, 60)
        Titre("Département", 230, 28, 100, 20)
        Me.ccodep = Zone("ccodep", 332, 28, 40)
        Titre("Commune", 392, 28, 80, 20)
        Me.ccocom = Zone("ccocom", 474, 28, 50)
        Titre("Commune", 212, 56, 80, 20, True)
        Titre("Syndicat", 296, 56, 80, 20, True)
        Titre("Inter-Co", 380, 56, 80, 20, True)
        Titre("TSE *", 464, 56, 80, 20, True)
        Titre("GEMAPI", 548, 56, 80, 20, True)
        Titre("Taux", 8, 78, 200, 20)
        Me.txcom = Zone("txcom", 212, 78, 78)
        Me.txsynd = Zone("txsynd", 296, 78, 78)
        Me.txgrp = Zone("txgrp", 380, 78, 78)
        Me.tauxtse = Zone("tauxtse", 464, 78, 78)
        Me.txgemapi = Zone("txgemapi", 548, 78, 78)
        Titre("Base nette d'imposition", 8, 100, 200, 20)
        Me.basecom = Zone("basecom", 212, 100, 78)
        Me.basesynd = Zone("basesynd", 296, 100, 78)
        Me.basegrp = Zone("basegrp", 380, 100, 78)
        Me.basetse = Zone("basetse", 464, 100, 78)
        Me.basegemapi = Zone("basegemapi", 548, 100, 78)
        Titre("Abattement général à la base", 8, 122, 200, 20)
        Me.agbcom = Zone("agbcom", 212, 122, 78)
        Me.agbsynd = Zone("agbsynd", 296, 122, 78)
        Me.agbgrp = Zone("agbgrp", 380, 122, 78)
        Me.agbtse = Zone("agbtse", 464, 122, 78)
        Me.agbgemapi = Zone("agbgemapi", 548, 122, 78)
        Titre("Abattement pour personnes à charge", 8, 144, 200, 20)
        Me.apaccom = Zone("apaccom", 212, 144, 78)
        Me.apacsynd = Zone("apacsynd", 296, 144, 78)
        Me.apacgrp = Zone("apacgrp", 380, 144, 78)
        Me.apactse = Zone("apactse", 464, 144, 78)
        Me.apacgemapi = Zone("apacgemapi", 548, 144, 78)
        Titre("Abattement spécial à la base", 8, 166, 200, 20)
        Me.asbcom = Zone("asbcom", 212, 166, 78)
        Me.asbsynd = Zone("asbsynd", 296, 166, 78)
        Me.asbgrp = Zone("asbgrp", 380, 166, 78)
        Me.asbtse = Zone("asbtse", 464, 166, 78)
        Me.asbgemapi = Zone("asbgemapi", 548, 166, 78)
        Titre("Abattement spécial handicapé", 8, 188, 200, 20)
        Me.ashcom = Zone("ashcom", 212, 188, 78)
        Me.ashsynd = Zone("ashsynd", 296, 188, 78)
        Me.ashgrp = Zone("ashgrp", 380, 188, 78)
        Me.ashtse = Zone("ashtse", 464, 188, 78)
        Me.ashgemapi = Zone("ashgemapi", 548, 188, 78)
        Titre("Valeur locative", 8, 210, 200, 20)
        Me.vlcom = Zone("vlcom", 212, 210, 78)
        Me.vlsynd = Zone("vlsynd", 296, 210, 78)
        Me.vlgrp = Zone("vlgrp", 380, 210, 78)
        Me.vltse = Zone("vltse", 464, 210, 78)
        Me.vlgemapi = Zone("vlgemapi", 548, 210, 78)
        Titre("Valeur locative AD", 8, 232, 200, 20)
        Me.vlcomad = Zone("vlcomad", 212, 232, 78)
        Me.vlsyndad = Zone("vlsyndad", 296, 232, 78)
        Me.vlniad = Zone("vlniad", 380, 232, 78)
        Me.vlgemapiad = Zone("vlgemapiad", 548, 232, 78)
        Titre("Valeur locative AD 65", 8, 254, 200, 20)
        Me.vlcomad65 = Zone("vlcomad65", 212, 254, 78)
        Me.vlsyndad65 = Zone("vlsyndad65", 296, 254, 78)
        Me.vlniad65 = Zone("vlniad65", 380, 254, 78)
        Me.vlgemapiad65 = Zone("vlgemapiad65", 548, 254, 78)
        Titre("Cotisations", 8, 276, 200, 20)
        Me.totcotiscommajo = Zone("totcotiscommajo", 212, 276, 78)
        Me.cotissynd = Zone("cotissynd", 296, 276, 78)
        Me.cotisgrp = Zone("cotisgrp", 380, 276, 78)
        Me.cotistse = Zone("cotistse", 464, 276, 78)
        Me.cotisgemapi = Zone("cotisgemapi", 548, 276, 78)
        Titre("Cotisations lissées", 8, 298, 200, 20)
        Me.cotiscomlissee = Zone("cotiscomlissee", 212, 298, 78)
        Me.cotissyndlissee = Zone("cotissyndlissee", 296, 298, 78)
        Me.cotisgrplissee = Zone("cotisgrplissee", 380, 298, 78)
        Me.cotistselissee = Zone("cotistselissee", 464, 298, 78)
        Me.cotisgemapilissee = Zone("cotisgemapilissee", 548, 298, 78)
        Titre("Cotisation TSE autres", 8, 330, 150, 20)
        Me.cotistsegp = Zone("cotistsegp", 160, 330, 78)
        Titre("VL locative principale", 246, 330, 150, 20)
        Me.vllocprincthpthe = Zone("vllocprincthpthe", 398, 330, 78)
        Titre("VL départementale", 8, 352, 150, 20)
        Me.vldpt = Zone("vldpt", 160, 352, 78)
        Titre("TSE sans équipement", 246, 352, 150, 20)
        Me.esttsenouv = Zone("esttsenouv", 398, 352, 78)
        Titre("Majoration THS", 8, 374, 150, 20)
        Me.mntmajo20ths = Zone("mntmajo20ths", 160, 374, 78)
        Titre("Pas de lissage", 246, 374, 150, 20)
        Me.paslissage = Zone("paslissage", 398, 374, 78)
        Titre("Total cotisations brutes", 8, 396, 150, 20)
        Me.totcotisbrute = Zone("totcotisbrute", 160, 396, 78)
        Titre("Frais", 246, 396, 150, 20)
        Me.mtfrais = Zone("mtfrais", 398, 396, 78)
        Titre("Dégrèvement", 8, 418, 150, 20)
        Me.mntdegrev = Zone("mntdegrev", 160, 418, 78)
        Titre("Montant à payer", 246, 418, 150, 20)
        Me.mtpayer = Zone("mtpayer", 398, 418, 78)
        Titre("Local", 490, 330, 50, 20, True)
        Titre("Invariant du local", 544, 330, 110, 20, True)
        Titre("VL du local", 658, 330, 78, 20, True)
        Me.natloc1 = Zone("natloc1", 490, 352, 50)
        Me.invarloc1 = Zone("invarloc1", 544, 352, 110)
        Me.vlloc1 = Zone("vlloc1", 658, 352, 78)
        Me.natloc2 = Zone("natloc2", 490, 374, 50)
        Me.invarloc2 = Zone("invarloc2", 544, 374, 110)
        Me.vlloc2 = Zone("vlloc2", 658, 374, 78)
        Me.natloc3 = Zone("natloc3", 490, 396, 50)
        Me.invarloc3 = Zone("invarloc3", 544, 396, 110)
        Me.vlloc3 = Zone("vlloc3", 658, 396, 78)
        Me.natloc4 = Zone("natloc4", 490, 418, 50)
        Me.invarloc4 = Zone("invarloc4", 544, 418, 110)
        Me.vlloc4 = Zone("vlloc4", 658, 418, 78)
        '
        'ShapeContainer1
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(4, 46)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(556, 242)
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0})
        Me.ShapeContainer1.Size = New System.Drawing.Size(740, 450)
        Me.ShapeContainer1.TabStop = False
        Me.Controls.Add(Me.ShapeContainer1)
        '
        'frmDetailTH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(740, 450)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDetailTH"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Détail TH"
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ' A value box of the table, named as its description field.
    Private Function Zone(ByVal nom As String, ByVal x As Integer, ByVal y As Integer, ByVal largeur As Integer) As System.Windows.Forms.TextBox
        Zone = New System.Windows.Forms.TextBox()
        Zone.Name = nom
        Zone.Location = New System.Drawing.Point(x, y)
        Zone.Size = New System.Drawing.Size(largeur, 22)
        Zone.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Controls.Add(Zone)
    End Function

    ' A line or column title of the table.
    Private Sub Titre(ByVal texte As String, ByVal x As Integer, ByVal y As Integer, ByVal largeur As Integer, ByVal hauteur As Integer, Optional ByVal centre As Boolean = False)
        Dim etiquette As New System.Windows.Forms.Label()
        etiquette.BackColor = System.Drawing.Color.Transparent
        etiquette.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        etiquette.ForeColor = System.Drawing.SystemColors.WindowText
        etiquette.Location = New System.Drawing.Point(x, y)
        etiquette.Size = New System.Drawing.Size(largeur, hauteur)
        etiquette.Text = texte
        If centre Then etiquette.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Controls.Add(etiquette)
    End Sub
#End Region
End Class
