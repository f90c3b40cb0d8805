''' <summary>
''' Form whose Load handler runs MajCtrlTexte for BATI codes "30" and "72", both calls sharing one
''' redimFait flag. PostTraitement then fills it: toprev from the BATI record, the "72" memo record
''' of ExoPEV, and the last exercise value. The toprev value decides which fields are emptied
''' afterwards.
''' </summary>
Friend Class frmExoPEV
    Inherits System.Windows.Forms.Form
	Dim redimFait As Boolean
	
	Private Sub frmExoPEV_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		redimFait = False
		MajCtrlTexte(Me, "BATI", "30", False, redimFait, False)
		MajCtrlTexte(Me, "BATI", "72", False, redimFait, False)
	End Sub
	
	Public Sub PostTraitement()
		
		Dim Tbmemo() As TypeTbMemo
		Dim Description As Short
		Dim indd As Integer
		
		' If reading the field throws, the assignment is skipped and toprev keeps its earlier
		' text.
		On Error Resume Next
		toprev.Text = LectEnreg.DORROREL_PrendreValeur(ZalmeTra.MDIDGI.entiteBati.lstEnreg.Fields("toprev"))
		On Error GoTo 0
		
		If Trim(DernExoPEV) <> "" Then
			gnexpl.Text = DernExoPEV
		Else
			gnexpl.Text = ""
		End If

		If pexb.Text <> "" Then
			' Example: "5/100" is shown as "5%".
			If InStr(pexb.Text, "/100") > 0 Then
				pexb.Text = Replace(pexb.Text, "/100", "%")
			End If
		End If

		Tbmemo = CType(Microsoft.VisualBasic.Compatibility.VB6.CopyArray(ZalmeTra.MDIDGI.entiteExoPEV.memo), TypeTbMemo())

		Description = DORROREL_Util.ChercherDescription("72", "BATI")
		indd = DORROREL_Util.ChercherEnregMemo(Tbmemo, "72", 0, -1)

		' With -1 no "72" record was matched, so the "72" controls are blanked instead of loaded.
		If indd <> -1 Then
			DORROREL_Util.ChargerForm(Description, indd, Me, Tbmemo, Nothing)
		Else
			vider("72")
        End If

        If toprev.Text = "1" Then
            fcexb2.Text = ""
            dvldif2.Text = ""
        Else
            valplaf.Text = ""
        End If

		If gnextl.Text <> "" Then
            ToolTip1.SetToolTip(gnextl, gnextl.Text)
		End If
		
	End Sub
	Public Sub vider(ByRef enr As String)
        On Error Resume Next
		Dim ctrl As Control
        Dim Longueur As Integer
        Longueur = Len(enr)
		For	Each ctrl In Controls
			' Matching is by name suffix only: with enr "72", both "abc72" and "x172" are cleared.
			If Strings.Right(ctrl.Name, Longueur) = enr Then
				ctrl.Text = ""
			End If
		Next ctrl
	End Sub
End Class
