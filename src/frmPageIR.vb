Option Strict Off
Option Explicit On

''' <summary>
''' A page of the income-tax notice: lines 1 to 41 of its record (31 to 39); lines 42 to 56 are
''' on the page's "b" form. frmPage1IR to frmPage9IR are this form under their own name.
''' </summary>
Friend Class frmPageIR
	Inherits System.Windows.Forms.Form
	Dim redimFait As Boolean

	Private Sub frmPageIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		redimFait = False
		MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
		MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
	End Sub

	Public Sub PostTraitement()
		PostTraitementIR(Me)
	End Sub

	Private Sub PageSuivante_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PageSuivante.Click
		' The second half (frmPageNbIR) reads the same memo record, the one this page was loaded with.
		MDIDGI.ChargeEcran(Replace(Me.Name, "IR", "bIR"), MDIDGI.curNumEnr)
	End Sub
End Class
