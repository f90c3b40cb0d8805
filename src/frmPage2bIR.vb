' Form page whose load passes its controls to DORROREL_Util.MajCtrlTexte for "IR" codes "01" then
' "20", and whose back button reopens "frmPage2IR" on the current record.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Friend Class frmPage2bIR
	Inherits System.Windows.Forms.Form
	
	Dim redimFait As Boolean
	
	Private Sub frmPage2bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
        ' Reset to False on each load, before the two calls that share the flag.
        redimFait = False

        DORROREL_Util.MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
        DORROREL_Util.MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
		
	End Sub
	
	Public Sub PostTraitement()


        ' Hands the whole form to the shared IR post-processing.
        DORROREL_Util.PostTraitementIR(Me)
		
	End Sub
	
	Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click
        ' Passes MDIDGI.curNumEnr so the previous page opens on the same record.
        MDIDGI.ChargeEcran("frmPage2IR", MDIDGI.curNumEnr)
    End Sub
End Class
