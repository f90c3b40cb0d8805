Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmAbattementsTH
	Inherits System.Windows.Forms.Form
	'===========================================================
	'= MODULE : frmAbattementsTH                               =
	'===========================================================
    Dim redimFait As Boolean

    Private Sub frmAbattementsTH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        ' Every control is hidden in the designer: show them all, then MajCtrlTexte hides the
        ' fields the description marks as hidden.
        For Each ctrl As System.Windows.Forms.Control In Me.Controls
            ctrl.Visible = True
        Next
        MajCtrlTexte(Me, "TH", "", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A1", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A2", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A4", False, redimFait, False)

    End Sub

	Sub PostTraitement()
		'===============================================
		'= Ramener les infos de la table temporaire au = 
		'= format d'enregistrement du formulaire       =
		'===============================================

		Dim tbMemoTemp() As TypeTbMemo
		Dim CIndex, IndexTb As Short
		Dim Codef As String
		
		'===============================
		'= FORMAT COMMUN POUR TOUTES TH=
		'===============================
		'=====================================================================
		'= Charger les objets de liaison AVANT de charger les textes         =
		'= de visualisation                                                  =
		'=====================================================================
		CIndex = ChercherDescription("", "TH")
		ChargerForm(CIndex, 0, Me, tbMemoTemp, Nothing)
		
		'= Texte d'affichage commun =
		tbMemoTemp = VB6.CopyArray(MDIDGI.entiteTHCommune.memo)
		Codef = "A1"
		CIndex = ChercherDescription(Codef, "TH")
		ChargerForm(CIndex, 0, Me, tbMemoTemp, Nothing)
		
		'= Charger les textes uniques AVANT de traiter 
		'= les cas particuliers communs à plusieurs TH
		Codef = "A4"
		CIndex = ChercherDescription(Codef, "TH")
		IndexTb = ChercherTbEntite(Codef)
		ChargerForm(CIndex, IndexTb, Me, tbMemoTemp, Nothing)
		
		' The commune label comes from the main window's city selector, not from the loaded
		' record.
		libcom.Text = MDIDGI.ComboVille.Text 
		'= Cas particuliers Taxe d'habitation =
		'= Compléter 0 à gauche pour le code commune
		If ccocom.Text <> "" Then
			' Left-pads numeric codes to three digits, for example "7" becomes "007".
			ccocom.Text = VB6.Format(ccocom.Text, "000")
		End If
		'= Compléter 0 à gauche pour le numéro de groupement
		If numgrp.Text <> "" Then
			numgrp.Text = VB6.Format(numgrp.Text, "000")
		End If
		'= Enlever le 0 possible dans type de groupement
		If typgrp.Text = "0" Then
			typgrp.Text = ""
		End If
		If MDIDGI.ChercherTbEntiteTH("A2") <> - 1 Then
		End If
			
		'= Abattements Syndicat =
		If txsynd.Text <> "" Then
			VLMsynd.Text = VLMcne.Text 
			qagbsynd.Text = qagbcom.Text 
			qagbsynd12.Text = qagbcom12.Text 
			qagbsynd3.Text = qagbcom3.Text 
			qagbsyndspec.Text = qagbcomspec.Text 
			qagbsyndash.Text = qagbcomash.Text 
		Else
			VLMsynd.Text = VLMcne.Text 
			qagbsynd.Text = ""
			qagbsynd12.Text = ""
			qagbsynd3.Text = ""
			qagbsyndspec.Text = ""
			qagbsyndash.Text = ""
		End If
		
		'= TSE GP specifique : si montant tse ou tsegp alors  vlmtse renseignée au format commune sinon elle reste à vide.
		If txtse.Text <> "" Or txtsegp.Text <> "" Then
			VLMtse.Text = VLMcne.Text 
		End If
		
		'= abattements spéciaux, ajoutés avant la modification du
		'= groupement
		If qagbcomaj.Text <> "" Then
			qagbcom.Text = qagbcomaj.Text 
		End If
		If qagbcom12aj.Text <> "" Then
			qagbcom12.Text = qagbcom12aj.Text 
		End If
		If qagbcom3aj.Text <> "" Then
			qagbcom3.Text = qagbcom3aj.Text 
		End If
		If qagbcomspecaj.Text <> "" Then
			qagbcomspec.Text = qagbcomspecaj.Text 
		End If
		If qagbcomashaj.Text <> "" Then
			qagbcomash.Text = qagbcomashaj.Text 
		End If
		If txgemapi.Text <> "" Then
			vlmgemapi.Text = VLMcne.Text 
			qagbgemapi.Text = qagbcom.Text 
			qagbgemapi12.Text = qagbcom12.Text 
			qagbgemapi3.Text = qagbcom3.Text 
			qagbgemapispec.Text = qagbcomspec.Text 
			qagbgemapiash.Text = qagbcomash.Text 
		End If
		' Outside the "SERVICE" destination, GEMAPI columns stay blank unless an origin code is
		' present, even when a GEMAPI rate exists.
		If DestinataireCD <> "SERVICE" Then
			If libgemapi.Text = "" Then
				vlmgemapi.Text = ""
				qagbgemapi.Text = ""
				qagbgemapi12.Text = ""
				qagbgemapi3.Text = ""
				qagbgemapispec.Text = ""
				qagbgemapiash.Text = ""
			End If
		End If
		
		'= Cas particuliers =
		If txcom.Text <> "" Then
			VLMcne.Text = VLMcne.Text
		Else
			' A VLM column is shown only when the matching rate exists. An empty rate blanks the
			' VLM even if it was copied above.
			VLMcne.Text = ""
		End If
		
		If txsynd.Text <> "" Then
			VLMsynd.Text = VLMsynd.Text
		Else
			VLMsynd.Text = ""
		End If
		
		If txgrp.Text <> "" Then
			VLMIC.Text = VLMIC.Text
		Else
			VLMIC.Text = ""
		End If
		
		If txtse.Text <> "" Or txtsegp.Text <> "" Then
			VLMtse.Text = VLMtse.Text
		Else
			VLMtse.Text = ""
		End If
		
		'= Cas GEMAPI =
		If txgemapi.Text <> "" Then
			vlmgemapi.Text = vlmgemapi.Text
		Else
			vlmgemapi.Text = ""
		End If
	End Sub
	
	' = Chercher le code de l'enregistrement demandé dans la TbEntiteTH =
	' ===================================================================
	Private Function ChercherTbEntite(ByRef Cenr As String) As Short
		
		Dim i As Short
		Dim Qtrouve As Boolean
		Dim tbMemoTemp() As TypeTbMemo
		
		On Error GoTo L0
		
		tbMemoTemp = VB6.CopyArray(MDIDGI.entiteTHCommune.memo)
		Qtrouve = False
		' If the memo array was never dimensioned, UBound raises an error, and the handler turns
		' that into -1.
		For i = 0 To UBound(tbMemoTemp)
			If tbMemoTemp(i).CodeEnreg = Cenr Then
				Qtrouve = True
				Exit For
			End If
		Next i
		If Qtrouve Then
			' Returns the index of the first record whose code matches, or -1 when no record
			' matches.
			ChercherTbEntite = i
		Else
			ChercherTbEntite = - 1
		End If
		Exit Function
		
L0: 
		ChercherTbEntite = - 1
	End Function
End Class
