''' <summary>
''' Fills an occupants form for the TH entity. On load, the control texts for records P1, P3 and P4
''' are set up, sharing the redimFait flag. PostTraitement exits when record P5 is found in the LV
''' table. Otherwise, or when that lookup raises an error, it loads record P1 from the detail memo
''' and formats the four part fields as decimals. It then fills blank year and RFR fields with "0".
''' </summary>
Friend Class frmOccupantsTH
	
	Dim redimFait As Boolean
	
	
	Private Sub frmOccupantsTH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Cleared so the first of the three MajCtrlTexte calls starts from a known state.
		redimFait = False
		DORROREL_Util.MajCtrlTexte(Me, "TH", "P1", False, redimFait, False)
		DORROREL_Util.MajCtrlTexte(Me, "TH", "P3", False, redimFait, False)
		DORROREL_Util.MajCtrlTexte(Me, "TH", "P4", False, redimFait, False)
		
	End Sub
	
	
	Public Sub PostTraitement()
		On Error GoTo L0
		
		Dim mem() As TypeTbMemo
		
		mem = MDIDGI.entiteTHDetailTHLV.memo
		
		' Reaching L0 by falling through or by an error takes the same path, which loads from
		' entiteTHDetail instead.
		If MDIDGI.ChercherTbEntiteTHLV("P5") <> -1 Then Exit Sub
		
L0: 
		On Error Resume Next
		
		mem = MDIDGI.entiteTHDetail.memo
    DORROREL_Util.ChargerForm(DORROREL_Util.ChercherDescription("P1", "TH"), _
                         ChercherTbEntite("P1"), Me, mem, Nothing)
		
		If PartR1.Text <> "" Then
      ' Puts a comma before the last two digits: "1234" becomes "12,34", and "5" becomes ",05",
      ' because Mid with length 0 gives "".
      PartR1.Text = Mid(PartR1.Text, 1, Math.Max((Len(PartR1.Text)) - 2, 0)) & "," & Microsoft.VisualBasic.Right(PartR1.Text.PadLeft(2, "0"c), 2)
    End If

		If PartR2.Text <> "" Then
      PartR2.Text = Mid(PartR2.Text, 1, Math.Max((Len(PartR2.Text)) - 2, 0)) & "," & Microsoft.VisualBasic.Right(PartR2.Text.PadLeft(2, "0"c), 2)
    End If

		If PartR3.Text <> "" Then
      PartR3.Text = Mid(PartR3.Text, 1, Math.Max((Len(PartR3.Text)) - 2, 0)) & "," & Microsoft.VisualBasic.Right(PartR3.Text.PadLeft(2, "0"c), 2)
    End If

		If PartR4.Text <> "" Then
      PartR4.Text = Mid(PartR4.Text, 1, Math.Max((Len(PartR4.Text)) - 2, 0)) & "," & Microsoft.VisualBasic.Right(PartR4.Text.PadLeft(2, "0"c), 2)
    End If

		' A row with an RFR or a part but no year gets year "0".
		If (RFR1.Text <> "" Or PartR1.Text <> "") And annee1.Text = "" Then annee1.Text = "0"
		If (RFR2.Text <> "" Or PartR2.Text <> "") And annee2.Text = "" Then annee2.Text = "0"
		If (RFR3.Text <> "" Or PartR3.Text <> "") And annee3.Text = "" Then annee3.Text = "0"
		If (RFR4.Text <> "" Or PartR4.Text <> "") And annee4.Text = "" Then annee4.Text = "0"
    If RFR1.Text = "" And PartR1.Text <> "" Then RFR1.Text = "0"
		If RFR2.Text = "" And PartR2.Text <> "" Then RFR2.Text = "0"
    If RFR3.Text = "" And PartR3.Text <> "" Then RFR3.Text = "0"
		If RFR4.Text = "" And PartR4.Text <> "" Then RFR4.Text = "0"

	End Sub


	''' <summary>
	''' Linear scan for the first matching CodeEnreg. An error, such as UBound on an unset array,
	''' also returns -1.
	''' </summary>
	Private Function ChercherTbEntite(ByRef Cenr As String) As Short
		'Retourne l'indice de l'enregistrement Cenr dans la TB, ou -1 s'il n'existe pas

		On Error GoTo Errs

		Dim cherche As Boolean
		Dim ind As Short
		Dim memo() As TypeTbMemo

		memo = MDIDGI.entiteTHDetail.memo
		cherche = False
		For ind = 0 To UBound(memo)
			If memo(ind).CodeEnreg = Cenr Then
				cherche = True
				Exit For
			End If
		Next ind
		
		If cherche Then
			ChercherTbEntite = CShort(ind)
		Else
			ChercherTbEntite = -1
		End If
		
		Exit Function
Errs: 
		ChercherTbEntite = -1
	End Function
End Class
