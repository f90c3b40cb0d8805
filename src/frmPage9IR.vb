Friend Class frmPage9IR
    Inherits System.Windows.Forms.Form
End Class
