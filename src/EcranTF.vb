''' <summary>
''' The pieces the property-tax screens' designers (frmRedevableTF, frmBatiTF, frmNonbatiTF,
''' frmCommuneTF) are laid out with.
''' </summary>
Module EcranTF

    ' A field of the form: a text box named as the description rows name it, at (X, Y).
    Public Function Champ(ByVal Ecran As Form, ByVal Nom As String, ByVal X As Integer, ByVal Y As Integer, ByVal Largeur As Integer, Optional ByVal Alignement As HorizontalAlignment = HorizontalAlignment.Right) As TextBox
        Dim T As New TextBox()
        T.Name = Nom
        T.Location = New Point(X, Y)
        T.Size = New Size(Largeur, 18)
        T.TextAlign = Alignement
        Ecran.Controls.Add(T)
        Return T
    End Function

    ' A label of the form at (X, Y); a framed one is a column title.
    Public Sub Libelle(ByVal Ecran As Form, ByVal Nom As String, ByVal Texte As String, ByVal X As Integer, ByVal Y As Integer, ByVal Largeur As Integer, Optional ByVal Titre As Boolean = False)
        Dim L As New Label()
        L.Name = Nom
        L.Text = Texte
        L.BackColor = Color.Transparent
        L.Location = New Point(X, Y + 2)
        L.Size = New Size(Largeur, 16)
        If Titre Then
            L.BorderStyle = BorderStyle.FixedSingle
            L.TextAlign = ContentAlignment.TopCenter
        End If
        Ecran.Controls.Add(L)
    End Sub

    ' Member Index of the form's Surface array: the rectangle behind a group of fields.
    Public Function Cadre(ByVal Surface As RectangleShapeArray, ByVal Index As Short, ByVal X As Integer, ByVal Y As Integer, ByVal Largeur As Integer, ByVal Hauteur As Integer) As Microsoft.VisualBasic.PowerPacks.RectangleShape
        Dim R As New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        R.BackColor = Color.FromArgb(250, 242, 154)
        R.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        R.BorderColor = SystemColors.WindowText
        R.Location = New Point(X, Y)
        R.Name = "_Surface_" & Index
        R.Size = New Size(Largeur, Hauteur)
        Surface.SetIndex(R, Index)
        Return R
    End Function
End Module
