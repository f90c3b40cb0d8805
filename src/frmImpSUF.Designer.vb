<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpSUF
	Inherits System.Windows.Forms.Form

	'Form remplace la méthode Dispose pour nettoyer la liste des composants.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	Public WithEvents bisufadgrp As System.Windows.Forms.TextBox
	Public WithEvents bisufadreg As System.Windows.Forms.TextBox
	Public WithEvents bisufaddep As System.Windows.Forms.TextBox
	Public WithEvents bisufadcom As System.Windows.Forms.TextBox
	Public WithEvents majposacom As System.Windows.Forms.TextBox
	Public WithEvents lbl_majposacom As System.Windows.Forms.Label
	Public WithEvents _Label40_1 As System.Windows.Forms.Label
	Public WithEvents _Label40_0 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Label40 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.bisufadgrp = New System.Windows.Forms.TextBox
		Me.bisufadreg = New System.Windows.Forms.TextBox
		Me.bisufaddep = New System.Windows.Forms.TextBox
		Me.bisufadcom = New System.Windows.Forms.TextBox
		Me.majposacom = New System.Windows.Forms.TextBox
		Me.lbl_majposacom = New System.Windows.Forms.Label
		Me._Label40_1 = New System.Windows.Forms.Label
		Me._Label40_0 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me.Label40 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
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
		Me.ShapeContainer1.TabIndex = 12
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_0.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		Me._Surface_0.Location = New System.Drawing.Point(3, 23)
		Me._Surface_0.Name = "_Surface_0"
		Me._Surface_0.Size = New System.Drawing.Size(627, 72)
		'
		'bisufadgrp
		'
		Me.bisufadgrp.AcceptsReturn = True
		Me.bisufadgrp.BackColor = System.Drawing.SystemColors.Window
		Me.bisufadgrp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bisufadgrp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bisufadgrp.Location = New System.Drawing.Point(248, 49)
		Me.bisufadgrp.MaxLength = 0
		Me.bisufadgrp.Name = "bisufadgrp"
		Me.bisufadgrp.ReadOnly = True
		Me.bisufadgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bisufadgrp.Size = New System.Drawing.Size(123, 21)
		Me.bisufadgrp.TabIndex = 5
		Me.bisufadgrp.TabStop = False
		Me.bisufadgrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bisufadreg
		'
		Me.bisufadreg.AcceptsReturn = True
		Me.bisufadreg.BackColor = System.Drawing.SystemColors.Window
		Me.bisufadreg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bisufadreg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bisufadreg.Location = New System.Drawing.Point(504, 49)
		Me.bisufadreg.MaxLength = 0
		Me.bisufadreg.Name = "bisufadreg"
		Me.bisufadreg.ReadOnly = True
		Me.bisufadreg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bisufadreg.Size = New System.Drawing.Size(123, 21)
		Me.bisufadreg.TabIndex = 4
		Me.bisufadreg.TabStop = False
		Me.bisufadreg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bisufaddep
		'
		Me.bisufaddep.AcceptsReturn = True
		Me.bisufaddep.BackColor = System.Drawing.SystemColors.Window
		Me.bisufaddep.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bisufaddep.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bisufaddep.Location = New System.Drawing.Point(377, 49)
		Me.bisufaddep.MaxLength = 0
		Me.bisufaddep.Name = "bisufaddep"
		Me.bisufaddep.ReadOnly = True
		Me.bisufaddep.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bisufaddep.Size = New System.Drawing.Size(123, 21)
		Me.bisufaddep.TabIndex = 3
		Me.bisufaddep.TabStop = False
		Me.bisufaddep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bisufadcom
		'
		Me.bisufadcom.AcceptsReturn = True
		Me.bisufadcom.BackColor = System.Drawing.SystemColors.Window
		Me.bisufadcom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bisufadcom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bisufadcom.Location = New System.Drawing.Point(121, 49)
		Me.bisufadcom.MaxLength = 0
		Me.bisufadcom.Name = "bisufadcom"
		Me.bisufadcom.ReadOnly = True
		Me.bisufadcom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bisufadcom.Size = New System.Drawing.Size(123, 21)
		Me.bisufadcom.TabIndex = 2
		Me.bisufadcom.TabStop = False
		Me.bisufadcom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'majposacom
		'
		Me.majposacom.AcceptsReturn = True
		Me.majposacom.BackColor = System.Drawing.SystemColors.Window
		Me.majposacom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.majposacom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.majposacom.Location = New System.Drawing.Point(121, 72)
		Me.majposacom.MaxLength = 0
		Me.majposacom.Name = "majposacom"
		Me.majposacom.ReadOnly = True
		Me.majposacom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.majposacom.Size = New System.Drawing.Size(123, 21)
		Me.majposacom.TabIndex = 1
		Me.majposacom.TabStop = False
		Me.majposacom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lbl_majposacom
		'
		Me.lbl_majposacom.BackColor = System.Drawing.Color.Transparent
		Me.lbl_majposacom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_majposacom.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_majposacom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_majposacom.Location = New System.Drawing.Point(3, 70)
		Me.lbl_majposacom.Name = "lbl_majposacom"
		Me.lbl_majposacom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_majposacom.Size = New System.Drawing.Size(627, 25)
		Me.lbl_majposacom.TabIndex = 11
		Me.lbl_majposacom.Text = "Majoration TC"
		'
		'_Label40_1
		'
		Me._Label40_1.BackColor = System.Drawing.Color.Transparent
		Me._Label40_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label40_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label40_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label40.SetIndex(Me._Label40_1, CType(1, Short))
		Me._Label40_1.Location = New System.Drawing.Point(3, 47)
		Me._Label40_1.Name = "_Label40_1"
		Me._Label40_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label40_1.Size = New System.Drawing.Size(627, 24)
		Me._Label40_1.TabIndex = 10
		Me._Label40_1.Text = "Base d'imposition"
		'
		'_Label40_0
		'
		Me._Label40_0.BackColor = System.Drawing.Color.Transparent
		Me._Label40_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label40_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label40_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label40.SetIndex(Me._Label40_0, CType(0, Short))
		Me._Label40_0.Location = New System.Drawing.Point(118, 23)
		Me._Label40_0.Name = "_Label40_0"
		Me._Label40_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label40_0.Size = New System.Drawing.Size(129, 72)
		Me._Label40_0.TabIndex = 9
		Me._Label40_0.Text = "Commune"
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.Color.Transparent
		Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label41.Location = New System.Drawing.Point(374, 23)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(129, 72)
		Me.Label41.TabIndex = 8
		Me.Label41.Text = "Taxe additionnelle"
		'
		'Label42
		'
		Me.Label42.BackColor = System.Drawing.Color.Transparent
		Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label42.Location = New System.Drawing.Point(502, 23)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(128, 72)
		Me.Label42.TabIndex = 7
		Me.Label42.Text = "Taxe spécial d'équipement"
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.Color.Transparent
		Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label43.Location = New System.Drawing.Point(246, 23)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(129, 72)
		Me.Label43.TabIndex = 6
		Me.Label43.Text = "Groupement de communes"
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(2, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(629, 19)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = "IMPOSITION DE LA SUF"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmImpSUF
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(657, 374)
		Me.Controls.Add(Me.bisufadgrp)
		Me.Controls.Add(Me.bisufadreg)
		Me.Controls.Add(Me.bisufaddep)
		Me.Controls.Add(Me.bisufadcom)
		Me.Controls.Add(Me.majposacom)
		Me.Controls.Add(Me.lbl_majposacom)
		Me.Controls.Add(Me._Label40_1)
		Me.Controls.Add(Me._Label40_0)
		Me.Controls.Add(Me.Label41)
		Me.Controls.Add(Me.Label42)
		Me.Controls.Add(Me.Label43)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "frmImpSUF"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
End Class
