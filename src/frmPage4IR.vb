Friend Class frmPage4IR
    Inherits System.Windows.Forms.Form
End Class
