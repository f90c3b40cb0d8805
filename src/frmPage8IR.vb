Friend Class frmPage8IR
    Inherits System.Windows.Forms.Form
End Class
