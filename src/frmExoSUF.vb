' Form that hands NBAT and 30 to MajCtrlTexte on load, and whose PostTraitement rewrites several
' displayed field texts.
Option Strict Off
Option Explicit On
Friend Class frmExoSUF
	Inherits System.Windows.Forms.Form
	Dim redimFait As Boolean
	Private Sub frmExoSUF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		redimFait = False
		
		MajCtrlTexte(Me, "NBAT", "30", False, redimFait, False)
		
	End Sub
	
	Public Sub PostTraitement()
		If Trim(DernExoSUF) <> "" Then
			gnexps.Text = DernExoSUF
		Else
			gnexps.Text = ""
		End If
		If pexn.Text <> "" Then
			' Turns a rate such as 5/100 into 5%, replacing every occurrence.
			If InStr(pexn.Text, "/100") > 0 Then
				pexn.Text = Replace(pexn.Text, "/100", "%")
			End If
		End If
		' This label, like 9999 below, is displayed as an empty field.
		If ccoloc.Text = "Taxe additionnelle" Then
			ccoloc.Text = ""
		End If
		If jfinex.Text = "9999" Then
			jfinex.Text = ""
		End If
	End Sub
End Class
