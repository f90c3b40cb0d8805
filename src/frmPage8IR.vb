''' <summary>
''' Page 8 of the income-tax notice (record 38); its lines 42 to 56 are on frmPage8bIR.
''' </summary>
Friend Class frmPage8IR
	Inherits frmPageIR

	Public Sub New()
		MyBase.New()
		Me.Name = "frmPage8IR"
		Me.lblTitre.Text = "PAGE 8"
	End Sub
End Class
