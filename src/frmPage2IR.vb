''' <summary>
''' Page 2 of the income-tax notice (record 32); its lines 42 to 56 are on frmPage2bIR.
''' </summary>
Friend Class frmPage2IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage2IR"
		Me.lblTitre.Text = "PAGE 2"
	End Sub
End Class
