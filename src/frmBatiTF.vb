Option Strict Off
Option Explicit On
Friend Class frmBatiTF
	Inherits System.Windows.Forms.Form

	Public redimFait As Boolean

    Private Sub frmBatiTF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        MajCtrlTexte(Me, "TF", "P1", False, redimFait, False)
    End Sub

    Public Sub PostTraitement()
        ' The rates are those of the article's commune (TF/A1 for its ifp).
        ChargerTauxTF(Me)
    End Sub
End Class
