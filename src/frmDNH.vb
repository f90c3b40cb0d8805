' An MDI child form under MDIDGI: on load it refreshes its control texts for "BATI" entries "50"
' then "21", and PostTraitement restores ccogrb from DernCcogrbPEV, then loads the form from a
' copy of the entitePEV memo records.
Partial Friend Class frmDNH
	Inherits System.Windows.Forms.Form
    Private redimFait As Boolean

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = MDIDGI
        MDIDGI.Show()
    End Sub

    Private Sub frmDNH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Reset on each load, then handed to both MajCtrlTexte calls in turn.
        redimFait = False

        MajCtrlTexte(Me, "BATI", "50", False, redimFait, False)

        MajCtrlTexte(Me, "BATI", "21", False, redimFait, False)

    End Sub

	Public Sub PostTraitement()

		' A value of only spaces leaves ccogrb empty; any other value is copied untrimmed.
		If Trim(DernCcogrbPEV) <> "" Then
			ccogrb.Text = DernCcogrbPEV
		Else
			ccogrb.Text = ""
		End If

        Dim TbMemoLoc() As TypeTbMemo
        TbMemoLoc = Microsoft.VisualBasic.Compatibility.VB6.Support.CopyArray(MDIDGI.entitePEV.memo)
        Dim indice As Short
        indice = ChercherDescription("21", "BATI")

        Dim NumMemoAfficher As Integer
        NumMemoAfficher = ChercherEnregMemo(TbMemoLoc, "21", 0, -1)

        ' Uses the description index and the memo record found for "21".
        ChargerForm(indice, NumMemoAfficher, Me, TbMemoLoc, Nothing)

    End Sub
End Class
