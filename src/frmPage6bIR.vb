''' <summary>
''' Form page whose load calls MajCtrlTexte for codes "01" and "20", whose PostTraitement hands off
''' to PostTraitementIR, and whose back button returns to frmPage6IR on the same record.
''' </summary>
Friend Class frmPage6bIR
	Inherits System.Windows.Forms.Form

	Dim redimFait As Boolean
	
	Private Sub frmPage6bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Reset on every load before both MajCtrlTexte calls share it.
		redimFait = False

        MajCtrlTexte(Me, "IR", "01", False, redimFait, False)
        MajCtrlTexte(Me, "IR", "20", False, redimFait, False)

	End Sub

    Public Sub PostTraitement()

        PostTraitementIR(Me)

    End Sub

    Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click

        ' Passing curNumEnr keeps the previous page on the current record.
        MDIDGI.ChargeEcran("frmPage6IR", MDIDGI.curNumEnr)

    End Sub

End Class
