' Writes an HTML building sheet for the local selected in entiteBati.lstEnreg to a file in the
' temporary directory, then opens that file. The report is built from template arrays filled in a
' set order: header, owners, local, one principal block per record 21 occurrence, incorporated
' elements, one dependency block per record 60, and footer. Each template line carries ##n##
' markers. A marker is filled from a column of a record set, from lot data collected first, or
' from a field decoded out of a memo, where a description's field-name list gives the position of
' each value. The shared arrays TbBatRP and TbBatiTemp are refilled from the local's memo before
' each record search.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

#Region "Edition de la fiche bati CAD "
    ''' <summary>
    ''' Takes no arguments and returns nothing. Its input is the selected local, the lot, owner and
    ''' memo data reached from it, and the template arrays. Its only output is the HTML file written
    ''' under the temporary path and handed to HTML_OuvreDoc.
    ''' </summary>
    Public Sub EditerFicheBatiCAD()
        ' Any run-time error jumps to erreur. That block retries the file open on error 55 and
        ' otherwise closes the output file. Later sections switch to Resume Next only around reads
        ' that are allowed to fail.
        On Error GoTo erreur

        Dim TbBatiTemp() As TypeTbMemo
        Dim chlEntree As String
        Dim chlEDImn As String
        Dim numfic As Object
        Dim chlEDIfichier As String
        Dim NumEnreg As Integer
        Dim NumDescOcc As Integer
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer
        Dim Compteur As Integer
        Dim IndLot As Integer
        Dim NumDesc21 As Integer
        Dim NumDesc36 As Integer
        Dim NumDesc40 As Integer
        Dim NumDesc50 As Integer
        Dim NumDesc60 As Integer
        Dim texte As String
        Dim chlSQL As String
        Dim rs As DAO.Recordset
        Dim rsLot As DAO.Recordset
        Dim rs1 As DAO.Recordset
        Dim invar As String
        Dim ccopro As String
        Dim NumPDL As String
        Dim NumLot As String
        Dim CodeLot As String
        Dim Numérateur As String
        Dim Dénominateur As String
        Dim NbrLot As Integer
        Dim invarl As String
        ' One entry per matching lot, filled from index 1 upward. The occurrence counter of the
        ' principal section also starts at 1, so it can index this array directly; index 0 stays
        ' unused.
        Dim IndivThp() As typeLotRP
        ' The two strings given to MajCritere to fill the ? in the lot query: the column to search
        ' and a wildcard pattern built around the local's invariant.
        Dim RahCriteres(1) As String
        Dim MemoLigne As String
        Dim MemoBati As String
        ' Start and end of the search window inside the decoded memo. They move forward occurrence
        ' by occurrence, so each pass sees only the records that follow its own record 21 or 60.
        Dim Debut As Short
        Dim Fin As Short
        Dim Numenr As Integer
        Dim NumEnr36 As Integer
        Dim NumEnr40 As Integer
        Dim NumEnr50 As Integer
        Dim NumEnr60 As Integer
        Dim bValeurTrouveSurRS As Boolean
        ' Set once a record 40 field fills a marker during the current occurrence. From then on,
        ' record 60 is not used for the rest of that occurrence.
        Dim bProprietaireTrouve As Boolean
        ' Running total for the combined surface marker, reset at the start of each template line.
        Dim Value As Integer
        ' Counts the record 21 occurrences in the memo and later the record 60 occurrences. It
        ' starts at 0 here and is reset before the second count.
        Dim NbOcc As Short

        Cursor.Current = Cursors.WaitCursor
        lblInfo.Text = "Création du rapport en cours ..."

        'Création du fichier intermédiaire à partir de la chaîne memo
        chlEntree = ApicDec.GetTempPath()
        ' The report uses a fixed file name in the temp directory, so each run overwrites the
        ' previous report.
        chlEDImn = "FicheBatiCAD.html"
        chlEDIfichier = chlEntree & chlEDImn
        ' FreeFile picks an unused channel number. If the open fails with error 55, the handler
        ' closes channel 1 and comes back to retryFBCad.
        numfic = FreeFile()
retryFBCad:
        FileOpen(numfic, chlEDIfichier, OpenMode.Output)

        'Lecture du local sélectionné
        rs = entiteBati.lstEnreg
        ' With no selected local, nothing is written. Control falls out of the If into the erreur
        ' block, where Err.Number is 0, so the empty output file is closed and the cursor restored
        ' without opening any document.
        If rs.EOF Then
            MsgBox("Pas de local sélectionné", MsgBoxStyle.Information, "VisuDGFiP")
        Else
            invar = rs.Fields("invar").Value
            ' If toprev is absent from this record set or its value can't be read as a string, the
            ' assignment is skipped and ccopro keeps "0".
            On Error Resume Next 'puisque critère dans la description du rapport mais pas renseigné
            ccopro = "0"
            ccopro = rs.Fields("toprev").Value
            On Error GoTo erreur
            MemoBati = rs.Fields("memo").Value

            ' The toprev value reaches InitFicheBatiCAD only when BdService is set; otherwise "0"
            ' is passed. The call happens before any template array below is walked.
            If Var_globales.BdService Then
                DORROREL_Util.InitFicheBatiCAD(ccopro)
            Else
                DORROREL_Util.InitFicheBatiCAD("0")
            End If

            'Lots
            chlSQL = "Select * From Lot Where ? order by dnulot "
            RahCriteres(0) = "'memo'"
            ' The pattern wraps invarl{invar} in wildcards, so the query can return any lot whose
            ' memo contains that text anywhere. The numeric comparison further down keeps only the
            ' records whose own invarl equals the invariant.
            RahCriteres(1) = "*invarl{" & invar & "}*"
            rsLot = BD_AccesMsJet.MsJet_ExecReq(cnn, BD_AccesMsJet.MajCritere(chlSQL, RahCriteres))
            NbrLot = 0
            Do While Not rsLot.EOF
                MemoLigne = rsLot.Fields("memo").Value
                ' The DLOT record 10 description lists field names in the same order as the values
                ' of a decoded record. For example, finding "dnuml" at position y means tbVal(y)
                ' holds the numerator.
                NumEnreg = DORROREL_Util.ChercherDescription("10", "DLOT")
                DORROREL_Util.DORROREL_DecoderMemo(MemoLigne, TbBatiTemp)
                NumPDL = rsLot.Fields("dnupdl").Value
                NumLot = rsLot.Fields("dnulot").Value
                ' A lot memo can hold several records, and only those coded "10" are read. One lot
                ' can add several entries if several of its records match.
                For x = 0 To UBound(TbBatiTemp)
                    CodeLot = ""
                    Numérateur = ""
                    Dénominateur = ""
                    If TbBatiTemp(x).CodeEnreg = "10" Then
                        For y = 0 To UBound(TbNomChamps(NumEnreg).TbParam)
                            Select Case TbNomChamps(NumEnreg).TbParam(y)
                                Case "dnuml"
                                    Numérateur = TbBatiTemp(x).tbVal(y)
                                Case "ddenl"
                                    Dénominateur = TbBatiTemp(x).tbVal(y)
                                Case "invarl"
                                    invarl = TbBatiTemp(x).tbVal(y)
                            End Select
                        Next
                        ' Both sides are compared as numbers after the invarl{ and } wrapper is
                        ' stripped, so leading zeros don't matter: invarl{0042} gives 42 and an
                        ' invariant of "0042" gives Val 42, which match. A non-numeric invarl
                        ' raises an error and ends the report through erreur.
                        If CDbl(VB.Replace(VB.Replace(invarl, "invarl{", ""), "}", "")) = Val(invar) Then
                            NbrLot = NbrLot + 1
                            ' ReDim Preserve grows the array by one and keeps the earlier lots.
                            ' With three matches the bound becomes 3 and entries 1 to 3 are
                            ' filled.
                            ReDim Preserve IndivThp(NbrLot)
                            IndivThp(NbrLot).NumPDL = NumPDL
                            IndivThp(NbrLot).NumLot = NumLot
                            IndivThp(NbrLot).Numerateur = Numérateur
                            IndivThp(NbrLot).Denominateur = Dénominateur
                        End If
                    End If
                Next
                rsLot.MoveNext()
            Loop
            rsLot.Close()

            '***********
            'FICHE BATI
            'Lecture de l'entête du fichier CADBatRP
            NumEnreg = DORROREL_Util.ChercherDescription("00", "BATI")
            ' Decoding MemoBati refills the shared TbBatRP, and ChercherEnregBatRP then finds
            ' record 00 in it. Header fields not found on the record set are read from that
            ' record, using positions from description NumEnreg.
            DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatRP)
            Numenr = DORROREL_Util.ChercherEnregBatRP("00")
            ' Each template entry is a line of text with ##n## markers, where n is the 1-based
            ' position of the field name in tbVal. The loop stops one short of UBound, so the last
            ' entry of the array is not printed.
            For x = 0 To UBound(CADBatiEntete) - 1
                texte = CADBatiEntete(x).txtLigne
                If texte <> "" Then
                    For y = 0 To UBound(CADBatiEntete(x).tbVal)
                        ' A field name is resolved in this order: the two combo boxes, then a
                        ' column of the local's record set, then the record 00 fields decoded from
                        ' the memo. For example, tbVal(0) = "ccocom" puts the INSEE combo text in
                        ' place of ##1##.
                        Select Case CADBatiEntete(x).tbVal(y)
                            Case "ccocom"
                                texte = VB.Replace(texte, "##" & y + 1 & "##", ComboInsee.Text)
                            Case "nomcommune"
                                texte = VB.Replace(texte, "##" & y + 1 & "##", ComboVille.Text)
                            Case Else
                                If DORROREL_Util.EstDansRecordSet(rs, CADBatiEntete(x).tbVal(y)) = True Then
                                    Select Case CADBatiEntete(x).tbVal(y)
                                        Case "dniv"
                                            ' A null dniv becomes "00" before PrendreValeur, so
                                            ' the level marker is never fed a DBNull.
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(IIf(IsDBNull(rs.Fields(CADBatiEntete(x).tbVal(y)).Value), "00", rs.Fields(CADBatiEntete(x).tbVal(y)).Value))))
                                        Case "dpor"
                                            ' The door number is padded to five digits, so 12
                                            ' prints as 00012.
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(VB6.Format(LectEnreg.DORROREL_PrendreValeur(rs.Fields(CADBatiEntete(x).tbVal(y))), "00000")))
                                        Case "libelle"
                                            Dim LibReference As String
                                            ' When the record set gives an empty label, the
                                            ' dvoilib field of record 00 is used instead. If
                                            ' neither has a value, the marker is replaced by an
                                            ' empty string.
                                            LibReference = RenvoieVal(LectEnreg.DORROREL_PrendreValeur(rs.Fields(CADBatiEntete(x).tbVal(y))))
                                            If LibReference = "" Then
                                                For z = 0 To UBound(TbNomChamps(NumEnreg).TbParam)
                                                    If TbNomChamps(NumEnreg).TbParam(z) = "dvoilib" Then
                                                        LibReference = RenvoieVal(DORROREL_Util.RecupValMemo("dvoilib", TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic))
                                                        Exit For
                                                    End If
                                                Next
                                            End If
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", LibReference)
                                        Case Else
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(rs.Fields(CADBatiEntete(x).tbVal(y)))))
                                    End Select
                                Else
                                    ' The name is looked up in the record 00 description. The
                                    ' position z where it appears is the index of its value in
                                    ' TbBatRP(Numenr).tbVal, and the same z indexes the nature and
                                    ' format arrays passed to RecupValMemo. An empty description
                                    ' entry never matches.
                                    For z = 0 To UBound(TbNomChamps(NumEnreg).TbParam)
                                        If CADBatiEntete(x).tbVal(y) = TbNomChamps(NumEnreg).TbParam(z) Then
                                            If TbNomChamps(NumEnreg).TbParam(z) <> "" Then
                                                texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiEntete(x).tbVal(y), TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                                Exit For
                                            End If
                                        End If
                                    Next
                                End If
                        End Select
                    Next
                End If
                PrintLine(numfic, texte)
            Next

            'Propriétaires
            chlSQL = "Select * from Prop Where dnupro = """ & VB.Replace(rs.Fields("dnupro").Value & "", """", """""") & """ and dnulp <= 2 order by dnulp"
            rs1 = BD_AccesMsJet.MsJet_ExecReq(cnn, chlSQL)
            Compteur = 0
            Do While Not rs1.EOF
                MemoLigne = rs1.Fields("memo").Value
                NumEnreg = DORROREL_Util.ChercherDescription("", "PROP")
                DORROREL_Util.DORROREL_DecoderMemo(MemoLigne, TbBatiTemp)
                Compteur = Compteur + 1

                ' The whole owner block is printed once per owner row, so two rows give two copies
                ' of the block.
                For x = 0 To UBound(CADBatiIndiv) - 1
                    'Initialisation de la ligne à traiter
                    texte = CADBatiIndiv(x).txtLigne
                    If texte <> "" Then
                        For y = 0 To UBound(CADBatiIndiv(x).tbVal)
                            ' Columns of the owner row are used directly. Other names are read
                            ' from the first record (index 0) of the decoded owner memo, at the
                            ' position the PROP description gives.
                            If DORROREL_Util.EstDansRecordSet(rs1, CADBatiIndiv(x).tbVal(y)) Then
                                texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiIndiv(x).tbVal(y), rs1.Fields(CADBatiIndiv(x).tbVal(y)).Value, "", "", "", "")))
                            Else
                                For z = 0 To UBound(TbNomChamps(NumEnreg).TbParam)
                                    If CADBatiIndiv(x).tbVal(y) = TbNomChamps(NumEnreg).TbParam(z) Then
                                        If CADBatiIndiv(x).tbVal(y) = "dformjur" Then
                                            ' The legal form is left blank when the owner's name
                                            ' already starts with it followed by a space. A name
                                            ' beginning "ABC " with a form "ABC" therefore prints
                                            ' the form only once.
                                            If InStr(rs1.Fields("ddenom").Value, TbBatiTemp(0).tbVal(z) & " ") = 1 Then
                                                texte = VB.Replace(texte, "##" & y + 1 & "##", "")
                                            Else
                                                texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiIndiv(x).tbVal(y), TbBatiTemp(0).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                            End If
                                        Else
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiIndiv(x).tbVal(y), TbBatiTemp(0).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                        End If
                                        Exit For
                                    End If
                                Next
                            End If
                        Next
                    End If
                    ' ##5## and ##10## markers still present after the generic pass are filled
                    ' only in the first owner's block, with ccthp and libocc from the local's
                    ' record 21. Later owners get &nbsp; there, so the occupancy details appear
                    ' once.
                    If Compteur > 1 Then
                        texte = VB.Replace(texte, "##5##", "&nbsp;")
                        texte = VB.Replace(texte, "##10##", "&nbsp;")
                    ElseIf Compteur = 1 Then
                        NumDescOcc = DORROREL_Util.ChercherDescription("21", "BATI")
                        ' TbBatRP is refilled from MemoBati before every record search in this
                        ' method, because ChercherEnregBatRP looks only in what that shared array
                        ' currently holds.
                        DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatRP)
                        Numenr = DORROREL_Util.ChercherEnregBatRP("21")
                        For z = 0 To UBound(TbNomChamps(NumDescOcc).TbParam)
                            Select Case TbNomChamps(NumDescOcc).TbParam(z)
                                Case "ccthp"
                                    texte = VB.Replace(texte, "##5##", RenvoieVal(DORROREL_Util.RecupValMemo(TbNomChamps(NumDescOcc).TbParam(z), TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumDescOcc).TbParam(z), TbFormatChamps(NumDescOcc).TbParam(z), TbNomChamps(NumDescOcc).CodeEnreg, TbNomChamps(NumDescOcc).CodeFic)))
                                Case "libocc"
                                    texte = VB.Replace(texte, "##10##", RenvoieVal(DORROREL_Util.RecupValMemo(TbNomChamps(NumDescOcc).TbParam(z), TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumDescOcc).TbParam(z), TbFormatChamps(NumDescOcc).TbParam(z), TbNomChamps(NumDescOcc).CodeEnreg, TbNomChamps(NumDescOcc).CodeFic)))
                            End Select
                        Next
                    End If

                    PrintLine(numfic, texte)
                Next
                rs1.MoveNext() 'ligne suivante si rs à plusieurs lignes (cad pro ou plusieurs locaux)
            Loop
            rs1.Close()

            'Local
            For x = 0 To UBound(CADBatiLocal) - 1
                'Initialisation de la ligne à traiter
                texte = CADBatiLocal(x).txtLigne
                If texte <> "" Then
                    For y = 0 To UBound(CADBatiLocal(x).tbVal)
                        ' Columns of the local's record set come first. Any other name is searched
                        ' in memo records 00, 10 and 21, in that order.
                        If DORROREL_Util.EstDansRecordSet(rs, CADBatiLocal(x).tbVal(y)) Then
                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiLocal(x).tbVal(y), rs.Fields(CADBatiLocal(x).tbVal(y)).Value, "", "", "", "")))
                        Else
                            ' Once a marker is replaced it no longer occurs in texte. Later
                            ' Replace calls for the same marker then change nothing, so the first
                            ' of records 00, 10 and 21 that knows the name wins.
                            NumEnreg = DORROREL_Util.ChercherDescription("00", "BATI")
                            DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatRP)
                            Numenr = DORROREL_Util.ChercherEnregBatRP("00")
                            For z = 0 To UBound(TbNomChamps(NumEnreg).TbParam)
                                If CADBatiLocal(x).tbVal(y) = TbNomChamps(NumEnreg).TbParam(z) Then
                                    If TbNomChamps(NumEnreg).TbParam(z) <> "" Then
                                        texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiLocal(x).tbVal(y), TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                        Exit For
                                    End If
                                End If
                            Next z

                            '****************
                            'RECUPERER L'EVAL
                            '****************
                            NumEnreg = DORROREL_Util.ChercherDescription("10", "BATI")
                            DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatRP)
                            Numenr = DORROREL_Util.ChercherEnregBatRP("10")
                            For z = 0 To UBound(TbNomChamps(NumEnreg).TbParam)
                                If CADBatiLocal(x).tbVal(y) = TbNomChamps(NumEnreg).TbParam(z) Then
                                    If TbNomChamps(NumEnreg).TbParam(z) <> "" Then
                                        texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiLocal(x).tbVal(y), TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                        Exit For
                                    End If
                                End If
                            Next z

                            NumEnreg = DORROREL_Util.ChercherDescription("21", "BATI")
                            DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatRP)
                            Numenr = DORROREL_Util.ChercherEnregBatRP("21")
                            For z = 0 To UBound(TbNomChamps(NumEnreg).TbParam)
                                If CADBatiLocal(x).tbVal(y) = TbNomChamps(NumEnreg).TbParam(z) Then
                                    If TbNomChamps(NumEnreg).TbParam(z) <> "" Then
                                        texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiLocal(x).tbVal(y), TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                        Exit For
                                    End If
                                End If
                            Next z
                        End If
                    Next y
                End If
                PrintLine(numfic, texte)
            Next x

            'Local commun
            DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatiTemp)
            Compteur = 0
            Debut = 0
            ' One principal block is printed per record 21 in the memo.
            For x = 0 To UBound(TbBatiTemp)
                If TbBatiTemp(x).CodeEnreg = "21" Then
                    NbOcc += 1
                End If
            Next

            ' The description numbers don't change between occurrences, so they are fetched once
            ' before the loop.
            NumDesc21 = DORROREL_Util.ChercherDescription("21", "BATI")
            NumDesc36 = DORROREL_Util.ChercherDescription("36", "BATI")
            NumDesc40 = DORROREL_Util.ChercherDescription("40", "BATI")
            NumDesc50 = DORROREL_Util.ChercherDescription("50", "BATI")
            NumDesc60 = DORROREL_Util.ChercherDescription("60", "BATI")

            'Ligne par ligne
            For Compteur = 1 To NbOcc
                bProprietaireTrouve = False
                Fin = CShort(UBound(TbBatiTemp))
                ' Numenr is the index of the current record 21. Later record 21 fields are read
                ' from it, not from the first one.
                Numenr = DORROREL_Util.ChercherEnregMemo(TbBatiTemp, "21", Debut, Fin)
                Debut = CShort(Numenr + 1)

                Fin = DORROREL_Util.ChercherEnregMemo(TbBatiTemp, "21", Debut, CShort(UBound(TbBatiTemp)))
                ' A result of -1 means no later record 21, so the window runs to the end of the
                ' memo.
                If Fin = -1 Then
                    Fin = CShort(UBound(TbBatiTemp))
                End If

                ' Sub-records are searched only inside this window, tying each 36, 40, 50 or 60
                ' record to the nearest record 21 before it. A -1 result marks the record as
                ' absent, and that source is skipped below.
                NumEnr36 = DORROREL_Util.ChercherEnregMemo(TbBatiTemp, "36", Debut, Fin)
                NumEnr40 = DORROREL_Util.ChercherEnregMemo(TbBatiTemp, "40", Debut, Fin)
                NumEnr50 = DORROREL_Util.ChercherEnregMemo(TbBatiTemp, "50", Debut, Fin)
                NumEnr60 = DORROREL_Util.ChercherEnregMemo(TbBatiTemp, "60", Debut, Fin)

                For x = 0 To UBound(CADBatiPrincipal) - 1
                    texte = CADBatiPrincipal(x).txtLigne
                    Value = 0
                    If texte <> "" Then
                        For y = 0 To UBound(CADBatiPrincipal(x).tbVal)
                            bValeurTrouveSurRS = False
                            ' Placeholders ##1## to ##3## are always the lot number, numerator and
                            ' denominator, whatever the template names them. The n-th occurrence
                            ' is paired with the n-th lot. Occurrences beyond NbrLot fall through
                            ' to &nbsp;.
                            If y < 3 Then
                                If Compteur <= NbrLot Then
                                    Select Case y
                                        Case 0
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(IndivThp(Compteur).NumLot)))
                                            bValeurTrouveSurRS = True
                                        Case 1
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(IndivThp(Compteur).Numerateur)))
                                            bValeurTrouveSurRS = True
                                        Case 2
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(IndivThp(Compteur).Denominateur)))
                                            bValeurTrouveSurRS = True
                                    End Select
                                End If
                            Else
                                ' Lookup order for each placeholder: the local's record set, then
                                ' record 21, 40, 50, 60 and 36. The first source that matches
                                ' wins. A placeholder no source fills is printed as &nbsp;.
                                If DORROREL_Util.EstDansRecordSet(rs, CADBatiPrincipal(x).tbVal(y)) Then
                                    texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), rs.Fields(CADBatiPrincipal(x).tbVal(y)).Value, "", "", "", "")))
                                    bValeurTrouveSurRS = True
                                Else
                                    For z = 0 To UBound(TbNomChamps(NumDesc21).TbParam)
                                        If CADBatiPrincipal(x).tbVal(y) = TbNomChamps(NumDesc21).TbParam(z) Then
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(Numenr).tbVal(z), TbNatureChamps(NumDesc21).TbParam(z), TbFormatChamps(NumDesc21).TbParam(z), TbNomChamps(NumDesc21).CodeEnreg, TbNomChamps(NumDesc21).CodeFic)))
                                            bValeurTrouveSurRS = True
                                            Exit For
                                        End If
                                    Next
                                    ' OBJECTIF : les valeurs de la colonne section faisant partie des "familles de champs" (exemple 1, n), il convient
                                    ' d'afficher l'occurence traitée
                                    If Not bValeurTrouveSurRS Then
                                        If NumEnr40 <> -1 Then
                                            For z = 0 To UBound(TbNomChamps(NumDesc40).TbParam)
                                                If CADBatiPrincipal(x).tbVal(y) = TbNomChamps(NumDesc40).TbParam(z) Then
                                                    ' Trim removes padding from the record 40 value
                                                    ' before it goes into the cell.
                                                    texte = VB.Replace(texte, "##" & y + 1 & "##", Trim(RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr40).tbVal(z), TbNatureChamps(NumDesc40).TbParam(z), TbFormatChamps(NumDesc40).TbParam(z), TbNomChamps(NumDesc40).CodeEnreg, TbNomChamps(NumDesc40).CodeFic))))
                                                    bValeurTrouveSurRS = True
                                                    bProprietaireTrouve = True
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                    End If
                                    If Not bValeurTrouveSurRS Then
                                        If NumEnr50 <> -1 Then
                                            For z = 0 To UBound(TbNomChamps(NumDesc50).TbParam)
                                                If CADBatiPrincipal(x).tbVal(y) = TbNomChamps(NumDesc50).TbParam(z) Then
                                                    texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr50).tbVal(z), TbNatureChamps(NumDesc50).TbParam(z), TbFormatChamps(NumDesc50).TbParam(z), TbNomChamps(NumDesc50).CodeEnreg, TbNomChamps(NumDesc50).CodeFic)))
                                                    bValeurTrouveSurRS = True
                                                    Exit For
                                                Else
                                                    ' Under Resume Next, a failure while reading one
                                                    ' surface value is skipped and the sum carries on
                                                    ' with the rest.
                                                    On Error Resume Next ' car
                                                    'dsup1+dsup2+dsup3+dsupk1+dsupk2 peut ne pas être présent dans la description
                                                    If CADBatiPrincipal(x).tbVal(y) = "dsup1+dsup2+dsup3+dsupk1+dsupk2" Then
                                                        ' The five surfaces are added in the order their
                                                        ' names appear in the record 50 description, and the
                                                        ' total is written when vsurb2 is reached. Any of
                                                        ' them placed after vsurb2 in the description are
                                                        ' left out. For example, 10, 20, 0, 5 and 3 print
                                                        ' 38.
                                                        Select Case TbNomChamps(NumDesc50).TbParam(z)
                                                            Case "vsurz1"
                                                                Value = Value + RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr50).tbVal(z), TbNatureChamps(NumDesc50).TbParam(z), TbFormatChamps(NumDesc50).TbParam(z), TbNomChamps(NumDesc50).CodeEnreg, TbNomChamps(NumDesc50).CodeFic))
                                                            Case "vsurz2"
                                                                Value = Value + RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr50).tbVal(z), TbNatureChamps(NumDesc50).TbParam(z), TbFormatChamps(NumDesc50).TbParam(z), TbNomChamps(NumDesc50).CodeEnreg, TbNomChamps(NumDesc50).CodeFic))
                                                            Case "vsurz3"
                                                                Value = Value + RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr50).tbVal(z), TbNatureChamps(NumDesc50).TbParam(z), TbFormatChamps(NumDesc50).TbParam(z), TbNomChamps(NumDesc50).CodeEnreg, TbNomChamps(NumDesc50).CodeFic))
                                                            Case "vsurb1"
                                                                Value = Value + RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr50).tbVal(z), TbNatureChamps(NumDesc50).TbParam(z), TbFormatChamps(NumDesc50).TbParam(z), TbNomChamps(NumDesc50).CodeEnreg, TbNomChamps(NumDesc50).CodeFic))
                                                            Case "vsurb2"
                                                                Value = Value + RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr50).tbVal(z), TbNatureChamps(NumDesc50).TbParam(z), TbFormatChamps(NumDesc50).TbParam(z), TbNomChamps(NumDesc50).CodeEnreg, TbNomChamps(NumDesc50).CodeFic))
                                                                texte = VB.Replace(texte, "##" & y + 1 & "##", Value)
                                                                bValeurTrouveSurRS = True
                                                                On Error GoTo erreur
                                                                Exit For
                                                        End Select
                                                    End If
                                                    On Error GoTo erreur
                                                End If
                                            Next
                                        End If
                                    End If
                                    If Not bValeurTrouveSurRS Then
                                        ' Record 60 is consulted only when no record 40 field was
                                        ' used earlier in this occurrence.
                                        If NumEnr60 <> -1 And Not bProprietaireTrouve Then
                                            For z = 0 To UBound(TbNomChamps(NumDesc60).TbParam)
                                                If CADBatiPrincipal(x).tbVal(y) = TbNomChamps(NumDesc60).TbParam(z) Then
                                                    texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr60).tbVal(z), TbNatureChamps(NumDesc60).TbParam(z), TbFormatChamps(NumDesc60).TbParam(z), TbNomChamps(NumDesc60).CodeEnreg, TbNomChamps(NumDesc60).CodeFic)))
                                                    bValeurTrouveSurRS = True
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                    End If
                                    If Not bValeurTrouveSurRS Then
                                        If NumEnr36 <> -1 Then
                                            ' Scanning starts at index 1, so the first entry of
                                            ' the record 36 description is never matched.
                                            For z = 1 To UBound(TbNomChamps(NumDesc36).TbParam)
                                                If CADBatiPrincipal(x).tbVal(y) = TbNomChamps(NumDesc36).TbParam(z) Then
                                                    texte = VB.Replace(texte, "##" & y + 1 & "##", Trim(RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiPrincipal(x).tbVal(y), TbBatiTemp(NumEnr36).tbVal(z), TbNatureChamps(NumDesc36).TbParam(z), TbFormatChamps(NumDesc36).TbParam(z), TbNomChamps(NumDesc36).CodeEnreg, TbNomChamps(NumDesc36).CodeFic))))
                                                    bValeurTrouveSurRS = True
                                                    Exit For
                                                End If
                                            Next
                                        End If
                                    End If
                                End If
                            End If
                            ' A marker that no source filled becomes &nbsp;, so the HTML cell is
                            ' not left empty.
                            If Not bValeurTrouveSurRS Then
                                texte = VB.Replace(texte, "##" & y + 1 & "##", "&nbsp;")
                            End If
                        Next
                    End If
                    ' A single pass merges adjacent empty cells: three &nbsp; become two, and four
                    ' become two.
                    PrintLine(numfic, VB.Replace(texte, "&nbsp;&nbsp;", "&nbsp;"))
                Next
            Next
            ' After the loop Compteur is NbOcc + 1, so this part runs only when there are more
            ' lots than record 21 occurrences. With one occurrence and three lots, lots 2 and 3
            ' each get a principal block with lot number, numerator and denominator, and &nbsp;
            ' elsewhere.
            If Compteur < NbrLot + 1 Then
                'Boucle sur les entrées vides du rapport
                For IndLot = Compteur To NbrLot
                    For x = 0 To UBound(CADBatiPrincipal) - 1
                        'Initialisation de la ligne à traiter
                        texte = CADBatiPrincipal(x).txtLigne
                        If texte <> "" Then
                            For y = 0 To UBound(CADBatiPrincipal(x).tbVal)
                                If y < 3 Then
                                    ' IndLot starts at Compteur and this part runs only when
                                    ' Compteur <= NbrLot, so this test is true on every pass of
                                    ' this loop.
                                    If Compteur <= NbrLot Then
                                        Select Case y
                                            Case 0
                                                texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(IndivThp(IndLot).NumLot)))
                                                bValeurTrouveSurRS = True
                                            Case 1
                                                texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(IndivThp(IndLot).Numerateur)))
                                                bValeurTrouveSurRS = True
                                            Case 2
                                                texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(LectEnreg.DORROREL_PrendreValeur(IndivThp(IndLot).Denominateur)))
                                                bValeurTrouveSurRS = True
                                        End Select
                                    End If
                                Else
                                    texte = VB.Replace(texte, "##" & y + 1 & "##", "&nbsp;")
                                End If
                            Next
                            ' Unlike the main pass, empty template lines are not printed here, and
                            ' pairs of &nbsp; are not merged.
                            PrintLine(numfic, texte)
                        End If
                    Next
                Next
            End If

            ' Incorporated elements come from the first record 40 that ChercherEnregBatRP finds,
            ' not from a per-occurrence window. When there is none, every marker not on the record
            ' set becomes &nbsp;.
            For x = 0 To UBound(CADBatiEltIncorp) - 1
                'Initialisation de la ligne à traiter
                texte = CADBatiEltIncorp(x).txtLigne
                If texte <> "" Then
                    For y = 0 To UBound(CADBatiEltIncorp(x).tbVal)
                        bValeurTrouveSurRS = False
                        If DORROREL_Util.EstDansRecordSet(rs, CADBatiEltIncorp(x).tbVal(y)) Then
                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiEltIncorp(x).tbVal(y), rs.Fields(CADBatiEltIncorp(x).tbVal(y)).Value, "", "", "", "")))
                            bValeurTrouveSurRS = True
                        Else
                            NumEnreg = DORROREL_Util.ChercherDescription("40", "BATI")
                            DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatRP)
                            Numenr = DORROREL_Util.ChercherEnregBatRP("40")
                            If Numenr <> -1 Then
                                ' Scanning starts at index 1, so the first entry of the record 40
                                ' description is never matched.
                                For z = 1 To UBound(TbNomChamps(NumEnreg).TbParam)
                                    If CADBatiEltIncorp(x).tbVal(y) = TbNomChamps(NumEnreg).TbParam(z) Then
                                        texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiEltIncorp(x).tbVal(y), TbBatRP(Numenr).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                        bValeurTrouveSurRS = True
                                        Exit For
                                    End If
                                Next z
                            End If
                        End If
                        If Not bValeurTrouveSurRS Then texte = VB.Replace(texte, "##" & y + 1 & "##", "&nbsp;")
                    Next
                End If
                PrintLine(numfic, texte)
            Next x

            'Lecture du reste du local sélectionné
            DORROREL_Util.DORROREL_DecoderMemo(MemoBati, TbBatiTemp)
            Compteur = 0
            Debut = 0
            NbOcc = 0
            For x = 0 To UBound(TbBatiTemp)
                If TbBatiTemp(x).CodeEnreg = "60" Then
                    NbOcc += 1
                End If
            Next

            'Récupérer le n° de description de la dep
            NumEnreg = DORROREL_Util.ChercherDescription("60", "BATI")

            ' Fin stays at the end of the memo and Debut moves past each hit. With record 60 at
            ' indexes 4 and 7, pass 1 finds 4 and sets Debut to 5, and pass 2 then finds 7.
            For Compteur = 1 To NbOcc
                Fin = CShort(UBound(TbBatiTemp))
                Numenr = DORROREL_Util.ChercherEnregMemo(TbBatiTemp, "60", Debut, Fin)
                Debut = CShort(Numenr + 1)

                ' A -1 result would give Debut 0 and restart the search, so a block is printed
                ' only for a real hit.
                If Numenr <> -1 Then
                    For x = 0 To UBound(CADBatiDep) - 1
                        'Initialisation de la ligne à traiter
                        texte = CADBatiDep(x).txtLigne
                        If texte <> "" Then
                            For y = 0 To UBound(CADBatiDep(x).tbVal)
                                If DORROREL_Util.EstDansRecordSet(rs, CADBatiDep(x).tbVal(y)) Then
                                    texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiDep(x).tbVal(y), rs.Fields(CADBatiDep(x).tbVal(y)).Value, "", "", "", "")))
                                Else
                                    ' As in the other sections, index 0 of the description is
                                    ' skipped, and a name with no match leaves its ##n## marker in
                                    ' the line.
                                    For z = 1 To UBound(TbNomChamps(NumEnreg).TbParam)
                                        If CADBatiDep(x).tbVal(y) = TbNomChamps(NumEnreg).TbParam(z) Then
                                            texte = VB.Replace(texte, "##" & y + 1 & "##", RenvoieVal(DORROREL_Util.RecupValMemo(CADBatiDep(x).tbVal(y), TbBatiTemp(Numenr).tbVal(z), TbNatureChamps(NumEnreg).TbParam(z), TbFormatChamps(NumEnreg).TbParam(z), TbNomChamps(NumEnreg).CodeEnreg, TbNomChamps(NumEnreg).CodeFic)))
                                            Exit For
                                        End If
                                    Next
                                End If
                            Next
                        End If
                        PrintLine(numfic, texte)
                    Next x
                End If
            Next Compteur

            ' Footer lines are printed as they are, without any marker replacement.
            For x = 0 To UBound(CADBatiFin) - 1
                'Initialisation de la ligne à traiter
                texte = CADBatiFin(x).txtLigne
                PrintLine(numfic, texte)
            Next x
            ' The file is closed before it is opened for display, so all lines are written to
            ' disk.
            FileClose(numfic)

            Utilitaires.HTML_OuvreDoc(chlEntree, chlEDImn, "")
sortiemandatori:
            ' The normal exit clears the status label and restores the cursor.
            lblInfo.Text = ""
            Cursor.Current = Cursors.Arrow
            Exit Sub
            Resume Next
        End If
erreur:
        ' Error 55 is "file already open". The handler closes channel 1 and jumps back to reopen
        ' the output file; a new failure comes back here again.
        If Err.Number = 55 Then
            FileClose(1)
            GoTo retryFBCad
        End If
        ' Any other error closes the output file and restores the cursor, without a message and
        ' without clearing the status label.
        FileClose(numfic)
        Cursor.Current = Cursors.Arrow
    End Sub
#End Region

End Class
