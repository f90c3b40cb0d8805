Friend Class frmCommuneTF
    Inherits System.Windows.Forms.Form
End Class
