''' <summary>
''' Page 7 of the income-tax notice (record 37); its lines 42 to 56 are on frmPage7bIR.
''' </summary>
Friend Class frmPage7IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage7IR"
		Me.lblTitre.Text = "PAGE 7"
	End Sub
End Class
