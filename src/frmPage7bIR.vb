Imports ZalmeTra.DORROREL_Util

Partial Friend Class frmPage7bIR
    Dim redimFait As Boolean

    Private Sub frmPage7bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Lors du premier passage dans une procédure, mettre la variable redimFait à False
        redimFait = False
        MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
        ' Both fills share redimFait, which is reset only once, before the first call.
        MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
    End Sub

    ''' <summary>
    ''' Public entry running the shared IR post-processing on this form.
    ''' </summary>
    Public Sub PostTraitement()
        PostTraitementIR(Me)
    End Sub

    ' Retour sur la page 7
    Private Sub PagePrecedente_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles PagePrecedente.Click
        MDIDGI.ChargeEcran("frmPage7IR", MDIDGI.curNumEnr)
    End Sub

End Class
