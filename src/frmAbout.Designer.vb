<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
	Inherits System.Windows.Forms.Form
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
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents lblDescription As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents cmdOK As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.lblTitre = New System.Windows.Forms.Label()
		Me.lblVersion = New System.Windows.Forms.Label()
		Me.lblDescription = New System.Windows.Forms.Label()
		Me.lblCopyright = New System.Windows.Forms.Label()
		Me.cmdOK = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		Me.ClientSize = New System.Drawing.Size(360, 190)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.AcceptButton = Me.cmdOK
		Me.CancelButton = Me.cmdOK
		Me.Name = "frmAbout"
		Me.lblTitre.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
		Me.lblTitre.Size = New System.Drawing.Size(336, 28)
		Me.lblTitre.Location = New System.Drawing.Point(12, 12)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Name = "lblTitre"
		Me.lblVersion.Size = New System.Drawing.Size(336, 20)
		Me.lblVersion.Location = New System.Drawing.Point(12, 48)
		Me.lblVersion.TabIndex = 1
		Me.lblVersion.Name = "lblVersion"
		Me.lblDescription.Size = New System.Drawing.Size(336, 40)
		Me.lblDescription.Location = New System.Drawing.Point(12, 72)
		Me.lblDescription.TabIndex = 2
		Me.lblDescription.Name = "lblDescription"
		Me.lblCopyright.Size = New System.Drawing.Size(336, 20)
		Me.lblCopyright.Location = New System.Drawing.Point(12, 116)
		Me.lblCopyright.TabIndex = 3
		Me.lblCopyright.Name = "lblCopyright"
		Me.cmdOK.Text = "&OK"
		Me.cmdOK.Size = New System.Drawing.Size(90, 28)
		Me.cmdOK.Location = New System.Drawing.Point(258, 150)
		Me.cmdOK.TabIndex = 4
		Me.cmdOK.Name = "cmdOK"
		Me.Controls.Add(lblTitre)
		Me.Controls.Add(lblVersion)
		Me.Controls.Add(lblDescription)
		Me.Controls.Add(lblCopyright)
		Me.Controls.Add(cmdOK)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
