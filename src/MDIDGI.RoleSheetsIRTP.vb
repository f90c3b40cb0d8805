Imports Microsoft.VisualBasic.Compatibility
Imports DAO
Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form



#If Not Impression_ModeAvance Then

    ''' <summary>
    ''' Builds the income-tax sheet as an HTML file in the temp folder: header lines as they stand,
    ''' then the taxpayer block, then one block for each of the nine pages whose entity is open,
    ''' then the footer. The file is then passed to HTML_OuvreDoc.
    ''' </summary>
    Private Sub EditerIR()
        On Error GoTo CreationFicheIR_Err
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        lblInfo.Text = "Création du rapport en cours ..."

        ' IDFICIR holds the file number from FreeFile. IsLigneVide records whether the last detail
        ' row written on the current page was an empty table row.
        Dim NomDossier As String, IDFICIR As Object, Ligne As String, t As Integer, p As Integer, IsLigneVide As Boolean

        NomDossier = GetTempPath()
        Dim NomFichier As String = "FicheIR.html"
        Dim cheminFicheIR As String = NomDossier & NomFichier

        InitFicheRoleIR()

        IDFICIR = FreeFile()

        On Error Resume Next : FileClose(IDFICIR) 'au cas ou !!

        On Error GoTo CreationFicheIR_Err
        ' OpenMode.Output replaces any sheet left by an earlier run.
        FileOpen(IDFICIR, cheminFicheIR, OpenMode.Output)

        'entete ---------------------------------
        For t = LBound(IREntete) To UBound(IREntete) - 1
            ' Header lines get no placeholder substitution, and empty lines are written too. Each
            ' loop here stops one short of UBound, so the last slot of every template array is
            ' never written.
            Ligne = IREntete(t).txtLigne
            PrintLine(IDFICIR, Ligne) 'on ecrit une ligne du fichier
        Next

        '############## FICHE RP - ENREGISTREMENT DE TYPE 00 - IDENTIFICATION ET EN-TETE #########
        Dim informations As DAO.Recordset
        informations = entiteIRRedevable.lstEnreg
        Me.entite = Me.entiteIRRedevable
        ' The taxpayer block uses the row currently selected in the list, while each page entity
        ' below always uses record 1.
        Me.entiteNumEnreg = informations.AbsolutePosition + 1
        MajEntiteDepuisGrille()
        ' The form stays hidden; RecupValMasque only reads values from it.
        frmIRRedevable.Hide()

        'général
        For t = LBound(IRContrib) To UBound(IRContrib) - 1
            Ligne = IRContrib(t).txtLigne
            If Ligne <> "" Then 'ON NE GERE PAS LES LIGNES MULTIPLES DANS CE FICHIER
                For p = 0 To UBound(IRContrib(t).tbVal)
                    ' In VB + binds tighter than &, so p + 1 is added first: p = 0 builds "##1##",
                    ' which tbVal(0) replaces.
                    Ligne = Replace(Ligne, "##" & p + 1 & "##", RecupValMasque(frmIRRedevable, Nothing, Nothing, Nothing, IRContrib(t).tbVal(p)))
                Next
                PrintLine(IDFICIR, Ligne) 'on ecrit une ligne du fichier
            End If
        Next


        ' These hold the two forms of the current page, and RecupValMasque reads from both when it
        ' fills the detail rows.
        Dim objFICHE As Form
        Dim objFICHE1bis As Form


        ' Pages 1 to 9 are visited in order, and each case sets the shared entity before it is
        ' loaded.
        For numENR As Integer = 1 To 9

            ' IsLigneVide restarts as True on each page, so an empty row at the very top of a page
            ' is never written as a row.
            IsLigneVide = True 'don on ne veut pas 2 lignes vides d'affilé

            Select Case numENR

                Case 1
                    Me.entite = Me.entiteIRPage1
                    objFICHE = frmPage1IR
                    objFICHE1bis = frmPage1bIR
                Case 2
                    Me.entite = Me.entiteIRPage2
                    objFICHE = frmPage2IR
                    objFICHE1bis = frmPage2bIR
                Case 3
                    Me.entite = Me.entiteIRPage3
                    objFICHE = frmPage3IR
                    objFICHE1bis = frmPage3bIR
                Case 4
                    Me.entite = Me.entiteIRPage4
                    objFICHE = frmPage4IR
                    objFICHE1bis = frmPage4bIR
                Case 5
                    Me.entite = Me.entiteIRPage5
                    objFICHE = frmPage5IR
                    objFICHE1bis = frmPage5bIR
                Case 6
                    Me.entite = Me.entiteIRPage6
                    objFICHE = frmPage6IR
                    objFICHE1bis = frmPage6bIR
                Case 7
                    Me.entite = Me.entiteIRPage7
                    objFICHE = frmPage7IR
                    objFICHE1bis = frmPage7bIR
                Case 8
                    Me.entite = Me.entiteIRPage8
                    objFICHE = frmPage8IR
                    objFICHE1bis = frmPage8bIR
                Case 9
                    Me.entite = Me.entiteIRPage9
                    objFICHE = frmPage9IR
                    objFICHE1bis = frmPage9bIR
            End Select

            ' Pages whose entity is not open write nothing, not even a page break.
            If entite.EtatOuvert Then
                Me.entiteNumEnreg = 1
                MajEntiteDepuisGrille()
                ' Cacher la feuille de recup pour soulager le CPU.
                objFICHE.Hide()
                ' The second half reads the memo record the entity has just loaded, not record numENR.
                ChargeEcran(objFICHE1bis.Name, curNumEnr)
                'on insere un saut de page pour prochaine entite
                If numENR > 1 Then PrintLine(IDFICIR, "<p style=""page-break-after:always"">&nbsp;</p>")
                'général
                For t = LBound(IRDetail) To UBound(IRDetail) - 1
                    Ligne = IRDetail(t).txtLigne
                    If Ligne <> "" Then 'ON NE GERE PAS LES LIGNES MULTIPLES DANS CE FICHIER
                        For p = 0 To UBound(IRDetail(t).tbVal)
                            Ligne = Replace(Ligne, "##" & p + 1 & "##", RecupValMasque(objFICHE, objFICHE1bis, Nothing, Nothing, IRDetail(t).tbVal(p)))
                        Next

                        'test si ligne vide
                        If Ligne = "<tr><td> &nbsp; </td><td>&nbsp;</td><td>&nbsp; </td><td>&nbsp; </td><td>&nbsp; </td></tr>" Then
                            If IsLigneVide = False Then
                                PrintLine(IDFICIR, Ligne) 'on ecrit une ligne du fichier
                            Else
                                PrintLine(IDFICIR, "<!-- ligne vide -->") 'on ecrit une ligne du fichier
                            End If
                            IsLigneVide = True
                        Else
                            PrintLine(IDFICIR, Ligne) 'on ecrit une ligne du fichier
                            IsLigneVide = False
                        End If

                    End If
                Next

            End If
        Next

        '############## FIN FICHE PR - ENREGISTREMENT DE TYPE 90 - FIN DES ENREGISTREMENTS ##############

        'PIED 

        For t = LBound(IRPied) To UBound(IRPied) - 1
            Ligne = IRPied(t).txtLigne
            PrintLine(IDFICIR, Ligne) 'on ecrit une ligne du fichier
        Next

        '########################################################################

        FileClose(IDFICIR)

        HTML_OuvreDoc(NomDossier, NomFichier, "")
        lblInfo.Text = ""
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
        Exit Sub
        Resume Next

CreationFicheIR_Err:
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
        lblInfo.Text = ""
        MsgBox("erreur lors de la création du rapport : " & Err.Description)
        On Error Resume Next : FileClose(IDFICIR)
    End Sub

    ''' <summary>
    ''' Exports the business-tax sheet to HTML from five forms in a fixed order: contributor and
    ''' commune, then the bases, then the three contribution forms the totals block draws from.
    ''' modeTPCFE is used only by InitFicheRoleTP.
    ''' </summary>
    Private Sub EditerFicheRoleTP(ByRef modeTPCFE As Integer)
        'exporte une fiche au format HTML et affiche le fichier à l'écran
        On Error GoTo creationficheTP_Err
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        lblInfo.Text = "Création du rapport en cours ..."

        ' Only NomFichier is typed String here; NomDossier is an Object.
        Dim NomDossier, NomFichier As String, IDFICTP As Object, Ligne As String, t As Integer, p As Integer
        NomDossier = GetTempPath()
        NomFichier = "FicheRoleTP.html"
        Dim cheminFicheRoleTP As String = NomDossier & NomFichier

        InitFicheRoleTP(modeTPCFE)

        IDFICTP = FreeFile()

        On Error Resume Next : FileClose(IDFICTP) 'au cas ou !!

        On Error GoTo creationficheTP_Err
        FileOpen(IDFICTP, cheminFicheRoleTP, OpenMode.Output)

        Dim informations As DAO.Recordset
        ' As for the taxpayer sheet, the contributor comes from the selected row, while commune,
        ' bases and contributions all use record 1.
        informations = entiteTPContribuable.lstEnreg
        Me.entite = Me.entiteTPContribuable
        Me.entiteNumEnreg = informations.AbsolutePosition + 1
        MajEntiteDepuisGrille()
        frmContribuableTP.Hide()

        informations = entiteTPCommune.lstEnreg
        Me.entite = Me.entiteTPCommune
        Me.entiteNumEnreg = 1
        MajEntiteDepuisGrille()
        frmCommuneTP.Hide()

        '####################################
        For t = LBound(TPEntete) To UBound(TPEntete) - 1
            Ligne = TPEntete(t).txtLigne
            If Ligne <> "" Then
                For p = 0 To UBound(TPEntete(t).tbVal)
                    ' Header and contributor lines take values from the contributor and commune
                    ' forms; template lines that start empty are skipped.
                    Ligne = Replace(Ligne, "##" & p + 1 & "##", RecupValMasque(frmContribuableTP, frmCommuneTP, Nothing, Nothing, TPEntete(t).tbVal(p)))
                Next
                PrintLine(IDFICTP, Ligne) 'on ecrit une ligne du fichier
            End If
        Next
        '############################################

        'BLOC CONTRIBUABLE
        For t = LBound(TPContrib) To UBound(TPContrib) - 1
            Ligne = TPContrib(t).txtLigne
            If Ligne <> "" Then 'ON NE GERE PAS LES LIGNES MULTIPLES DANS CE FICHIER
                For p = 0 To UBound(TPContrib(t).tbVal)
                    Ligne = Replace(Ligne, "##" & p + 1 & "##", RecupValMasque(frmContribuableTP, frmCommuneTP, Nothing, Nothing, TPContrib(t).tbVal(p)))
                Next
                PrintLine(IDFICTP, Ligne) 'on ecrit une ligne du fichier
            End If
        Next
        '############################################

        'Details des MONTANTS
        Me.entite = Me.entiteTPBases
        Me.entiteNumEnreg = 1
        MajEntiteDepuisGrille()
        frmBasesTP.Hide()

        For t = LBound(TPBases) To UBound(TPBases) - 1
            Ligne = TPBases(t).txtLigne
            If Ligne <> "" Then
                For p = 0 To UBound(TPBases(t).tbVal)
                    ' Bases lines read the bases form first, then the commune form.
                    Ligne = Replace(Ligne, "##" & p + 1 & "##", RecupValMasque(frmBasesTP, frmCommuneTP, Nothing, Nothing, TPBases(t).tbVal(p)))
                Next
                PrintLine(IDFICTP, Ligne) 'on ecrit ligne du fichier
            End If
        Next
        '############################################

        'TOTAUX
        Me.entite = Me.entiteTPCotis
        Me.entiteNumEnreg = 1
        MajEntiteDepuisGrille()
        frmCotisTP.Hide()

        Me.entite = Me.entiteTPCotisIFER
        Me.entiteNumEnreg = 1
        MajEntiteDepuisGrille()
        frmCotisIFER.Hide()

        Me.entite = Me.entiteTPCotisIFERH
        Me.entiteNumEnreg = 1
        MajEntiteDepuisGrille()
        frmCotisIFERH.Hide()

        For t = LBound(TPCotis) To UBound(TPCotis) - 1
            Ligne = TPCotis(t).txtLigne
            If Ligne <> "" Then
                For p = 0 To UBound(TPCotis(t).tbVal)
                    Ligne = Replace(Ligne, "##" & p + 1 & "##", RecupValMasque(frmCotisTP, frmCommuneTP, frmCotisIFER, frmCotisIFERH, TPCotis(t).tbVal(p)))
                Next
                PrintLine(IDFICTP, Ligne) 'on ecrit ligne du fichier
            End If
        Next
        '############################################
        pctCacher.Visible = True
        '############################################

        FileClose(IDFICTP)

        HTML_OuvreDoc(NomDossier, NomFichier, "")
        lblInfo.Text = ""
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
        Exit Sub
        Resume Next

creationficheTP_Err:
        lblInfo.Text = ""
        MsgBox("erreur lors de la création du rapport : " & Err.Description)
        ' Resume Next comes before the cursor reset and the close, so closing a file that was
        ' never opened raises nothing further.
        On Error Resume Next : System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Arrow
        FileClose(IDFICTP)

    End Sub
#End If

    ''' <summary>
    ''' Decodes a street memo into TbFanrRP. It then returns the value whose position matches the
    ''' "typvoie" parameter in the FANR field description, or "" when no parameter has that name.
    ''' </summary>
    Private Function RecupTypeVoieMemo(ByRef MemoVoie As String) As String
        Dim numChamps As Short
        Dim t As Short
        Dim NumEnreg As String

        Dim chaineMemo As String = ""
        Dim letypeNomChamps As String = "FANR"

        numChamps = ChercherDescription(chaineMemo, letypeNomChamps)

        Dim laCle As String = ""
        'Appeler la procédure de décodage de mémo
        DORROREL_DecoderMemo(MemoVoie, TbFanrRP)

        laCle = ""
        NumEnreg = ChercherEnregVoieRP(laCle)
        ' Parameters and values share positions, so TbParam(t) names tbVal(t); the search starts
        ' at position 1.
        For t = 1 To UBound(TbNomChamps(numChamps).TbParam)
            If TbNomChamps(numChamps).TbParam(t) = "typvoie" Then
                Return TbFanrRP(NumEnreg).tbVal(t)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Collects into Lots every lot whose memo has a code-10 entry naming invar. Entries are
    ''' appended from index 1 in dnulot order, and Lots is left untouched when nothing matches.
    ''' </summary>
    Private Sub RecupLotBati(ByRef Lots() As typeLotRP, ByRef invar As String)
        'Récupération des données sur les lots bâtis correspondant à l'invariant
        'Entrées :
        ' invar : invariant recherché dans le mémo des lots
        'Sorties :
        'Lots : tableau des lots correspondant à l'invariant

        On Error GoTo RecuplotbatiErr
        Dim strSQL As String
        Dim rs As DAO.Recordset
        Dim TbMemLot() As TypeTbMemo

        Dim CritSqlLot(1) As String

        ' The ? is filled by MajCritere from CritSqlLot: the memo field and a pattern that holds
        ' invarl{invar} between * wildcards.
        strSQL = "Select * From Lot Where ? order by dnulot "

        CritSqlLot(0) = "'memo'"
        CritSqlLot(1) = "*invarl{" & invar & "}*"

        ' Exécute la requete
        rs = MsJet_ExecReq(cnn, MajCritere(strSQL, CritSqlLot))

        'on va chercher la description du champs dans le fichier memo des lots
        Dim chaineMemoLot As String
        ' "10" is used first to look up the DLOT field description. The same variable later holds
        ' each row's memo text.
        chaineMemoLot = "10"
        Dim numChampsLot As Object
        Dim letypeNomChampsLot As String
        letypeNomChampsLot = "DLOT"
        numChampsLot = ChercherDescription(chaineMemoLot, letypeNomChampsLot)

        Dim NumPDL, numLot, numerateur, denominateur, correspondanceInvar As String
        Dim nbLots As Integer = 0
        Dim t As Integer, numChamps As Integer

        While Not rs.EOF 'boucle sur les lots

            'traitement du fichier memo
            chaineMemoLot = CStr(rs.Fields("memo").Value)
            DORROREL_DecoderMemo(chaineMemoLot, TbMemLot)
            NumPDL = rs.Fields("dnupdl").Value
            numLot = rs.Fields("dnulot").Value
            ' One lot row can add several entries, one for each code-10 memo entry that matches.
            For t = 0 To UBound(TbMemLot)
                ' Numerator and denominator are reset for each entry, so a matching entry that
                ' lacks them stores "".
                numerateur = ""
                denominateur = ""

                If TbMemLot(t).CodeEnreg = "10" Then
                    'RECHERCHE DE LA CORRESPONDANCE DU PROPRIéTAIRE DANS LE FICHIER "LOTS"
                    For numChamps = 0 To UBound(TbNomChamps(numChampsLot).TbParam)
                        Select Case TbNomChamps(numChampsLot).TbParam(numChamps)
                            Case "dnuml"
                                ' Positions in the description line up with positions in tbVal, so
                                ' the matched parameter name picks the value.
                                numerateur = TbMemLot(t).tbVal(numChamps)
                            Case "ddenl"
                                denominateur = TbMemLot(t).tbVal(numChamps)
                            Case "invarl"
                                correspondanceInvar = TbMemLot(t).tbVal(numChamps)
                        End Select
                    Next numChamps

                    ' Both sides go through Val, so leading zeros do not matter: "invarl{0012345}"
                    ' is reduced to "0012345", whose value 12345 equals Val("12345").
                    If Val(Replace(Replace(correspondanceInvar, "invarl{", ""), "}", "")) = Val(invar) Then
                        'alors c'est le bon lot ! (appartient à l'adresse de l'origine invar )
                        'ON LE stock
                        nbLots = nbLots + 1
                        ' nbLots is increased before the ReDim, so index 0 is never filled; two
                        ' matches give UBound 2 with data in slots 1 and 2.
                        ReDim Preserve Lots(nbLots)
                        'NumPDL , numLot , numérateur , dénominateur
                        Lots(nbLots).NumPDL = NumPDL
                        Lots(nbLots).NumLot = numLot
                        Lots(nbLots).Numerateur = numerateur
                        Lots(nbLots).Denominateur = denominateur
                    End If
                End If
            Next t
            rs.MoveNext()
        End While
        rs.Close()
        Exit Sub
RecuplotbatiErr:
        MsgBox("erreur lors de la recherche des lots non bâtis")
        ' Lots found before the failure stay in the caller's array; a failing Close is skipped.
        On Error Resume Next : rs.Close()
    End Sub

    Private Sub RecupLotProp(ByRef Lots() As typeLotRP, ByRef NumProp As String)
    End Sub


End Class
