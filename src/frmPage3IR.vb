Friend Class frmPage3IR
    Inherits System.Windows.Forms.Form
End Class
