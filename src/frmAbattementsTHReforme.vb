Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmAbattementsTHReforme
	Private redimFait As Boolean

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call.
		MdiParent = MDIDGI
		MDIDGI.Show()
	End Sub

	Private Sub frmAbattementsTHReforme_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Reset on each load, before the four calls for "", A1, A2 and A4.
		redimFait = False
		DORROREL_Util.MajCtrlTexte(Me, "TH", "", False, redimFait, False)
		DORROREL_Util.MajCtrlTexte(Me, "TH", "A1", False, redimFait, False)
		DORROREL_Util.MajCtrlTexte(Me, "TH", "A2", False, redimFait, False)
		DORROREL_Util.MajCtrlTexte(Me, "TH", "A4", False, redimFait, False)
	End Sub
	
	Public Sub PostTraitement()
		Dim tbmemo() As TypeTbMemo
		Dim iChampDescrip As Short
		Dim i As Integer
		
		iChampDescrip = DORROREL_Util.ChercherDescription("", "TH")
		DORROREL_Util.ChargerForm(iChampDescrip, 0, Me, tbmemo, Nothing)
		'UPGRADE_WARNING: La limite inférieure du tableau tbmemo change de 0 à 1. Cliquez ici pour obtenir plus d'informations : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="SizeOf_Array"'
		'UPGRADE_WARNING: Impossible de résoudre la propriété par défaut du type MDIDGI.entiteTHCommune.memo. Cliquez ici pour obtenir plus d'informations : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		tbmemo = CType(VB6.CopyArray(MDIDGI.entiteTHCommune.memo), System.Array)
		iChampDescrip = DORROREL_Util.ChercherDescription("A1", "TH")
		DORROREL_Util.ChargerForm(iChampDescrip, 0, Me, tbmemo, Nothing)
		iChampDescrip = DORROREL_Util.ChercherDescription("A4", "TH")
		' i can be -1 when no A4 entry exists, and it is passed on unchanged.
		i = ChercherTbEntite("A4")
		DORROREL_Util.ChargerForm(iChampDescrip, i, Me, tbmemo, Nothing)
		
		'UPGRADE_WARNING: Impossible de résoudre la propriété par défaut du type MDIDGI.ComboVille.Text. Cliquez ici pour obtenir plus d'informations : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		libcom.Text = MDIDGI.ComboVille.Text
		' Pads numeric codes to three digits, for example "7" becomes "007". Empty text stays
		' empty.
		If ccocom.Text <> "" Then
			ccocom.Text = VB6.Format(ccocom.Text, "000")
		End If
		If numgrp.Text <> "" Then
			numgrp.Text = VB6.Format(numgrp.Text, "000")
		End If
		' A group type of "0" is shown as blank.
		If typgrp.Text = "0" Then
			typgrp.Text = ""
		End If
	End Sub
	
	''' <summary>
	''' Returns the index of the first memo entry whose CodeEnreg equals Cenr, or -1 when none
	''' matches or any error occurs.
	''' </summary>
	Private Function ChercherTbEntite(ByRef Cenr As String) As Short
		On Error GoTo L0
		Dim trouve As Boolean
		Dim tbmemo() As TypeTbMemo
		Dim i As Short
		
		'UPGRADE_WARNING: La limite inférieure du tableau tbmemo change de 0 à 1. Cliquez ici pour obtenir plus d'informations : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="SizeOf_Array"'
		'UPGRADE_WARNING: Impossible de résoudre la propriété par défaut du type MDIDGI.entiteTHCommune.memo. Cliquez ici pour obtenir plus d'informations : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		tbmemo = CType(VB6.CopyArray(MDIDGI.entiteTHCommune.memo), System.Array)
		trouve = False
		For i = 0 To UBound(tbmemo)
			If tbmemo(i).CodeEnreg = Cenr Then
				trouve = True
				Exit For
			End If
		Next 
		' After a full loop without a match, i is UBound + 1, so a miss must be mapped to -1 here.
		If Not trouve Then i = -1
		ChercherTbEntite = i
		Exit Function
		
L0: 
		ChercherTbEntite = -1
	End Function
End Class
