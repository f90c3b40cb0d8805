Friend Class frmRedevableTF
    Inherits System.Windows.Forms.Form
End Class
