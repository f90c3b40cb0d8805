<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDNH
#Region "Code généré par le Concepteur Windows Form "
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Requise par le Concepteur Windows Form
	Private components As System.ComponentModel.IContainer

	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.
	' Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
		Me.ccocac = New System.Windows.Forms.TextBox()
		Me.vsurb1 = New System.Windows.Forms.TextBox()
		Me.vsurb2 = New System.Windows.Forms.TextBox()
		Me.ccogrb = New System.Windows.Forms.TextBox()
		Me.vsupot = New System.Windows.Forms.TextBox()
		Me.vsurz1 = New System.Windows.Forms.TextBox()
		Me.vsurz2 = New System.Windows.Forms.TextBox()
		Me.vsurz3 = New System.Windows.Forms.TextBox()
		Me.vsurzt = New System.Windows.Forms.TextBox()
		Me.lbl_ccocac = New System.Windows.Forms.Label()
		Me._label2_1 = New System.Windows.Forms.Label()
		Me._label2_0 = New System.Windows.Forms.Label()
		Me.lbl_ccogrb = New System.Windows.Forms.Label()
		Me.lblTitre = New System.Windows.Forms.Label()
		Me.lbl_vsupot = New System.Windows.Forms.Label()
		Me._label2_121 = New System.Windows.Forms.Label()
		Me._label2_122 = New System.Windows.Forms.Label()
		Me._label2_123 = New System.Windows.Forms.Label()
		Me._label2_124 = New System.Windows.Forms.Label()
		Me._label2_125 = New System.Windows.Forms.Label()
		Me._label2_126 = New System.Windows.Forms.Label()
		Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.Surface = New ZalmeTra.RectangleShapeArray(components)
		CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1})
		Me.ShapeContainer1.Size = New System.Drawing.Size(1177, 381)
		Me.ShapeContainer1.TabIndex = 21
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		Me._Surface_0.Location = New System.Drawing.Point(2, 23)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(628, 296)
		'
		'_Surface_1
		'
		Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_1.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
		Me._Surface_1.Location = New System.Drawing.Point(726, 22)
		Me._Surface_1.Name = "_Surface_1"
		Me._Surface_1.Size = New System.Drawing.Size(257, 92)
		Me._Surface_1.Visible = False
		'
		'ccocac
		'
		Me.ccocac.AcceptsReturn = True
		Me.ccocac.BackColor = System.Drawing.SystemColors.Window
		Me.ccocac.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccocac.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccocac.Location = New System.Drawing.Point(622, 264)
		Me.ccocac.MaxLength = 0
		Me.ccocac.Name = "ccocac"
		Me.ccocac.ReadOnly = True
		Me.ccocac.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccocac.Size = New System.Drawing.Size(76, 21)
		Me.ccocac.TabIndex = 19
		Me.ccocac.TabStop = False
		Me.ccocac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vsurb1
		'
		Me.vsurb1.AcceptsReturn = True
		Me.vsurb1.BackColor = System.Drawing.SystemColors.Window
		Me.vsurb1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vsurb1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vsurb1.Location = New System.Drawing.Point(308, 160)
		Me.vsurb1.MaxLength = 0
		Me.vsurb1.Name = "vsurb1"
		Me.vsurb1.ReadOnly = True
		Me.vsurb1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vsurb1.Size = New System.Drawing.Size(76, 21)
		Me.vsurb1.TabIndex = 17
		Me.vsurb1.TabStop = False
		Me.vsurb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vsurb2
		'
		Me.vsurb2.AcceptsReturn = True
		Me.vsurb2.BackColor = System.Drawing.SystemColors.Window
		Me.vsurb2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vsurb2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vsurb2.Location = New System.Drawing.Point(308, 200)
		Me.vsurb2.MaxLength = 0
		Me.vsurb2.Name = "vsurb2"
		Me.vsurb2.ReadOnly = True
		Me.vsurb2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vsurb2.Size = New System.Drawing.Size(76, 21)
		Me.vsurb2.TabIndex = 15
		Me.vsurb2.TabStop = False
		Me.vsurb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ccogrb
		'
		Me.ccogrb.AcceptsReturn = True
		Me.ccogrb.BackColor = System.Drawing.SystemColors.Window
		Me.ccogrb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ccogrb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ccogrb.Location = New System.Drawing.Point(1064, 326)
		Me.ccogrb.MaxLength = 0
		Me.ccogrb.Name = "ccogrb"
		Me.ccogrb.ReadOnly = True
		Me.ccogrb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccogrb.Size = New System.Drawing.Size(76, 21)
		Me.ccogrb.TabIndex = 13
		Me.ccogrb.TabStop = False
		Me.ccogrb.Visible = False
		'
		'vsupot
		'
		Me.vsupot.AcceptsReturn = True
		Me.vsupot.BackColor = System.Drawing.SystemColors.Window
		Me.vsupot.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vsupot.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vsupot.Location = New System.Drawing.Point(308, 241)
		Me.vsupot.MaxLength = 0
		Me.vsupot.Name = "vsupot"
		Me.vsupot.ReadOnly = True
		Me.vsupot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vsupot.Size = New System.Drawing.Size(76, 21)
		Me.vsupot.TabIndex = 4
		Me.vsupot.TabStop = False
		Me.vsupot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vsurz1
		'
		Me.vsurz1.AcceptsReturn = True
		Me.vsurz1.BackColor = System.Drawing.SystemColors.Window
		Me.vsurz1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vsurz1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vsurz1.Location = New System.Drawing.Point(308, 41)
		Me.vsurz1.MaxLength = 0
		Me.vsurz1.Name = "vsurz1"
		Me.vsurz1.ReadOnly = True
		Me.vsurz1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vsurz1.Size = New System.Drawing.Size(76, 21)
		Me.vsurz1.TabIndex = 3
		Me.vsurz1.TabStop = False
		Me.vsurz1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vsurz2
		'
		Me.vsurz2.AcceptsReturn = True
		Me.vsurz2.BackColor = System.Drawing.SystemColors.Window
		Me.vsurz2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vsurz2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vsurz2.Location = New System.Drawing.Point(308, 81)
		Me.vsurz2.MaxLength = 0
		Me.vsurz2.Name = "vsurz2"
		Me.vsurz2.ReadOnly = True
		Me.vsurz2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vsurz2.Size = New System.Drawing.Size(76, 21)
		Me.vsurz2.TabIndex = 2
		Me.vsurz2.TabStop = False
		Me.vsurz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vsurz3
		'
		Me.vsurz3.AcceptsReturn = True
		Me.vsurz3.BackColor = System.Drawing.SystemColors.Window
		Me.vsurz3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vsurz3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vsurz3.Location = New System.Drawing.Point(308, 121)
		Me.vsurz3.MaxLength = 0
		Me.vsurz3.Name = "vsurz3"
		Me.vsurz3.ReadOnly = True
		Me.vsurz3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vsurz3.Size = New System.Drawing.Size(76, 21)
		Me.vsurz3.TabIndex = 1
		Me.vsurz3.TabStop = False
		Me.vsurz3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vsurzt
		'
		Me.vsurzt.AcceptsReturn = True
		Me.vsurzt.BackColor = System.Drawing.SystemColors.Window
		Me.vsurzt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vsurzt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vsurzt.Location = New System.Drawing.Point(1073, 281)
		Me.vsurzt.MaxLength = 0
		Me.vsurzt.Name = "vsurzt"
		Me.vsurzt.ReadOnly = True
		Me.vsurzt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vsurzt.Size = New System.Drawing.Size(76, 21)
		Me.vsurzt.TabIndex = 0
		Me.vsurzt.TabStop = False
		Me.vsurzt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.vsurzt.Visible = False
		'
		'lbl_ccocac
		'
		Me.lbl_ccocac.BackColor = System.Drawing.Color.Transparent
		Me.lbl_ccocac.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_ccocac.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_ccocac.Location = New System.Drawing.Point(485, 267)
		Me.lbl_ccocac.Name = "lbl_ccocac"
		Me.lbl_ccocac.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_ccocac.Size = New System.Drawing.Size(132, 28)
		Me.lbl_ccocac.TabIndex = 20
		Me.lbl_ccocac.Text = "Catégorie"
		'
		'_label2_1
		'
		Me._label2_1.BackColor = System.Drawing.Color.Transparent
		Me._label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_1, CType(1, Short))
		Me._label2_1.Location = New System.Drawing.Point(13, 162)
		Me._label2_1.Name = "_label2_1"
		Me._label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_1.Size = New System.Drawing.Size(290, 26)
		Me._label2_1.TabIndex = 18
		Me._label2_1.Text = "Espace de stationnement couvert PK1"
		'
		'_label2_0
		'
		Me._label2_0.BackColor = System.Drawing.Color.Transparent
		Me._label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_0, CType(0, Short))
		Me._label2_0.Location = New System.Drawing.Point(14, 205)
		Me._label2_0.Name = "_label2_0"
		Me._label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_0.Size = New System.Drawing.Size(290, 27)
		Me._label2_0.TabIndex = 16
		Me._label2_0.Text = "Espace de stationnement non couvert PK2"
		'
		'lbl_ccogrb
		'
		Me.lbl_ccogrb.BackColor = System.Drawing.Color.Transparent
		Me.lbl_ccogrb.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_ccogrb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_ccogrb.Location = New System.Drawing.Point(815, 329)
		Me.lbl_ccogrb.Name = "lbl_ccogrb"
		Me.lbl_ccogrb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_ccogrb.Size = New System.Drawing.Size(113, 18)
		Me.lbl_ccogrb.TabIndex = 14
		Me.lbl_ccogrb.Text = "Sous groupe révisé"
		Me.lbl_ccogrb.Visible = False
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(0, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(734, 19)
		Me.lblTitre.TabIndex = 12
		Me.lblTitre.Text = "DESCRIPTIF PROFESSIONNEL"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lbl_vsupot
		'
		Me.lbl_vsupot.BackColor = System.Drawing.Color.Transparent
		Me.lbl_vsupot.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_vsupot.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_vsupot.Location = New System.Drawing.Point(13, 244)
		Me.lbl_vsupot.Name = "lbl_vsupot"
		Me.lbl_vsupot.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_vsupot.Size = New System.Drawing.Size(290, 28)
		Me.lbl_vsupot.TabIndex = 11
		Me.lbl_vsupot.Text = "Surface pondérée"
		'
		'_label2_121
		'
		Me._label2_121.BackColor = System.Drawing.Color.Transparent
		Me._label2_121.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_121.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_121, CType(121, Short))
		Me._label2_121.Location = New System.Drawing.Point(13, 43)
		Me._label2_121.Name = "_label2_121"
		Me._label2_121.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_121.Size = New System.Drawing.Size(290, 28)
		Me._label2_121.TabIndex = 10
		Me._label2_121.Text = "Surface des parties principales P1"
		'
		'_label2_122
		'
		Me._label2_122.BackColor = System.Drawing.Color.Transparent
		Me._label2_122.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_122.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_122, CType(122, Short))
		Me._label2_122.Location = New System.Drawing.Point(13, 83)
		Me._label2_122.Name = "_label2_122"
		Me._label2_122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_122.Size = New System.Drawing.Size(290, 27)
		Me._label2_122.TabIndex = 9
		Me._label2_122.Text = "Surface des parties secondaires couvertes P2"
		'
		'_label2_123
		'
		Me._label2_123.BackColor = System.Drawing.Color.Transparent
		Me._label2_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_123.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_123, CType(123, Short))
		Me._label2_123.Location = New System.Drawing.Point(13, 123)
		Me._label2_123.Name = "_label2_123"
		Me._label2_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_123.Size = New System.Drawing.Size(290, 26)
		Me._label2_123.TabIndex = 8
		Me._label2_123.Text = "Surface des parties secondaires non couvertes P3"
		'
		'_label2_124
		'
		Me._label2_124.BackColor = System.Drawing.Color.Transparent
		Me._label2_124.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_124.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_124, CType(124, Short))
		Me._label2_124.Location = New System.Drawing.Point(779, 286)
		Me._label2_124.Name = "_label2_124"
		Me._label2_124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_124.Size = New System.Drawing.Size(290, 27)
		Me._label2_124.TabIndex = 7
		Me._label2_124.Text = "Surface réelle totale"
		Me._label2_124.Visible = False
		'
		'_label2_125
		'
		Me._label2_125.BackColor = System.Drawing.Color.Transparent
		Me._label2_125.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_125.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_125, CType(125, Short))
		Me._label2_125.Location = New System.Drawing.Point(856, 40)
		Me._label2_125.Name = "_label2_125"
		Me._label2_125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_125.Size = New System.Drawing.Size(160, 18)
		Me._label2_125.TabIndex = 6
		Me._label2_125.Text = "Surface réelle des bureaux 1"
		Me._label2_125.Visible = False
		'
		'_label2_126
		'
		Me._label2_126.BackColor = System.Drawing.Color.Transparent
		Me._label2_126.Cursor = System.Windows.Forms.Cursors.Default
		Me._label2_126.ForeColor = System.Drawing.SystemColors.ControlText
		Me.label2.SetIndex(Me._label2_126, CType(126, Short))
		Me._label2_126.Location = New System.Drawing.Point(856, 81)
		Me._label2_126.Name = "_label2_126"
		Me._label2_126.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._label2_126.Size = New System.Drawing.Size(160, 18)
		Me._label2_126.TabIndex = 5
		Me._label2_126.Text = "Surface réelle des bureaux 2"
		Me._label2_126.Visible = False
		'
		'frmDNH
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1177, 381)
		Me.Controls.Add(Me.ccocac)
		Me.Controls.Add(Me.vsurb1)
		Me.Controls.Add(Me.vsurb2)
		Me.Controls.Add(Me.ccogrb)
		Me.Controls.Add(Me.vsupot)
		Me.Controls.Add(Me.vsurz1)
		Me.Controls.Add(Me.vsurz2)
		Me.Controls.Add(Me.vsurz3)
		Me.Controls.Add(Me.vsurzt)
		Me.Controls.Add(Me.lbl_ccocac)
		Me.Controls.Add(Me._label2_1)
		Me.Controls.Add(Me._label2_0)
		Me.Controls.Add(Me.lbl_ccogrb)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me.lbl_vsupot)
		Me.Controls.Add(Me._label2_121)
		Me.Controls.Add(Me._label2_122)
		Me.Controls.Add(Me._label2_123)
		Me.Controls.Add(Me._label2_124)
		Me.Controls.Add(Me._label2_125)
		Me.Controls.Add(Me._label2_126)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmDNH"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		CType(Me.label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents ccocac As System.Windows.Forms.TextBox
	Public WithEvents vsurb1 As System.Windows.Forms.TextBox
	Public WithEvents vsurb2 As System.Windows.Forms.TextBox
	Public WithEvents ccogrb As System.Windows.Forms.TextBox
	Public WithEvents vsupot As System.Windows.Forms.TextBox
	Public WithEvents vsurz1 As System.Windows.Forms.TextBox
	Public WithEvents vsurz2 As System.Windows.Forms.TextBox
	Public WithEvents vsurz3 As System.Windows.Forms.TextBox
	Public WithEvents vsurzt As System.Windows.Forms.TextBox
	Public WithEvents lbl_ccocac As System.Windows.Forms.Label
	Public WithEvents _label2_1 As System.Windows.Forms.Label
	Public WithEvents _label2_0 As System.Windows.Forms.Label
	Public WithEvents lbl_ccogrb As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents lbl_vsupot As System.Windows.Forms.Label
	Public WithEvents _label2_121 As System.Windows.Forms.Label
    Public WithEvents _label2_122 As System.Windows.Forms.Label
    Public WithEvents _label2_123 As System.Windows.Forms.Label
    Public WithEvents _label2_124 As System.Windows.Forms.Label
    Public WithEvents _label2_125 As System.Windows.Forms.Label
	Public WithEvents _label2_126 As System.Windows.Forms.Label
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
#End Region
End Class
