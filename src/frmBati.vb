Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmBati

	Private redimFait As Boolean

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        ' Each new instance becomes a child window of MDIDGI and makes sure that parent is shown.
        Me.MdiParent = MDIDGI
        MDIDGI.Show()
	End Sub

	Private Sub frmBati_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		redimFait = False
		' The flag is reset to False before every MajCtrlTexte call on load.
		MajCtrlTexte(Me, "BATI", "00|10", False, redimFait, False)

		' Without BdService, the postel and jdatat fields and their labels stay hidden.
		If Not BdService Then
			postel.Visible = False
			lbl_postel.Visible = False
			jdatat.Visible = False
			lbl_jdatat.Visible = False

		End If


	End Sub

	Private Sub tbInfo_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbInfo.ClickEvent


		' Item 1 shows frmInfo and item 2 shows frmGene; any other index changes neither.
		Select Case tbInfo.SelectedItem.Index
			Case 1
				frmGene.Visible = False
				frmInfo.Visible = True
			Case 2
				frmGene.Visible = True
				frmInfo.Visible = False
		End Select


	End Sub
	Public Sub PostTraitement()

		' If reading the toprev field fails, toprev.Text keeps its previous value.
		On Error Resume Next
		toprev.Text = DORROREL_PrendreValeur(MDIDGI.entiteBati.lstEnreg.Fields("toprev"))
		On Error GoTo 0

		If invar.Text <> "" Then
			' For example, "12345" becomes "000 0012345".
			invar.Text = VB6.Format(invar.Text, "000 0000000")
		End If

		If (cc48lc.Text = "" And dloy48a.Text = "") Then
			top48a.Text = ""
		End If

		If Desc.Text = "" Then
			Desc.Text = "00"
		End If

		If dniv.Text = "" Then
			dniv.Text = "00"
		End If

		If dpor.Text = "" Then
			dpor.Text = "00000"
		End If

		' Val returns 0 for non-numeric text too, so that text is also cleared.
		If Val(dnupas.Text) = 0 Then
			dnupas.Text = ""
		End If

		lbl_Ccocif.Visible = False
		Ccocif.Visible = False

		' When toprev is "1", dvltrt is blanked.
		If toprev.Text = "1" Then
			dvltrt.Text = ""
		End If

	End Sub

	Public Sub PreTraitement()

		MajInfoVoie(Me)

		' Marks entiteBati as in progress after the street info is updated.
		MDIDGI.entiteBati.EnCours = True
	End Sub

End Class
