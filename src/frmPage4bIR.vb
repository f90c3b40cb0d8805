''' <summary>
''' Fills this page's text controls for the "IR" codes "01" and "20" on load, hands the form to
''' PostTraitementIR when post-processed, and its previous-page button reopens "frmPage4IR".
''' </summary>
Friend Class frmPage4bIR
	Inherits System.Windows.Forms.Form
	'**************************************
	'* frmPage4bIR.frm : page débutant ligne 42
	'**************************************

	Dim redimFait As Boolean
	Private Sub frmPage4bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		'Chargement de la page
		redimFait = False
		MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
		MajCtrlTexte(Me, "IR", "20", False, redimFait, False)

	End Sub

	Public Sub PostTraitement()

		PostTraitementIR(Me)

	End Sub

	Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click

		' Passes the current record number so the previous page opens on the same record.
		MDIDGI.ChargeEcran("frmPage4IR", MDIDGI.curNumEnr)

	End Sub
End Class
