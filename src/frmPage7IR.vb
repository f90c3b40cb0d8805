Friend Class frmPage7IR
    Inherits System.Windows.Forms.Form
End Class
