' Form page that fills its text controls for groups "01" then "20" through DORROREL_Util when it
' loads, passes itself to the shared IR post-processing in PostTraitement, and returns to
' frmPage8IR when its back button is clicked.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmPage8bIR
    Inherits System.Windows.Forms.Form
    Private redimFait As Boolean

    Private Sub frmPage8bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Reset on every load, so both calls below are handed the flag starting from False.
        redimFait = False
        DORROREL_Util.MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
        DORROREL_Util.MajCtrlTexte(Me, "IR", "20", False, redimFait, False)
    End Sub

    Public Sub PostTraitement()
        DORROREL_Util.PostTraitementIR(Me)
    End Sub

    Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click
        ' Navigation goes through MDIDGI, which loads frmPage8IR on the record this page shows.
        MDIDGI.ChargeEcran("frmPage8IR", MDIDGI.curNumEnr)
    End Sub
End Class
