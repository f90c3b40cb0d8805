Option Strict Off
Option Explicit On
Partial Friend Class frmPage3bIR
    Inherits System.Windows.Forms.Form
    Private redimFait As Boolean
    Private Sub frmPage3bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Reset on every load, before both MajCtrlTexte calls below receive it.
        redimFait = False

        'on réalise l'affichage de l'entete à partir des données
        'de la table correspondant au type de déclaration.
        'modif 27/05/2014
        MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
        'modif 27/05/2014
        MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
    End Sub
    Public Sub PostTraitement()
        Call PostTraitementIR(Me)
    End Sub

    Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click
        ' The notice's start page is frmPage3IR, loaded through MDIDGI.
        MDIDGI.ChargeEcran("frmPage3IR", MDIDGI.curNumEnr)
    End Sub

End Class
