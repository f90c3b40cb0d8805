' A form showing record fields in text controls. On load it passes record codes 10, 21 and 71 to
' DORROREL_Util.MajCtrlTexte. PostTraitement fills it from the memo entries for records 20 and 71,
' sets DernExoPEV and DernCcogrbPEV, then blanks fields depending on toprev.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmPEV
	Dim redimFait As Boolean

    Private Sub frmPEV_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Reset before the three calls, each of which receives it.
        redimFait = False
        DORROREL_Util.MajCtrlTexte(Me, "BATI", "10", False, redimFait, False)
        DORROREL_Util.MajCtrlTexte(Me, "BATI", "21", False, redimFait, False)
        DORROREL_Util.MajCtrlTexte(Me, "BATI", "71", False, redimFait, False)
    End Sub

	Public Sub PostTraitement()
		' If reading toprev fails, toprev keeps its previous text.
		On Error Resume Next
		toprev.Text = LectEnreg.DORROREL_PrendreValeur(MDIDGI.entiteBati.lstEnreg.Fields("toprev"))
		On Error GoTo 0
		If Trim(gnexpl.Text) <> "" Then
			DernExoPEV = gnexpl.Text
		Else
			DernExoPEV = ""
		End If
		' Cleared so the test below sees only what ChargerForm writes.
		ccosgb.Text = ""
		dcapecr.Text = ""
		Dim memoTemp() As TypeTbMemo
		Dim autodesc As Short
		Dim AbsoluteBookmark As Integer
		memoTemp = VB6.CopyArray(MDIDGI.entiteBati.memo)
		autodesc = DORROREL_Util.ChercherDescription("20", "BATI")
		AbsoluteBookmark = DORROREL_Util.ChercherEnregMemo(memoTemp, "20", 0, -1)
		DORROREL_Util.ChargerForm(autodesc, AbsoluteBookmark, Me, memoTemp, Nothing)
		If Trim(ccosgb.Text) <> "" Then
			' For example, ccosgb "A1" and dcapecr "B" give "A1 B".
			DernCcogrbPEV = ccosgb.Text & " " & dcapecr.Text
		Else
			DernCcogrbPEV = ""
		End If
		memoTemp = VB6.CopyArray(MDIDGI.entitePEV.memo)
		autodesc = DORROREL_Util.ChercherDescription("71", "BATI")
		AbsoluteBookmark = DORROREL_Util.ChercherEnregMemo(memoTemp, "71", 0, -1)
		' A bookmark of -1 means no record 71 was found, so its controls are emptied.
		If AbsoluteBookmark <> -1 Then
			DORROREL_Util.ChargerForm(autodesc, AbsoluteBookmark, Me, memoTemp, Nothing)
		Else
			Call vider("71")
		End If
		If toprev.Text = "1" Then
			dcapec.Text = ccocac.Text
			dvlper.Text = ""
			' dvlpera is copied before being cleared, so this order matters.
			dvlpera21.Text = dvlpera.Text
			dvlpera.Text = ""
			dvltpe.Text = ""
			dcsplca.Text = ""
			dcsglca.Text = ""
			dcetlc.Text = ""
			dcralca.Text = ""
			ccortar.Text = ""
			ccostb.Text = ""
			dnuref.Text = ""
		Else
			dnutrf.Text = ""
			dcfloc.Text = ""
			dvlpera21.Text = ""
		End If
	End Sub
	Public Sub vider(ByRef enr As String)
        On Error Resume Next
        Dim Ctrl As Control
        Dim L As Integer = Len(enr)
        For Each Ctrl In Me.Controls
            ' Matches name suffixes, so enr "71" clears a control named "abc71".
            If Microsoft.VisualBasic.Right(Ctrl.Name, L) = enr Then Ctrl.Text = ""
        Next
    End Sub
End Class
