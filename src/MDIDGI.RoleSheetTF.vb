Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class MDIDGI
	Inherits System.Windows.Forms.Form

#Region "Déclaration des variables"
#End Region

	''' <summary>
	''' Créer un fichier HTML avec l'ensemble des informations sur une fiche de rôle TF. Les données du fichier source sont remplacés ici par les données de la table.
	''' </summary>
    Private Sub EditerFicheRoleTF()

        On Error GoTo ErrorHandler

        Cursor.Current = Cursors.WaitCursor

        lblInfo.Text = "Création du rapport en cours ..."

        'Définit l'emplacement du fichier de réception
        Dim txtRep As String = ApicDec.GetTempPath()
        'Définit le nom du fichier de réception
        Dim txtFic As String = "FicheRoleTF.html"
        Dim FichierDestination As String = txtRep & txtFic

        'Définit l'identificateur de fichier
        Dim FichierIdentif
        Dim i As Object

        Dim txtValeur As String
        Dim j As Object
        Dim k As Object

        'Charge les structures de données
        InitFicheRoleTF()

        FichierIdentif = FreeFile()
        'Stipule que les erreurs sur closes sont ignorées
        On Error Resume Next
        'Ferme le fichier
        FileClose(FichierIdentif)
        'Rétablit la prise en compte des erreurs sur close
        On Error GoTo ErrorHandler
        FileOpen(FichierIdentif, FichierDestination, OpenMode.Output)

        'entete du document
        For j = 0 To UBound(TFEntete) - 1
            txtValeur = TFEntete(j).txtLigne
            PrintLine(FichierIdentif, txtValeur)
        Next


        '--------------
        'Ecriture redevable TF
        '-----------------


        Dim r As DAO.Recordset = entiteTFRedevable.lstEnreg

        'Enregistre le contexte en cours de la grille des données
        entite = entiteTFRedevable
        ' DAO AbsolutePosition is zero-based, while entiteNumEnreg is one-based. Record 0 becomes
        ' 1.
        entiteNumEnreg = r.AbsolutePosition + 1
        MajEntiteDepuisGrille()
        frmRedevableTF.Hide()
        ' The key is read after the taxpayer grid context is loaded, so it belongs to the current
        ' taxpayer.
        Dim CleIfp As String = LectEnreg.DORROREL_PrendreValeur(entiteTFRedevable.lstEnreg.Fields("ifp").Value)


        'Ecriture commune TF
        '-----------------


        r = entiteTFCommune.lstEnreg
        ' MoveFirst on an empty recordset raises an error, which jumps to ErrorHandler.
        r.MoveFirst()
        j = 0
        Do While Not r.EOF
            If LectEnreg.DORROREL_PrendreValeur(r.Fields("ifp").Value) = CleIfp Then
                entite = entiteTFCommune
                entiteNumEnreg = j + 1
                Exit Do
            End If
            ' The commune key may also be stored with a leading zero. If neither form matches, the
            ' loop ends at EOF and entite and entiteNumEnreg keep their taxpayer values.
            If LectEnreg.DORROREL_PrendreValeur(r.Fields("ifp").Value) = "0" & CleIfp Then
                entite = entiteTFCommune
                entiteNumEnreg = j + 1
                Exit Do
            End If
            j = j + 1
            r.MoveNext()
        Loop
        ' This loads the commune screen that RecupValMasque reads for every following block.
        MajEntiteDepuisGrille()
        frmCommuneTF.Hide()

        'Ecriture de la ligne
        For j = 0 To UBound(TFRedevable) - 1
            txtValeur = TFRedevable(j).txtLigne
            If txtValeur <> "" Then
                For i = 0 To UBound(TFRedevable(j).tbVal)
                    ' tbVal(i) fills the placeholder numbered i + 1. For example, tbVal(0)
                    ' replaces ##1##.
                    txtValeur = Replace(txtValeur, "##" & (i + 1) & "##", RecupValMasque(frmRedevableTF, frmCommuneTF, Nothing, Nothing, TFRedevable(j).tbVal(i)))
                Next
                PrintLine(FichierIdentif, txtValeur)
            End If
        Next

        'Ecriture des informations communes
        For j = 0 To UBound(TFCommuneIFP) - 1
            txtValeur = TFCommuneIFP(j).txtLigne
            If txtValeur <> "" Then
                For i = 0 To UBound(TFCommuneIFP(j).tbVal)
                    ' The commune screen is passed first here, unlike in the taxpayer blocks.
                    txtValeur = Replace(txtValeur, "##" & (i + 1) & "##", RecupValMasque(frmCommuneTF, frmRedevableTF, Nothing, Nothing, TFCommuneIFP(j).tbVal(i)))
                Next
                PrintLine(FichierIdentif, txtValeur)
            End If
        Next

        'Mise en place de la ligne de la récapitulation TF
        For j = 0 To UBound(TFRedevableSuite) - 1
            txtValeur = TFRedevableSuite(j).txtLigne
            If txtValeur <> "" Then
                For i = 0 To UBound(TFRedevableSuite(j).tbVal)
                    txtValeur = Replace(txtValeur, "##" & (i + 1) & "##", RecupValMasque(frmRedevableTF, frmCommuneTF, Nothing, Nothing, TFRedevableSuite(j).tbVal(i)))
                Next
                PrintLine(FichierIdentif, txtValeur)
            End If
        Next


        '-----------
        'non batis
        '-----------


        Dim tbMemo() As TypeTbMemo

        ' The parcel count is taken from a copy, so refreshing the screen inside the loop does not
        ' change it.
        tbMemo = CType(VB6.CopyArray(entiteTFNonbati.memo), TypeTbMemo()) ' copie 

        Dim nbEnreg As Integer = 0
        For j = 0 To UBound(tbMemo)
            ' Each memo entry with the entity's CodeEnreg counts as one record to print.
            If entiteTFNonbati.CodeEnreg = tbMemo(j).CodeEnreg Then
                nbEnreg = nbEnreg + 1
            End If
        Next
        entite = entiteTFNonbati
        For j = 1 To nbEnreg
            ' Records are selected by one-based position, and each refresh reloads the screen the
            ' templates read.
            entiteNumEnreg = j
            MajEntiteDepuisGrille()
            frmNonbatiTF.Hide()
            'Ecriture des informations indépendantes du nombre de bien
            For i = 0 To UBound(TFNonBati) - 1
                txtValeur = TFNonBati(i).txtLigne
                If txtValeur <> "" Then
                    For k = 0 To UBound(TFNonBati(i).tbVal)
                        txtValeur = Replace(txtValeur, "##" & (k + 1) & "##", RecupValMasque(frmNonbatiTF, frmCommuneTF, Nothing, Nothing, TFNonBati(i).tbVal(k)))
                    Next
                    PrintLine(FichierIdentif, txtValeur)
                End If
            Next
        Next


        '-----------
        'bati
        '-----------

        tbMemo = CType(VB6.CopyArray(entiteTFBati.memo), TypeTbMemo()) ' copie 

        Dim nbEnregBati As Integer = 0
        For j = 0 To UBound(tbMemo)
            If entiteTFBati.CodeEnreg = tbMemo(j).CodeEnreg Then
                nbEnregBati = nbEnregBati + 1
            End If
        Next

        entite = entiteTFBati

        'Titre de bâti
        If nbEnregBati > 0 Then
            For j = 0 To UBound(TFTitreBati) - 1
                txtValeur = TFTitreBati(j).txtLigne
                PrintLine(FichierIdentif, txtValeur)
            Next
        End If


        For j = 1 To nbEnregBati

            'teste s'il faut sauter une page
            If (nbEnreg = 1 And (j = 4 Or (j - 4) Mod 14 = 0)) Then
                PrintLine(FichierIdentif, "</TABLE>")
                PrintLine(FichierIdentif, "<p style=""page-break-after:always"">&nbsp;</p>")
                'Affiche le titre du bâti
                For i = 0 To UBound(TFTitreBati) - 1
                    txtValeur = TFTitreBati(i).txtLigne
                    PrintLine(FichierIdentif, txtValeur)
                Next
            ElseIf (nbEnreg = 0 And (j = 7 Or (j - 7) Mod 14 = 0)) Then
                PrintLine(FichierIdentif, "</TABLE>")
                PrintLine(FichierIdentif, "<p style=""page-break-after:always"">&nbsp;</p>")
                'Affiche le titre du bâti
                For i = 0 To UBound(TFTitreBati) - 1
                    txtValeur = TFTitreBati(i).txtLigne
                    PrintLine(FichierIdentif, txtValeur)
                Next
            End If

            entiteNumEnreg = j
            MajEntiteDepuisGrille()

            'dans le cas avec non batis, on enlève deux lignes au tableau de bati 
            Dim debut As Integer
            debut = CInt(IIf(j = 1, 0, 1))
            'Ecriture des informations indépendantes du nombre de bien
            For i = debut To UBound(TFBati) - 1
                txtValeur = TFBati(i).txtLigne
                If txtValeur <> "" Then
                    For k = 0 To UBound(TFBati(i).tbVal)
                        txtValeur = Replace(txtValeur, "##" & (k + 1) & "##", RecupValMasque(frmBatiTF, frmCommuneTF, Nothing, Nothing, TFBati(i).tbVal(k)))
                    Next
                    PrintLine(FichierIdentif, txtValeur)
                End If
            Next
        Next


        'Affiche la fin du bâti
        For j = 0 To UBound(TFPiedBati) - 1
            txtValeur = TFPiedBati(j).txtLigne
            PrintLine(FichierIdentif, txtValeur)
        Next

        PrintLine(FichierIdentif, "</BODY>")
        PrintLine(FichierIdentif, "</HTML>")
        FileClose(FichierIdentif)


        'libère les droits sur l'enregistrement
        r = Nothing

        entite = Nothing

        ReDim tbMemo(0)
        Application.DoEvents()
        txtValeur = ""
        HTML_OuvreDoc(txtRep, txtFic, txtValeur)
        lblInfo.Text = ""

        Cursor.Current = Cursors.Arrow

        Exit Sub
        Resume Next

' Any error shows its message, closes the sheet, restores the cursor and leaves the sub.
ErrorHandler:

        MsgBox("erreur lors de la création du rapport : " & Err.Description)
        FileClose(FichierIdentif)
        Cursor.Current = Cursors.Arrow

    End Sub

End Class
