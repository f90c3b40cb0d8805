Option Strict Off
Option Explicit On
Friend Class frmAbout
	' About box (CommandBar(5), mnuApropos, the system menu's About item): the program's name,
	' version, description and copyright as the assembly gives them.

	Private Sub frmAbout_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Icon = MDIDGI.Icon
		Me.Text = "A propos de " & My.Application.Info.Title
		lblTitre.Text = My.Application.Info.ProductName
		lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
		lblDescription.Text = My.Application.Info.Description
		lblCopyright.Text = Trim(My.Application.Info.Copyright & " " & My.Application.Info.CompanyName)
	End Sub

	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Me.Close()
	End Sub
End Class
