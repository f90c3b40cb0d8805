' Writes an HTML role sheet to the temp folder and opens it. InitFicheRoleTH(thlv) fills the
' template arrays THEntete, THRedev and THDetail, and their lines are written in that order, with
' ##n## placeholders replaced by values read from the forms through RecupValMasque. Before each
' section, entite and entiteNumEnreg are set and MajEntiteDepuisGrille is called, so the forms
' hold the record that section reads.
Imports Outils
Imports System.Windows.Forms

Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

#Region "Rapports"

    Private Sub EditerFicheRoleTH(ByRef thlv As Boolean)
        Dim i, j
        On Error GoTo GestError
        Cursor.Current = Cursors.WaitCursor
        lblInfo.Text = "Création du rapport en cours ..."
        Dim STempPath As String = ApicDec.GetTempPath
        Dim SFic As String = "FicheRoleTH.html"
        Dim SRap As String = STempPath & SFic
        Dim s As String

        DORROREL_Util.InitFicheRoleTH(thlv)

        ' Closing the new handle under Resume Next ignores the error raised when it is not open.
        Dim hf = FreeFile()
        On Error Resume Next
        FileClose(hf)
        On Error GoTo GestError
        FileOpen(hf, SRap, OpenMode.Output)

        For i = 0 To UBound(THEntete) - 1
            s = THEntete(i).txtLigne
            If s <> "" Then
                PrintLine(hf, s)
            End If
        Next

        'redetvable
        Dim rs As DAO.Recordset = entiteTHRedevable.lstEnreg
        entite = entiteTHRedevable
        ' DAO AbsolutePosition is zero-based, so the current redevable row becomes a one-based
        ' record number.
        entiteNumEnreg = rs.AbsolutePosition + 1
        Call MajEntiteDepuisGrille()
        frmRedevableTH.Hide()


        For i = 0 To UBound(THRedev) - 1
            s = THRedev(i).txtLigne
            If s <> "" Then
                For j = 0 To UBound(THRedev(i).tbVal)
                    ' Placeholders are one-based, so tbVal(0) fills ##1## and tbVal(2) fills
                    ' ##3##.
                    s = Replace(s, "##" & (j + 1) & "##", RecupValMasque(frmRedevableTH, frmCommuneTH, Nothing, Nothing, THRedev(i).tbVal(j)))
                Next
                ' A line left empty after replacement is not written.
                If s <> "" Then
                    PrintLine(hf, s)
                End If
            End If
        Next

        ' thlv picks which detail form supplies values, and both branches read the first detail
        ' record with the same THDetail template.
        If Not thlv Then
            'detail enreg 1
            entite = entiteTHDetail
            ' Errors in the detail section are ignored, so the report is still written with
            ' whatever lines succeeded.
            On Error Resume Next
            entiteNumEnreg = 1
            Call MajEntiteDepuisGrille()
            frmDetailTH.Hide()
            For i = 0 To UBound(THDetail) - 1
                s = THDetail(i).txtLigne
                If s <> "" Then
                    For j = 0 To UBound(THDetail(i).tbVal)
                        s = Replace(s, "##" & (j + 1) & "##", RecupValMasque(frmRedevableTH, frmDetailTH, frmCommuneTH, Nothing, THDetail(i).tbVal(j)))
                    Next
                    If s <> "" Then
                        PrintLine(hf, s)
                    End If
                End If
            Next
            On Error GoTo GestError
        Else
            'detailtHLV enreg 1
            entite = entiteTHDetailTHLV
            On Error Resume Next
            entiteNumEnreg = 1
            Call MajEntiteDepuisGrille()
            frmDetailTHLV.Hide()
            For i = 0 To UBound(THDetail) - 1
                s = THDetail(i).txtLigne
                If s <> "" Then
                    For j = 0 To UBound(THDetail(i).tbVal)
                        s = Replace(s, "##" & (j + 1) & "##", RecupValMasque(frmRedevableTH, frmDetailTHLV, frmCommuneTH, Nothing, THDetail(i).tbVal(j)))
                    Next
                    If s <> "" Then
                        PrintLine(hf, s)
                    End If
                End If
            Next
            On Error GoTo GestError
        End If

        FileClose(hf)

        ' The file is written either way, and AfficherTHLV only decides whether it is shown or a
        ' notice appears instead.
        If DORROREL_Util.AfficherTHLV Then
            HTML_OuvreDoc(STempPath, SFic, "")
        Else
            MsgBox("Vous n'avez pas accès à cette fonctionnalité ou il n'y a pas de données à consulter.", MsgBoxStyle.Information, "THLV")
        End If

        lblInfo.Text = ""

        Cursor.Current = Cursors.Arrow

        Exit Sub
' Reached from any failure outside the Resume Next regions, it resets the cursor and label and
' closes the file handle.
GestError:
        Cursor.Current = Cursors.Arrow
        lblInfo.Text = ""
        MsgBox("Erreur lors de la création du rapport : " & Err.Description, MsgBoxStyle.Critical, "Fiche rôle TH")
        FileClose(hf)
    End Sub
#End Region


End Class
