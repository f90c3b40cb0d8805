' Fills the TP bases form. On load, MajCtrlTexte is applied for P1 then P2. PostTraitement loads
' the rate, fills the form from a copy of the TP memo entries, mirrors the totals into the g and
' if fields, then hands the form to GestionTPCFE. privGestionTPCFE clears fields according to
' DestinataireCD.
#Region "Imports"
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Compatibility
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
#End Region

Friend Class frmBasesTP
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Passed to both MajCtrlTexte calls in the load handler.
	''' </summary>
	Private redimFait As Boolean = False
	
	Private Sub frmBasesTP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		DORROREL_Util.MajCtrlTexte(Me, "TP", "P1", False, redimFait, False)
		DORROREL_Util.MajCtrlTexte(Me, "TP", "P2", False, redimFait, False)
		
	End Sub
	
	Sub PostTraitement()
		' A failing step is skipped and the remaining steps still run.
		On Error Resume Next
		Dim indmem As Short
		' Chargement du taux TP et des dates
		DORROREL_Util.ChargerTauxTP(Me)
		Dim memo() As mdlDeclare.TypeTbMemo
		memo = VB6.CopyArray(MDIDGI.entiteTPBases.memo)
		
		indmem = DORROREL_Util.ChercherDescription("C1", "TP")
		DORROREL_Util.ChargerForm(indmem, 0, Me, memo, Nothing)
		' The g pair mirrors mntpxt and motpxt only when mobs35 has text; otherwise it is emptied.
		' The if pair follows mobs45 in the same way.
		If mobs35.Text = "" Then
			mntpxtg.Text = ""
			motpxtg.Text = ""
		Else
			mntpxtg.Text = mntpxt.Text
			motpxtg.Text = motpxt.Text
		End If
		If mobs45.Text = "" Then
			mntpxtif.Text = ""
			motpxtif.Text = ""
		Else
			mntpxtif.Text = mntpxt.Text
			motpxtif.Text = motpxt.Text
		End If
		
		DORROREL_Util.GestionTPCFE(Me)
		
	End Sub
	
	Sub privGestionTPCFE()
		' Every destination other than SERVICE and REGION loses mntpxtif and mobs45.
		If DestinataireCD <> "SERVICE" Then
			If DestinataireCD <> "REGION" Then
				mntpxtif.Text = ""
				mobs45.Text = ""
			End If
		End If
		If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "AUTRE" Or DestinataireCD = "REGION" Then
			If DestinataireCD <> "REGION" Then
				cnex01.Text = ""
				cnex02.Text = ""
			Else
				' For REGION, cnex01 and cnex02 survive only when mntpxtif still holds a value.
				If mntpxtif.Text = "" Then
					cnex01.Text = ""
					cnex02.Text = ""
				End If
			End If
			cnexcc.Text = ""
			cnexcm.Text = ""
			If mobs25.Text = "" Then mntpxt.Text = ""
			
			mntpxt.Text = ""
			mntpxtg.Text = ""
			motpxtg.Text = ""
		End If
		
		' For these three destinations, all base and amount fields are blanked.
		If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
			vbetf0.Text = ""
			bx003p2.Text = ""
			mbbs0.Text = ""
			nbacmo.Text = ""
			moetr2.Text = ""
			moeta2.Text = ""
			mbbsr.Text = ""
			mntpxc.Text = ""
			mntpxs.Text = ""
			mntpxe.Text = ""
			bx003.Text = ""
			bx011.Text = ""
			mnbsma.Text = ""
			bx003a.Text = ""
			mobs27.Text = ""
			mobs28.Text = ""
			mnchxi.Text = ""
			mnchxm.Text = ""
			motpxc.Text = ""
			motpxs.Text = ""
			motpxe.Text = ""
			motpxt.Text = ""
			motpxc.Text = ""
			motpxs.Text = ""
			motpxe.Text = ""
			motpxt.Text = ""
			mobs20.Text = ""
			mobs21.Text = ""
			mobs22.Text = ""
			mobs25.Text = ""
			mobs35.Text = ""
			vbetfrp2.Text = ""
		End If
	End Sub
End Class
