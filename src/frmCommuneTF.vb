Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmCommuneTF
	Inherits System.Windows.Forms.Form

	Public redimFait As Boolean

    Private Sub frmCommuneTF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        MajCtrlTexte(Me, "TF", "A1", False, redimFait, False)
    End Sub

    Public Sub PostTraitement()
        ' Pads the commune code to three digits, e.g. "5" becomes "005"; empty text stays blank.
        If ccocom.Text <> "" Then ccocom.Text = VB6.Format(ccocom.Text, "000")
    End Sub
End Class
