Friend Class frmNonbatiTF
    Inherits System.Windows.Forms.Form
End Class
