Friend Class frmPage5IR
    Inherits System.Windows.Forms.Form
End Class
