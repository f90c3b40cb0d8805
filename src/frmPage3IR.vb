''' <summary>
''' Page 3 of the income-tax notice (record 33); its lines 42 to 56 are on frmPage3bIR.
''' </summary>
Friend Class frmPage3IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage3IR"
		Me.lblTitre.Text = "PAGE 3"
	End Sub
End Class
