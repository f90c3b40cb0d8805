<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPDL
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        MdiParent = My.Forms.MDIDGI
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
    Public WithEvents gprmut As System.Windows.Forms.CheckBox
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Public WithEvents ccosec As System.Windows.Forms.TextBox
    Public WithEvents ccopre As System.Windows.Forms.TextBox
    Public WithEvents dnupla As System.Windows.Forms.TextBox
    Public WithEvents dnivim As System.Windows.Forms.TextBox
    Public WithEvents ctpdl As System.Windows.Forms.TextBox
    Public WithEvents dmrpdl As System.Windows.Forms.TextBox
    Public WithEvents dnompdl As System.Windows.Forms.TextBox
    Public WithEvents dnupdl As System.Windows.Forms.TextBox
    Public WithEvents ccocif As System.Windows.Forms.TextBox
    Public WithEvents dnupro As System.Windows.Forms.TextBox
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents LblLotMere As System.Windows.Forms.Label
    Public WithEvents LblNumPdl As System.Windows.Forms.Label
    Public WithEvents LblNom As System.Windows.Forms.Label
    Public WithEvents LblCodeCdif As System.Windows.Forms.Label
    Public WithEvents LblTypePdl As System.Windows.Forms.Label
    Public WithEvents LblNiveauImbrication As System.Windows.Forms.Label
    Public WithEvents LblCompte As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.gprmut = New System.Windows.Forms.CheckBox()
        Me.ccosec = New System.Windows.Forms.TextBox()
        Me.ccopre = New System.Windows.Forms.TextBox()
        Me.dnupla = New System.Windows.Forms.TextBox()
        Me.dnivim = New System.Windows.Forms.TextBox()
        Me.ctpdl = New System.Windows.Forms.TextBox()
        Me.dmrpdl = New System.Windows.Forms.TextBox()
        Me.dnompdl = New System.Windows.Forms.TextBox()
        Me.dnupdl = New System.Windows.Forms.TextBox()
        Me.ccocif = New System.Windows.Forms.TextBox()
        Me.dnupro = New System.Windows.Forms.TextBox()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me.LblLotMere = New System.Windows.Forms.Label()
        Me.LblNumPdl = New System.Windows.Forms.Label()
        Me.LblNom = New System.Windows.Forms.Label()
        Me.LblCodeCdif = New System.Windows.Forms.Label()
        Me.LblTypePdl = New System.Windows.Forms.Label()
        Me.LblNiveauImbrication = New System.Windows.Forms.Label()
        Me.LblCompte = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.Frame1.SuspendLayout()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(856, 519)
        Me.ShapeContainer1.TabIndex = 20
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(3, 21)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(627, 87)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(2, 112)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(627, 131)
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Window
        Me.Frame1.Controls.Add(Me.gprmut)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(6, 205)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(167, 34)
        Me.Frame1.TabIndex = 19
        '
        'gprmut
        '
        Me.gprmut.BackColor = System.Drawing.SystemColors.Control
        Me.gprmut.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gprmut.Cursor = System.Windows.Forms.Cursors.Default
        Me.gprmut.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gprmut.Location = New System.Drawing.Point(4, 6)
        Me.gprmut.Name = "gprmut"
        Me.gprmut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gprmut.Size = New System.Drawing.Size(153, 23)
        Me.gprmut.TabIndex = 20
        Me.gprmut.TabStop = False
        Me.gprmut.Text = "1 ere Mutation effectuée"
        Me.gprmut.UseVisualStyleBackColor = False
        '
        'ccosec
        '
        Me.ccosec.AcceptsReturn = True
        Me.ccosec.BackColor = System.Drawing.SystemColors.Window
        Me.ccosec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccosec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccosec.Location = New System.Drawing.Point(59, 81)
        Me.ccosec.MaxLength = 0
        Me.ccosec.Name = "ccosec"
        Me.ccosec.ReadOnly = True
        Me.ccosec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccosec.Size = New System.Drawing.Size(37, 19)
        Me.ccosec.TabIndex = 17
        '
        'ccopre
        '
        Me.ccopre.AcceptsReturn = True
        Me.ccopre.BackColor = System.Drawing.SystemColors.Window
        Me.ccopre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccopre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccopre.Location = New System.Drawing.Point(14, 81)
        Me.ccopre.MaxLength = 0
        Me.ccopre.Name = "ccopre"
        Me.ccopre.ReadOnly = True
        Me.ccopre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccopre.Size = New System.Drawing.Size(43, 19)
        Me.ccopre.TabIndex = 16
        '
        'dnupla
        '
        Me.dnupla.AcceptsReturn = True
        Me.dnupla.BackColor = System.Drawing.SystemColors.Window
        Me.dnupla.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupla.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupla.Location = New System.Drawing.Point(99, 81)
        Me.dnupla.MaxLength = 0
        Me.dnupla.Name = "dnupla"
        Me.dnupla.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupla.Size = New System.Drawing.Size(55, 19)
        Me.dnupla.TabIndex = 15
        '
        'dnivim
        '
        Me.dnivim.AcceptsReturn = True
        Me.dnivim.BackColor = System.Drawing.SystemColors.Window
        Me.dnivim.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnivim.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnivim.Location = New System.Drawing.Point(147, 180)
        Me.dnivim.MaxLength = 0
        Me.dnivim.Name = "dnivim"
        Me.dnivim.ReadOnly = True
        Me.dnivim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnivim.Size = New System.Drawing.Size(30, 19)
        Me.dnivim.TabIndex = 13
        '
        'ctpdl
        '
        Me.ctpdl.AcceptsReturn = True
        Me.ctpdl.BackColor = System.Drawing.SystemColors.Window
        Me.ctpdl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ctpdl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ctpdl.Location = New System.Drawing.Point(146, 120)
        Me.ctpdl.MaxLength = 0
        Me.ctpdl.Name = "ctpdl"
        Me.ctpdl.ReadOnly = True
        Me.ctpdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ctpdl.Size = New System.Drawing.Size(332, 19)
        Me.ctpdl.TabIndex = 12
        Me.ctpdl.TabStop = False
        '
        'dmrpdl
        '
        Me.dmrpdl.AcceptsReturn = True
        Me.dmrpdl.BackColor = System.Drawing.SystemColors.Window
        Me.dmrpdl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dmrpdl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmrpdl.Location = New System.Drawing.Point(690, 160)
        Me.dmrpdl.MaxLength = 0
        Me.dmrpdl.Name = "dmrpdl"
        Me.dmrpdl.ReadOnly = True
        Me.dmrpdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmrpdl.Size = New System.Drawing.Size(116, 19)
        Me.dmrpdl.TabIndex = 11
        Me.dmrpdl.TabStop = False
        '
        'dnompdl
        '
        Me.dnompdl.AcceptsReturn = True
        Me.dnompdl.BackColor = System.Drawing.SystemColors.Window
        Me.dnompdl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnompdl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnompdl.Location = New System.Drawing.Point(146, 150)
        Me.dnompdl.MaxLength = 0
        Me.dnompdl.Name = "dnompdl"
        Me.dnompdl.ReadOnly = True
        Me.dnompdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnompdl.Size = New System.Drawing.Size(332, 19)
        Me.dnompdl.TabIndex = 10
        Me.dnompdl.TabStop = False
        '
        'dnupdl
        '
        Me.dnupdl.AcceptsReturn = True
        Me.dnupdl.BackColor = System.Drawing.SystemColors.Window
        Me.dnupdl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupdl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupdl.Location = New System.Drawing.Point(692, 110)
        Me.dnupdl.MaxLength = 0
        Me.dnupdl.Name = "dnupdl"
        Me.dnupdl.ReadOnly = True
        Me.dnupdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupdl.Size = New System.Drawing.Size(74, 19)
        Me.dnupdl.TabIndex = 9
        Me.dnupdl.TabStop = False
        '
        'ccocif
        '
        Me.ccocif.AcceptsReturn = True
        Me.ccocif.BackColor = System.Drawing.SystemColors.Window
        Me.ccocif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocif.Location = New System.Drawing.Point(506, 33)
        Me.ccocif.MaxLength = 0
        Me.ccocif.Name = "ccocif"
        Me.ccocif.ReadOnly = True
        Me.ccocif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocif.Size = New System.Drawing.Size(115, 19)
        Me.ccocif.TabIndex = 3
        Me.ccocif.TabStop = False
        Me.ccocif.Visible = False
        '
        'dnupro
        '
        Me.dnupro.AcceptsReturn = True
        Me.dnupro.BackColor = System.Drawing.SystemColors.Window
        Me.dnupro.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnupro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnupro.Location = New System.Drawing.Point(147, 33)
        Me.dnupro.MaxLength = 0
        Me.dnupro.Name = "dnupro"
        Me.dnupro.ReadOnly = True
        Me.dnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnupro.Size = New System.Drawing.Size(107, 19)
        Me.dnupro.TabIndex = 1
        Me.dnupro.TabStop = False
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.Transparent
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(13, 60)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(182, 17)
        Me._Label3_0.TabIndex = 18
        Me._Label3_0.Text = "Parcelle de référence PDL"
        '
        'LblLotMere
        '
        Me.LblLotMere.BackColor = System.Drawing.Color.Transparent
        Me.LblLotMere.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblLotMere.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblLotMere.Location = New System.Drawing.Point(688, 137)
        Me.LblLotMere.Name = "LblLotMere"
        Me.LblLotMere.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblLotMere.Size = New System.Drawing.Size(141, 23)
        Me.LblLotMere.TabIndex = 14
        Me.LblLotMere.Text = "Lot Mère de la PDL"
        '
        'LblNumPdl
        '
        Me.LblNumPdl.BackColor = System.Drawing.Color.Transparent
        Me.LblNumPdl.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNumPdl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNumPdl.Location = New System.Drawing.Point(714, 90)
        Me.LblNumPdl.Name = "LblNumPdl"
        Me.LblNumPdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNumPdl.Size = New System.Drawing.Size(55, 15)
        Me.LblNumPdl.TabIndex = 8
        Me.LblNumPdl.Text = "N°PDL"
        '
        'LblNom
        '
        Me.LblNom.BackColor = System.Drawing.Color.Transparent
        Me.LblNom.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNom.Location = New System.Drawing.Point(7, 152)
        Me.LblNom.Name = "LblNom"
        Me.LblNom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNom.Size = New System.Drawing.Size(123, 17)
        Me.LblNom.TabIndex = 7
        Me.LblNom.Text = "Nom de la PDL"
        '
        'LblCodeCdif
        '
        Me.LblCodeCdif.BackColor = System.Drawing.Color.Transparent
        Me.LblCodeCdif.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCodeCdif.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCodeCdif.Location = New System.Drawing.Point(344, 34)
        Me.LblCodeCdif.Name = "LblCodeCdif"
        Me.LblCodeCdif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCodeCdif.Size = New System.Drawing.Size(177, 19)
        Me.LblCodeCdif.TabIndex = 6
        Me.LblCodeCdif.Text = "Service de rattachement (SAGES)"
        Me.LblCodeCdif.Visible = False
        '
        'LblTypePdl
        '
        Me.LblTypePdl.BackColor = System.Drawing.Color.Transparent
        Me.LblTypePdl.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTypePdl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTypePdl.Location = New System.Drawing.Point(7, 121)
        Me.LblTypePdl.Name = "LblTypePdl"
        Me.LblTypePdl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTypePdl.Size = New System.Drawing.Size(109, 23)
        Me.LblTypePdl.TabIndex = 5
        Me.LblTypePdl.Text = "Type de la PDL"
        '
        'LblNiveauImbrication
        '
        Me.LblNiveauImbrication.BackColor = System.Drawing.Color.Transparent
        Me.LblNiveauImbrication.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblNiveauImbrication.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNiveauImbrication.Location = New System.Drawing.Point(10, 181)
        Me.LblNiveauImbrication.Name = "LblNiveauImbrication"
        Me.LblNiveauImbrication.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblNiveauImbrication.Size = New System.Drawing.Size(129, 17)
        Me.LblNiveauImbrication.TabIndex = 4
        Me.LblNiveauImbrication.Text = "Niveau d'imbrication"
        '
        'LblCompte
        '
        Me.LblCompte.BackColor = System.Drawing.Color.Transparent
        Me.LblCompte.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCompte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompte.Location = New System.Drawing.Point(8, 34)
        Me.LblCompte.Name = "LblCompte"
        Me.LblCompte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCompte.Size = New System.Drawing.Size(140, 15)
        Me.LblCompte.TabIndex = 2
        Me.LblCompte.Text = "N° compte propriétaire"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(0, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(629, 19)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = " PROPRIETE DIVISEE EN LOTS"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPDL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(856, 519)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.ccosec)
        Me.Controls.Add(Me.ccopre)
        Me.Controls.Add(Me.dnupla)
        Me.Controls.Add(Me.dnivim)
        Me.Controls.Add(Me.ctpdl)
        Me.Controls.Add(Me.dmrpdl)
        Me.Controls.Add(Me.dnompdl)
        Me.Controls.Add(Me.dnupdl)
        Me.Controls.Add(Me.ccocif)
        Me.Controls.Add(Me.dnupro)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me.LblLotMere)
        Me.Controls.Add(Me.LblNumPdl)
        Me.Controls.Add(Me.LblNom)
        Me.Controls.Add(Me.LblCodeCdif)
        Me.Controls.Add(Me.LblTypePdl)
        Me.Controls.Add(Me.LblNiveauImbrication)
        Me.Controls.Add(Me.LblCompte)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPDL"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.Frame1.ResumeLayout(False)
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
