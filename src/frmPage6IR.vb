''' <summary>
''' Page 6 of the income-tax notice (record 36); its lines 42 to 56 are on frmPage6bIR.
''' </summary>
Friend Class frmPage6IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage6IR"
		Me.lblTitre.Text = "PAGE 6"
	End Sub
End Class
