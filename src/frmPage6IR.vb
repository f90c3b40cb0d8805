Friend Class frmPage6IR
    Inherits System.Windows.Forms.Form
End Class
