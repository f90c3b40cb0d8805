Friend Class frmImpPEV
    Inherits System.Windows.Forms.Form
End Class
