Friend Class FormConnexion
    Inherits System.Windows.Forms.Form
End Class
