Option Strict Off
Option Explicit On

Friend Class frmPage9IR
	Inherits System.Windows.Forms.Form
	' Lines 1 to 41 of page 9 of the notice (record 39); lines 42 to 56 are on frmPage9bIR.
	Dim redimFait As Boolean

	Private Sub frmPage9IR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		redimFait = False
		MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
		MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
	End Sub

	Public Sub PostTraitement()
		PostTraitementIR(Me)
	End Sub

	Private Sub PageSuivante_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PageSuivante.Click
		' The second half reads the same memo record, the one this page was loaded with.
		MDIDGI.ChargeEcran("frmPage9bIR", MDIDGI.curNumEnr)
	End Sub
End Class
