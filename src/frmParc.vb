' Form whose load clears a flag and passes itself to MajCtrlTexte, and whose PreTraitement runs
' MajInfoVoie, then sets MDIDGI.entiteParc.EnCours to True.
Option Strict Off
Option Explicit On
Friend Class frmParc
	Inherits System.Windows.Forms.Form

    Dim redimFait As Boolean
	
    Private Sub frmParc_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Cleared on every load before MajCtrlTexte receives it.
        redimFait = False
        MajCtrlTexte(Me, "NBAT", "10", False, redimFait, False)
    End Sub
	
	Public Sub PreTraitement()
	
		MajInfoVoie(Me)
        MDIDGI.entiteParc.EnCours = True

    End Sub
	
End Class
