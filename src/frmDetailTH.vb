Friend Class frmDetailTH
    Inherits System.Windows.Forms.Form
End Class
