Friend Class frmPage2IR
    Inherits System.Windows.Forms.Form
End Class
