Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmRedevableTF
	Inherits System.Windows.Forms.Form

	Public redimFait As Boolean

    Private Sub frmRedevableTF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        ' Both pages of the article: the debtors (C1) and the taxed address with the totals (C2).
        MajCtrlTexte(Me, "TF", "C1|C2", False, redimFait, False)
    End Sub

    Public Sub PostTraitement()
        On Error Resume Next
        libcom.Text = MDIDGI.ComboVille.Text
        ' Non-empty codes get leading zeros, e.g. "7" becomes "007"; ccdif gets four digits.
        If ccocom.Text <> "" Then ccocom.Text = VB6.Format(ccocom.Text, "000")
        If ccdif.Text <> "" Then ccdif.Text = VB6.Format(ccdif.Text, "0000")
        If csect.Text <> "" Then csect.Text = VB6.Format(csect.Text, "000")
    End Sub
End Class
