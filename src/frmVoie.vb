' Form whose load handler clears redimFait, then passes the form, that flag and "FANR" to
' MajCtrlTexte.
Option Strict Off
Option Explicit On
Friend Class frmVoie
	Inherits System.Windows.Forms.Form

    Dim redimFait As Boolean

	Private Sub frmVoie_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		redimFait = False
		Call MajCtrlTexte(Me, "FANR", "", False, redimFait, False)
	End Sub
End Class
