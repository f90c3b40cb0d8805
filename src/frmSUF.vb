' Form that calls MajCtrlTexte when it loads, and whose PostTraitement stores the gnexps text in
' DernExoSUF.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmSUF
	Inherits System.Windows.Forms.Form
	
	
	Dim redimFait As Boolean
	
    Private Sub frmSUF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        redimFait = False
        MajCtrlTexte(Me, "NBAT", "21", False, redimFait, False)

	End Sub
	
	
	Public Sub PostTraitement()
		' Blank or whitespace-only text becomes an empty string; any other text is stored
		' untrimmed.
		If Trim(gnexps.Text) <> "" Then
			DernExoSUF = gnexps.Text
		Else
			DernExoSUF = ""
		End If
	End Sub
End Class
