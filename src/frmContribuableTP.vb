' A form for the "TP" section that fills its controls on load and then, through PostTraitement,
' loads memo data and adjusts several fields. PostTraitement is called separately, after the form
' is loaded.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmContribuableTP
	Inherits System.Windows.Forms.Form

	Dim redimFait As Boolean = False

    Private Sub cssatp_Change()

    End Sub

    Private Sub frmContribuableTP_Load(ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' The same section is filled in four passes (C1, C2, P1, P2), with redimFait handed to
        ' each call.
        MajCtrlTexte(Me, "TP", "C1", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "C2", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "P1", False, redimFait, False)
        MajCtrlTexte(Me, "TP", "P2", False, redimFait, False)
    End Sub

    Public Sub PostTraitement()

        ' Any failing step below is skipped and the rest still runs, so a field can be left unset.
        On Error Resume Next
        ChargerForm(ChercherDescription("P1", "TP"), 2, Me, CType(VB6.CopyArray(MDIDGI.entiteTPContribuable.memo), TypeTbMemo()), Nothing)

        ' An empty value becomes "0", but DEPARTEMENT or REGION then clears it again.
        If motpsu.Text = "" Then motpsu.Text = "0"
        If DestinataireCD <> "SERVICE" Then
            If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Then
                motpsu.Text = ""
            End If
        End If

        ditp.Text = AnneeCD
        ' Pads a one-digit code, e.g. "5" becomes "05".
        If ccodep.Text <> "" Then ccodep.Text = VB6.Format(ccodep.Text, "00")

        ifp.Text = LectEnreg.DORROREL_PrendreValeur(MDIDGI.entiteTPContribuable.lstEnreg.Fields("ifp"))

        libcom.Text = MDIDGI.ComboVille.Text
        ccocom.Text = MDIDGI.ComboInsee.Text

        GestionTPCFE(Me)


    End Sub

    Sub privGestionTPCFE()


        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then

        Else

        End If
    End Sub
End Class
