''' <summary>
''' Page 9 of the income-tax notice (record 39); its lines 42 to 56 are on frmPage9bIR.
''' </summary>
Friend Class frmPage9IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage9IR"
		Me.lblTitre.Text = "PAGE 9"
	End Sub
End Class
