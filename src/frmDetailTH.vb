Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmDetailTH
    Inherits System.Windows.Forms.Form

    Dim redimFait As Boolean

    Private Sub frmDetailTH_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        MajCtrlTexte(Me, "TH", "P1", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "P2", False, redimFait, False)
    End Sub

    ''' <summary>
    ''' Called by ChargeEcran once the P1 and P2 pages are loaded: the commune code gets its
    ''' leading zeros, as on the other TH screens.
    ''' </summary>
    Public Sub PostTraitement()
        If ccocom.Text <> "" Then ccocom.Text = VB6.Format(ccocom.Text, "000")
    End Sub
End Class
