' Form page that runs MajCtrlTexte for "IR" codes "01" and "20" on load, and hands post-processing
' to PostTraitementIR.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Friend Class frmPage1bIR
	Inherits System.Windows.Forms.Form
	Dim redimFait As Boolean
	
	Private Sub frmPage1bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Cleared on each load before both MajCtrlTexte calls, which receive the same flag.
		redimFait = False
		MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
		MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
		
	End Sub
	
    Public Sub PostTraitement()
        PostTraitementIR(Me)
    End Sub
	
	Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click
		' Goes back to frmPage1IR, keeping the current record number.
		MDIDGI.ChargeEcran("frmPage1IR", MDIDGI.curNumEnr)
	End Sub
End Class
