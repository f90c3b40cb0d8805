' Form that passes itself to a shared utility when loading, and whose post-processing step hides
' the ccocif control.
Option Strict Off
Option Explicit On
Friend Class frmPDL
	Inherits System.Windows.Forms.Form
	Dim redimFait As Boolean

	Private Sub frmPDL_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        DORROREL_Util.MajCtrlTexte(Me, "FPDL", "10", False, redimFait, False)

	End Sub
	
	Public Sub PostTraitement()
        ' Errors are ignored here, so a failure while hiding ccocif never reaches the caller.
        On Error Resume Next

		ccocif.Visible = False
		
	End Sub
End Class
