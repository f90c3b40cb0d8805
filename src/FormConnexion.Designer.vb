<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConnexion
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
	Public WithEvents lblMessage As System.Windows.Forms.Label
	Public WithEvents lblUtilisateur As System.Windows.Forms.Label
	Public WithEvents txtUtilisateur As System.Windows.Forms.TextBox
	Public WithEvents lblMotDePasse As System.Windows.Forms.Label
	Public WithEvents txtMotDePasse As System.Windows.Forms.TextBox
	Public WithEvents cmdValider As System.Windows.Forms.Button
	Public WithEvents cmdQuitter As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.lblMessage = New System.Windows.Forms.Label()
		Me.lblUtilisateur = New System.Windows.Forms.Label()
		Me.txtUtilisateur = New System.Windows.Forms.TextBox()
		Me.lblMotDePasse = New System.Windows.Forms.Label()
		Me.txtMotDePasse = New System.Windows.Forms.TextBox()
		Me.cmdValider = New System.Windows.Forms.Button()
		Me.cmdQuitter = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		Me.Text = "Connexion"
		Me.ClientSize = New System.Drawing.Size(340, 150)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.ControlBox = False
		Me.ShowInTaskbar = False
		Me.AcceptButton = Me.cmdValider
		Me.Name = "FormConnexion"
		Me.lblMessage.Text = "Session inactive : saisissez votre mot de passe."
		Me.lblMessage.Size = New System.Drawing.Size(316, 20)
		Me.lblMessage.Location = New System.Drawing.Point(12, 12)
		Me.lblMessage.TabIndex = 0
		Me.lblMessage.Name = "lblMessage"
		Me.lblUtilisateur.Text = "Utilisateur"
		Me.lblUtilisateur.Size = New System.Drawing.Size(100, 20)
		Me.lblUtilisateur.Location = New System.Drawing.Point(12, 44)
		Me.lblUtilisateur.TabIndex = 1
		Me.lblUtilisateur.Name = "lblUtilisateur"
		Me.txtUtilisateur.ReadOnly = True
		Me.txtUtilisateur.TabStop = False
		Me.txtUtilisateur.Size = New System.Drawing.Size(200, 20)
		Me.txtUtilisateur.Location = New System.Drawing.Point(128, 42)
		Me.txtUtilisateur.TabIndex = 2
		Me.txtUtilisateur.Name = "txtUtilisateur"
		Me.lblMotDePasse.Text = "Mot de passe"
		Me.lblMotDePasse.Size = New System.Drawing.Size(100, 20)
		Me.lblMotDePasse.Location = New System.Drawing.Point(12, 74)
		Me.lblMotDePasse.TabIndex = 3
		Me.lblMotDePasse.Name = "lblMotDePasse"
		Me.txtMotDePasse.PasswordChar = "*"c
		Me.txtMotDePasse.Size = New System.Drawing.Size(200, 20)
		Me.txtMotDePasse.Location = New System.Drawing.Point(128, 72)
		Me.txtMotDePasse.TabIndex = 4
		Me.txtMotDePasse.Name = "txtMotDePasse"
		Me.cmdValider.Text = "&Valider"
		Me.cmdValider.Size = New System.Drawing.Size(90, 28)
		Me.cmdValider.Location = New System.Drawing.Point(142, 110)
		Me.cmdValider.TabIndex = 5
		Me.cmdValider.Name = "cmdValider"
		Me.cmdQuitter.Text = "&Quitter"
		Me.cmdQuitter.Size = New System.Drawing.Size(90, 28)
		Me.cmdQuitter.Location = New System.Drawing.Point(238, 110)
		Me.cmdQuitter.TabIndex = 6
		Me.cmdQuitter.Name = "cmdQuitter"
		Me.Controls.Add(lblMessage)
		Me.Controls.Add(lblUtilisateur)
		Me.Controls.Add(txtUtilisateur)
		Me.Controls.Add(lblMotDePasse)
		Me.Controls.Add(txtMotDePasse)
		Me.Controls.Add(cmdValider)
		Me.Controls.Add(cmdQuitter)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
