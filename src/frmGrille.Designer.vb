<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGrille
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents _CommandBar_2 As System.Windows.Forms.Button
	Public WithEvents _CommandBar_1 As System.Windows.Forms.Button
	Public WithEvents _CommandBar_0 As System.Windows.Forms.Button
	Public WithEvents lstValEntite As System.Windows.Forms.ListView
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents CommandBar As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGrille))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._CommandBar_2 = New System.Windows.Forms.Button
        Me._CommandBar_1 = New System.Windows.Forms.Button
        Me._CommandBar_0 = New System.Windows.Forms.Button
        Me.lstValEntite = New System.Windows.Forms.ListView
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me.CommandBar = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        CType(Me.CommandBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_CommandBar_2
        '
        Me._CommandBar_2.BackColor = System.Drawing.SystemColors.Control
        Me._CommandBar_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._CommandBar_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CommandBar_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CommandBar_2.Image = CType(resources.GetObject("_CommandBar_2.Image"), System.Drawing.Image)
        Me.CommandBar.SetIndex(Me._CommandBar_2, CType(2, Short))
        Me._CommandBar_2.Location = New System.Drawing.Point(910, 11)
        Me._CommandBar_2.Margin = New System.Windows.Forms.Padding(4)
        Me._CommandBar_2.Name = "_CommandBar_2"
        Me._CommandBar_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CommandBar_2.Size = New System.Drawing.Size(45, 36)
        Me._CommandBar_2.TabIndex = 4
        Me._CommandBar_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me._CommandBar_2, "Exporter la liste sous html")
        Me._CommandBar_2.UseVisualStyleBackColor = False
        '
        '_CommandBar_1
        '
        Me._CommandBar_1.BackColor = System.Drawing.SystemColors.Control
        Me._CommandBar_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._CommandBar_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CommandBar_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CommandBar_1.Image = CType(resources.GetObject("_CommandBar_1.Image"), System.Drawing.Image)
        Me.CommandBar.SetIndex(Me._CommandBar_1, CType(1, Short))
        Me._CommandBar_1.Location = New System.Drawing.Point(1006, 11)
        Me._CommandBar_1.Margin = New System.Windows.Forms.Padding(4)
        Me._CommandBar_1.Name = "_CommandBar_1"
        Me._CommandBar_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CommandBar_1.Size = New System.Drawing.Size(45, 36)
        Me._CommandBar_1.TabIndex = 2
        Me._CommandBar_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me._CommandBar_1, "Sortir")
        Me._CommandBar_1.UseVisualStyleBackColor = False
        '
        '_CommandBar_0
        '
        Me._CommandBar_0.BackColor = System.Drawing.SystemColors.Control
        Me._CommandBar_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._CommandBar_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._CommandBar_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._CommandBar_0.Image = CType(resources.GetObject("_CommandBar_0.Image"), System.Drawing.Image)
        Me.CommandBar.SetIndex(Me._CommandBar_0, CType(0, Short))
        Me._CommandBar_0.Location = New System.Drawing.Point(958, 11)
        Me._CommandBar_0.Margin = New System.Windows.Forms.Padding(4)
        Me._CommandBar_0.Name = "_CommandBar_0"
        Me._CommandBar_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CommandBar_0.Size = New System.Drawing.Size(45, 36)
        Me._CommandBar_0.TabIndex = 1
        Me._CommandBar_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me._CommandBar_0, "Sélectionner l'enregistrement")
        Me._CommandBar_0.UseVisualStyleBackColor = False
        '
        'lstValEntite
        '
        Me.lstValEntite.FullRowSelect = True
        Me.lstValEntite.GridLines = True
        Me.lstValEntite.HideSelection = False
        Me.lstValEntite.Location = New System.Drawing.Point(5, 49)
        Me.lstValEntite.Margin = New System.Windows.Forms.Padding(0)
        Me.lstValEntite.MultiSelect = False
        Me.lstValEntite.Name = "lstValEntite"
        Me.lstValEntite.Size = New System.Drawing.Size(853, 438)
        Me.lstValEntite.TabIndex = 0
        Me.lstValEntite.UseCompatibleStateImageBehavior = False
        Me.lstValEntite.View = System.Windows.Forms.View.Details
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(567, 21)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Cliquer dans la colonne ""sel"", puis cliquer sur la loupe afin d'afficher un enreg" & _
            "istrement "
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.Transparent
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTitre.Location = New System.Drawing.Point(9, 5)
        Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(732, 30)
        Me.lblTitre.TabIndex = 3
        Me.lblTitre.Text = "Liste des valeurs pour ------>"
        '
        'frmGrille
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1106, 492)
        Me.Controls.Add(Me._CommandBar_2)
        Me.Controls.Add(Me._CommandBar_1)
        Me.Controls.Add(Me._CommandBar_0)
        Me.Controls.Add(Me.lstValEntite)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitre)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 23)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGrille"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Résultat détaillé de la recherche"
        CType(Me.CommandBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
