' On load, the form clears a flag, then passes itself and that flag to DORROREL_Util.MajCtrlTexte.
Option Strict Off
Option Explicit On
Partial Friend Class frmDep
	Inherits System.Windows.Forms.Form
	Dim redimFait As Boolean

    Private Sub frmDep_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Set just before the call, so the helper receives False on every load.
        redimFait = False
        DORROREL_Util.MajCtrlTexte(Me, "BATI", "60", False, redimFait, False)
    End Sub
End Class
