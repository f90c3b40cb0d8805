Option Strict Off
Option Explicit On
Friend Class FormConnexion
	' Login form that Timer1 shows after the idle time: the user given on the command line (U:)
	' types his password (M:) again. Only that password lets him go on; he may also quit.

	Private Sub FormConnexion_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Icon = MDIDGI.Icon
		txtUtilisateur.Text = utilisateur
	End Sub

	Private Sub cmdValider_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdValider.Click
		If txtMotDePasse.Text = mdpUtilisateur Then
			txtMotDePasse.Text = ""
			' The idle count starts again from the login.
			compteurTimer = 0
			Me.Close()
		Else
			MsgBox("Mot de passe incorrect !", MsgBoxStyle.Critical)
			txtMotDePasse.Text = ""
			txtMotDePasse.Focus()
		End If
	End Sub

	Private Sub cmdQuitter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQuitter.Click
		Me.Close()
		MDIDGI.Close()
	End Sub
End Class
