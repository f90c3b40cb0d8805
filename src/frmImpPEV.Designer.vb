<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpPEV
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	Public WithEvents vlbaicom As System.Windows.Forms.TextBox
	Public WithEvents vlbaidep As System.Windows.Forms.TextBox
	Public WithEvents vlbaiacom As System.Windows.Forms.TextBox
	Public WithEvents vlbaiadep As System.Windows.Forms.TextBox
	Public WithEvents vlbaiareg As System.Windows.Forms.TextBox
	Public WithEvents bipevlacom As System.Windows.Forms.TextBox
	Public WithEvents bipevladep As System.Windows.Forms.TextBox
	Public WithEvents bateom As System.Windows.Forms.TextBox
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents lbl_bateom As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.vlbaicom = New System.Windows.Forms.TextBox
		Me.vlbaidep = New System.Windows.Forms.TextBox
		Me.vlbaiacom = New System.Windows.Forms.TextBox
		Me.vlbaiadep = New System.Windows.Forms.TextBox
		Me.vlbaiareg = New System.Windows.Forms.TextBox
		Me.bipevlacom = New System.Windows.Forms.TextBox
		Me.bipevladep = New System.Windows.Forms.TextBox
		Me.bateom = New System.Windows.Forms.TextBox
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me.lbl_bateom = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me.Surface = New RectangleShapeArray(Me.components)
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0})
		Me.ShapeContainer1.Size = New System.Drawing.Size(657, 374)
		Me.ShapeContainer1.TabIndex = 20
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		Me._Surface_0.Location = New System.Drawing.Point(3, 23)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(627, 118)
		'
		'vlbaicom
		'
		Me.vlbaicom.BackColor = System.Drawing.SystemColors.Window
		Me.vlbaicom.Location = New System.Drawing.Point(121, 49)
		Me.vlbaicom.Name = "vlbaicom"
		Me.vlbaicom.ReadOnly = True
		Me.vlbaicom.Size = New System.Drawing.Size(123, 21)
		Me.vlbaicom.TabIndex = 2
		Me.vlbaicom.TabStop = False
		Me.vlbaicom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vlbaidep
		'
		Me.vlbaidep.BackColor = System.Drawing.SystemColors.Window
		Me.vlbaidep.Location = New System.Drawing.Point(248, 49)
		Me.vlbaidep.Name = "vlbaidep"
		Me.vlbaidep.ReadOnly = True
		Me.vlbaidep.Size = New System.Drawing.Size(123, 21)
		Me.vlbaidep.TabIndex = 3
		Me.vlbaidep.TabStop = False
		Me.vlbaidep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vlbaiacom
		'
		Me.vlbaiacom.BackColor = System.Drawing.SystemColors.Window
		Me.vlbaiacom.Location = New System.Drawing.Point(121, 72)
		Me.vlbaiacom.Name = "vlbaiacom"
		Me.vlbaiacom.ReadOnly = True
		Me.vlbaiacom.Size = New System.Drawing.Size(123, 21)
		Me.vlbaiacom.TabIndex = 4
		Me.vlbaiacom.TabStop = False
		Me.vlbaiacom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vlbaiadep
		'
		Me.vlbaiadep.BackColor = System.Drawing.SystemColors.Window
		Me.vlbaiadep.Location = New System.Drawing.Point(248, 72)
		Me.vlbaiadep.Name = "vlbaiadep"
		Me.vlbaiadep.ReadOnly = True
		Me.vlbaiadep.Size = New System.Drawing.Size(123, 21)
		Me.vlbaiadep.TabIndex = 5
		Me.vlbaiadep.TabStop = False
		Me.vlbaiadep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vlbaiareg
		'
		Me.vlbaiareg.BackColor = System.Drawing.SystemColors.Window
		Me.vlbaiareg.Location = New System.Drawing.Point(377, 72)
		Me.vlbaiareg.Name = "vlbaiareg"
		Me.vlbaiareg.ReadOnly = True
		Me.vlbaiareg.Size = New System.Drawing.Size(123, 21)
		Me.vlbaiareg.TabIndex = 6
		Me.vlbaiareg.TabStop = False
		Me.vlbaiareg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bipevlacom
		'
		Me.bipevlacom.BackColor = System.Drawing.SystemColors.Window
		Me.bipevlacom.Location = New System.Drawing.Point(121, 95)
		Me.bipevlacom.Name = "bipevlacom"
		Me.bipevlacom.ReadOnly = True
		Me.bipevlacom.Size = New System.Drawing.Size(123, 21)
		Me.bipevlacom.TabIndex = 7
		Me.bipevlacom.TabStop = False
		Me.bipevlacom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bipevladep
		'
		Me.bipevladep.BackColor = System.Drawing.SystemColors.Window
		Me.bipevladep.Location = New System.Drawing.Point(248, 95)
		Me.bipevladep.Name = "bipevladep"
		Me.bipevladep.ReadOnly = True
		Me.bipevladep.Size = New System.Drawing.Size(123, 21)
		Me.bipevladep.TabIndex = 8
		Me.bipevladep.TabStop = False
		Me.bipevladep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bateom
		'
		Me.bateom.BackColor = System.Drawing.SystemColors.Window
		Me.bateom.Location = New System.Drawing.Point(121, 118)
		Me.bateom.Name = "bateom"
		Me.bateom.ReadOnly = True
		Me.bateom.Size = New System.Drawing.Size(123, 21)
		Me.bateom.TabIndex = 9
		Me.bateom.TabStop = False
		Me.bateom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.Color.Transparent
		Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_0.Location = New System.Drawing.Point(3, 47)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.Size = New System.Drawing.Size(627, 24)
		Me._Label1_0.TabIndex = 10
		Me._Label1_0.Text = "Valeur locative brute"
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.Color.Transparent
		Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_1.Location = New System.Drawing.Point(3, 70)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.Size = New System.Drawing.Size(627, 24)
		Me._Label1_1.TabIndex = 11
		Me._Label1_1.Text = "VL de l'année"
		'
		'_Label1_2
		'
		Me._Label1_2.BackColor = System.Drawing.Color.Transparent
		Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label1_2.Location = New System.Drawing.Point(3, 93)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.Size = New System.Drawing.Size(627, 24)
		Me._Label1_2.TabIndex = 12
		Me._Label1_2.Text = "Base d'imposition"
		'
		'lbl_bateom
		'
		Me.lbl_bateom.BackColor = System.Drawing.Color.Transparent
		Me.lbl_bateom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_bateom.Location = New System.Drawing.Point(3, 116)
		Me.lbl_bateom.Name = "lbl_bateom"
		Me.lbl_bateom.Size = New System.Drawing.Size(627, 25)
		Me.lbl_bateom.TabIndex = 13
		Me.lbl_bateom.Text = "Base TEOM"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(118, 23)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(129, 118)
		Me.Label2.TabIndex = 14
		Me.Label2.Text = "Commune"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Location = New System.Drawing.Point(246, 23)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(129, 118)
		Me.Label3.TabIndex = 15
		Me.Label3.Text = "Département"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4.Location = New System.Drawing.Point(374, 23)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(129, 118)
		Me.Label4.TabIndex = 16
		Me.Label4.Text = "Région"
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.Location = New System.Drawing.Point(2, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.Size = New System.Drawing.Size(629, 19)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = "IMPOSITION DE LA PEV"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmImpPEV
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(657, 374)
		Me.Controls.Add(Me.vlbaicom)
		Me.Controls.Add(Me.vlbaidep)
		Me.Controls.Add(Me.vlbaiacom)
		Me.Controls.Add(Me.vlbaiadep)
		Me.Controls.Add(Me.vlbaiareg)
		Me.Controls.Add(Me.bipevlacom)
		Me.Controls.Add(Me.bipevladep)
		Me.Controls.Add(Me.bateom)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me.lbl_bateom)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmImpPEV"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
