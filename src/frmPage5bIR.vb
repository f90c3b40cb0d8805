Option Strict Off
Option Explicit On
Friend Class frmPage5bIR
  Inherits System.Windows.Forms.Form
	'NOTE
	'On gere ici :
	'  - VALIDATION
	'  - EPURATION CARACTERES
	'On renvoi via les routines de dorrorel_util
	'Message en cas de valeur incohérente à la validation
	Private redimFait As Boolean
	
	Private Sub frmPage5bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Reset on every load, before both shared calls that receive it.
		redimFait = False
		
		MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
		MajCtrlTexte(Me, "IR", "20", False, redimFait, False) ' 07/12/09
		
	End Sub
	
	Public Sub PostTraitement()
		' 08/12/2009 : Appel routine commune des postTraitements specifiques pour impose recoverable
		PostTraitementIR(Me)
	End Sub
	
	''' <summary>
	''' Goes back to frmPage5IR, the start of the notice, through the MDI parent.
	''' </summary>
	Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click
		' 16/03/2010 : Bouton pour revenir au debut de l'avis
		MDIDGI.ChargeEcran("frmPage5IR", MDIDGI.curNumEnr)
	End Sub
End Class
