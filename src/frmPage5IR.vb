''' <summary>
''' Page 5 of the income-tax notice (record 35); its lines 42 to 56 are on frmPage5bIR.
''' </summary>
Friend Class frmPage5IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage5IR"
		Me.lblTitre.Text = "PAGE 5"
	End Sub
End Class
