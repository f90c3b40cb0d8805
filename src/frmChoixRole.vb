' Lets the user pick a role number from a list, storing the chosen item's text in numrolerp and
' setting suiteEditionRP to True on OK; other ways of closing leave the flag False.
Option Strict Off
Option Explicit On
Friend Class frmChoixRole



	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		' SelectedIndex is -1 when nothing is selected, so OK then only shows a warning and keeps
		' the form open.
		If cmbRole.SelectedIndex <> - 1 Then
			numrolerp = Microsoft.VisualBasic.Compatibility.VB6.Support.GetItemString(cmbRole, cmbRole.SelectedIndex)
			Me.Close()
			' This is assigned after Close, because the FormClosed handler sets the flag back to
			' False.
			suiteEditionRP = True
		Else
			MsgBox("Veuillez choisir un numéro de rôle !", MsgBoxStyle.Critical)
		End If
	End Sub

	
	Private Sub frmChoixRole_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Icon = MDIDGI.Icon
	End Sub

	Private Sub frmChoixRole_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		suiteEditionRP = False
	End Sub
End Class
