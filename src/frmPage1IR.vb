''' <summary>
''' Page 1 of the income-tax notice (record 31); its lines 42 to 56 are on frmPage1bIR.
''' </summary>
Friend Class frmPage1IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage1IR"
		Me.lblTitre.Text = "PAGE 1"
	End Sub
End Class
