Friend Class frmBatiTF
    Inherits System.Windows.Forms.Form
End Class
