''' <summary>
''' Page 4 of the income-tax notice (record 34); its lines 42 to 56 are on frmPage4bIR.
''' </summary>
Friend Class frmPage4IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage4IR"
		Me.lblTitre.Text = "PAGE 4"
	End Sub
End Class
