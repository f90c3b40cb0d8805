Friend Class frmPage1IR
    Inherits System.Windows.Forms.Form
End Class
