Module Erreurs

    Public Sub ERR_ZALMETRA(ByRef NomProc As String)
        ' Errors from ZalmeTra2000 show a message only for the overflow description; an empty source
        ' shows nothing.
        Select Case Err.Source
            Case "ZalmeTra2000"
                Select Case Err.Description
                    Case "Dépassement de capacité"
                        MsgBox("Dépassement de capacité. Veuillez préciser votre recherche.", MsgBoxStyle.OkOnly)
                End Select
            Case "MSRDO20.DLL"
                MsgBox("Erreur SQL - " & Err.Description, MsgBoxStyle.OkOnly)
            Case ""
            Case Else
                MsgBox("Erreur : " & NomProc & " -- " & Err.Description, MsgBoxStyle.OkOnly)
        End Select
    End Sub

End Module
