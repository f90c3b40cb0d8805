<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlEntite
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'UserControl overrides dispose to clean up the component list.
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
	Friend WithEvents cmdDroite As System.Windows.Forms.Button
    Friend WithEvents cmdGauche As System.Windows.Forms.Button
    Friend WithEvents cmdEntite As System.Windows.Forms.Label
	Friend WithEvents txtEntiteCourante As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctlEntite))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pctEntite = New System.Windows.Forms.Panel
        Me.cmdEntite = New System.Windows.Forms.Label
        Me.cmdDroite = New System.Windows.Forms.Button
        Me.cmdGauche = New System.Windows.Forms.Button
        Me.txtEntiteCourante = New System.Windows.Forms.Label
        Me.imgDroite = New System.Windows.Forms.PictureBox
        Me.imgGauche = New System.Windows.Forms.PictureBox
        Me.pctEntite.SuspendLayout()
        CType(Me.imgDroite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pctEntite
        '
        Me.pctEntite.BackColor = System.Drawing.SystemColors.Window
        Me.pctEntite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pctEntite.Controls.Add(Me.cmdEntite)
        Me.pctEntite.Controls.Add(Me.cmdDroite)
        Me.pctEntite.Controls.Add(Me.cmdGauche)
        Me.pctEntite.Controls.Add(Me.txtEntiteCourante)
        Me.pctEntite.Cursor = System.Windows.Forms.Cursors.Default
        Me.pctEntite.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pctEntite.Location = New System.Drawing.Point(0, 1)
        Me.pctEntite.Name = "pctEntite"
        Me.pctEntite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pctEntite.Size = New System.Drawing.Size(155, 36)
        Me.pctEntite.TabIndex = 0
        Me.pctEntite.TabStop = True
        '
        'cmdEntite
        '
        Me.cmdEntite.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEntite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cmdEntite.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEntite.Enabled = False
        Me.cmdEntite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEntite.Font = New System.Drawing.Font("Comic Sans MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEntite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEntite.Location = New System.Drawing.Point(17, 0)
        Me.cmdEntite.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdEntite.Name = "cmdEntite"
        Me.cmdEntite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEntite.Size = New System.Drawing.Size(121, 17)
        Me.cmdEntite.TabIndex = 1
        Me.cmdEntite.Text = "PARCELLEâ "
        Me.cmdEntite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdEntite.UseCompatibleTextRendering = True
        '
        'cmdDroite
        '
        Me.cmdDroite.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdDroite.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDroite.Enabled = False
        Me.cmdDroite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDroite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDroite.Image = CType(resources.GetObject("cmdDroite.Image"), System.Drawing.Image)
        Me.cmdDroite.Location = New System.Drawing.Point(138, 0)
        Me.cmdDroite.Name = "cmdDroite"
        Me.cmdDroite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDroite.Size = New System.Drawing.Size(17, 17)
        Me.cmdDroite.TabIndex = 3
        Me.cmdDroite.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDroite.UseVisualStyleBackColor = False
        '
        'cmdGauche
        '
        Me.cmdGauche.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdGauche.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGauche.Enabled = False
        Me.cmdGauche.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdGauche.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGauche.Image = CType(resources.GetObject("cmdGauche.Image"), System.Drawing.Image)
        Me.cmdGauche.Location = New System.Drawing.Point(0, 0)
        Me.cmdGauche.Name = "cmdGauche"
        Me.cmdGauche.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGauche.Size = New System.Drawing.Size(17, 17)
        Me.cmdGauche.TabIndex = 2
        Me.cmdGauche.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdGauche.UseVisualStyleBackColor = False
        '
        'txtEntiteCourante
        '
        Me.txtEntiteCourante.AutoEllipsis = True
        Me.txtEntiteCourante.BackColor = System.Drawing.Color.White
        Me.txtEntiteCourante.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEntiteCourante.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtEntiteCourante.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtEntiteCourante.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEntiteCourante.Location = New System.Drawing.Point(-1, 16)
        Me.txtEntiteCourante.Name = "txtEntiteCourante"
        Me.txtEntiteCourante.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEntiteCourante.Size = New System.Drawing.Size(155, 18)
        Me.txtEntiteCourante.TabIndex = 4
        Me.txtEntiteCourante.UseCompatibleTextRendering = True
        '
        'imgDroite
        '
        Me.imgDroite.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgDroite.Image = CType(resources.GetObject("imgDroite.Image"), System.Drawing.Image)
        Me.imgDroite.Location = New System.Drawing.Point(45, 40)
        Me.imgDroite.Name = "imgDroite"
        Me.imgDroite.Size = New System.Drawing.Size(16, 16)
        Me.imgDroite.TabIndex = 1
        Me.imgDroite.TabStop = False
        '
        'imgGauche
        '
        Me.imgGauche.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgGauche.Image = CType(resources.GetObject("imgGauche.Image"), System.Drawing.Image)
        Me.imgGauche.Location = New System.Drawing.Point(17, 39)
        Me.imgGauche.Name = "imgGauche"
        Me.imgGauche.Size = New System.Drawing.Size(16, 16)
        Me.imgGauche.TabIndex = 2
        Me.imgGauche.TabStop = False
        '
        'ctlEntite
        '
        Me.Controls.Add(Me.imgDroite)
        Me.Controls.Add(Me.imgGauche)
        Me.Controls.Add(Me.pctEntite)
        Me.Name = "ctlEntite"
        Me.Size = New System.Drawing.Size(170, 58)
        Me.pctEntite.ResumeLayout(False)
        CType(Me.imgDroite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pctEntite As System.Windows.Forms.Panel
    Friend WithEvents imgDroite As System.Windows.Forms.PictureBox
    Friend WithEvents imgGauche As System.Windows.Forms.PictureBox

#End Region 
End Class
