' Runs a record search for whichever entity tab is selected in the MDIDGI main form and updates
' the search label and history buttons. RechercheEntite reads that tab's filled text boxes and
' builds three strings in step: StrCritère, pipe-separated field and value pairs passed to the
' navigator; InfoRech, the readable summary shown in lblRech; and StrHisto, control-key and value
' pairs kept in the TbHistoRech history. If no criterion was built, it shows a message instead of
' searching. On success the entity recordset is refreshed, a history entry may be appended, and
' the previous and next buttons are set from IdRech against TbHistoRech. Form controls and
' module-level state (IdRech, TbHistoRech, DestinataireCD) are shared with other code.
Imports Microsoft.VisualBasic.Compatibility

Partial Module DORROREL_Util

    ''' <summary>
    ''' Builds the criteria for the active tab, runs the search through MDIDGI.Navigateur.majEntite,
    ''' then refreshes the chosen entity and the history state. The order matters: all criteria must
    ''' be collected before the single Split at the end, and the history is written only after
    ''' majEntite reports success.
    ''' </summary>
    Public Sub RechercheEntite()
        ' Any runtime error skips only the failing statement and carries on with the next. For
        ' example, if majEntite raises, OkRech keeps its default False and the refresh block is
        ' skipped without a message.
        On Error Resume Next
        ' The wait cursor stays until one of the later Cursors.Arrow assignments resets it.
        Cursor.Current = Cursors.WaitCursor
        MDIDGI.lblInfo.Text = "Recherche en cours ..."
        ' Lets the form repaint so the status text appears before the search blocks the UI thread.
        Application.DoEvents()
        ' Called before any criterion is read from the form.
        MDIDGI.initNavigateur()
        ' Grows by two slots per criterion while the tab is read, one for the field spec and one
        ' for the value. Its final content is replaced at the end by splitting StrCritère, so the
        ' element order follows that string.
        Dim TbChampRech() As String
        ' Accumulates alternating field spec and value, each followed by "|". A quoted spec can
        ' list several columns joined by " or ", and the value may carry "*" pattern markers or
        ' "field{value}" tagged forms.
        Dim StrCritère As String = ""
        Dim OkRech As Boolean
        ' Running upper bound for TbChampRech. It rises by 2 for each criterion, so three filled
        ' fields give 6.
        Dim Taille As Short = 0
        Dim Entite As ctlEntite
        Dim Compteur As Integer = 0
        ' Readable summary in which each criterion adds " ==> label = 'value'". The entity prefix
        ' is added once after the tab's fields have been read.
        Dim InfoRech As String = ""
        ' History pairs of a key, usually the control name, and the typed value. Some tabs store
        ' the key "memo" or a column name instead.
        Dim StrHisto As String = ""
        ' Holds the CodRol combo text in the TH tab, where "Vide" becomes an empty value.
        Dim StrTmp As String
        
        ' Both sides are uppercased, so a tab name matches whatever the casing of its Name
        ' property. A tab with no Case leaves StrCritère empty and reaches the "no criterion"
        ' message.
        Select Case MDIDGI.tbRech.SelectedTab.Name.ToUpper
            Case "TabEntiteProp".ToUpper
                ' Every block in this Select follows one pattern: an empty text box adds nothing,
                ' and a filled one extends StrCritère, InfoRech and StrHisto together.
                If MDIDGI.PropDNOMLP.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' For a name typed as "ABC", this adds "'ddenom or dnomlp or dnomus'|ABC*|".
                    ' That is one spec naming three columns, and a value ending in "*".
                    StrCritère = StrCritère & "'ddenom or dnomlp or dnomus'|" & MDIDGI.PropDNOMLP.Text & "*|"
                    InfoRech &= " ==> Nom propriétaire = '" & MDIDGI.PropDNOMLP.Text & "'"
                    StrHisto &= "PropDNOMLP|" & MDIDGI.PropDNOMLP.Text & "|"
                End If
                If MDIDGI.PropDNUPER.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'dnuper'|" & MDIDGI.PropDNUPER.Text & "|"
                    InfoRech &= " ==> N° propriétaire = '" & MDIDGI.PropDNUPER.Text & "'"
                    StrHisto &= "PropDNUPER|" & MDIDGI.PropDNUPER.Text & "|"
                End If
                If MDIDGI.PropDNUPRO.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'dnupro'|" & MDIDGI.PropDNUPRO.Text & "|"
                    InfoRech &= " ==> N° compte communal = '" & MDIDGI.PropDNUPRO.Text & "'"
                    StrHisto &= "PropDNUPRO|" & MDIDGI.PropDNUPRO.Text & "|"
                End If
                ' The prefix goes in front of the accumulated pieces, giving for example
                ' "Recherche de propriétaires :  ==> Nom propriétaire = 'ABC'".
                InfoRech = "Recherche de propriétaires : " & InfoRech
                Entite = MDIDGI.entiteProp
            Case "TabEntiteBati".ToUpper
                If MDIDGI.BatiCCOPRE.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ccopre'|" & MDIDGI.BatiCCOPRE.Text & "|"
                    InfoRech &= " ==> Préfixe = '" & MDIDGI.BatiCCOPRE.Text & "'"
                    StrHisto &= "BatiCCOPRE|" & MDIDGI.BatiCCOPRE.Text & "|"
                End If
                If MDIDGI.BatiCCOSEC.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ccosec'|" & MDIDGI.BatiCCOSEC.Text & "|"
                    InfoRech &= " ==> Section = '" & MDIDGI.BatiCCOSEC.Text & "'"
                    StrHisto &= "BatiCCOSEC|" & MDIDGI.BatiCCOSEC.Text & "|"
                End If
                If MDIDGI.BatiDNUPLA.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "dnupla|" & MDIDGI.BatiDNUPLA.Text & "|"
                    InfoRech &= " ==> N° parcelle = '" & MDIDGI.BatiDNUPLA.Text & "'"
                    StrHisto &= "BatiDNUPLA|" & MDIDGI.BatiDNUPLA.Text & "|"
                End If
                If MDIDGI.BatiDNUPRO.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'dnupro'|" & MDIDGI.BatiDNUPRO.Text & "|"
                    InfoRech &= " ==> N° compte communal = '" & MDIDGI.BatiDNUPRO.Text & "'"
                    StrHisto &= "BatiDNUPRO|" & MDIDGI.BatiDNUPRO.Text & "|"
                End If
                ' One invariant criterion is built from two boxes, the INSEE part and the
                ' invariant part, and it is added when either box is filled.
                If MDIDGI.BatiInvar.Text <> "" Or MDIDGI.BatiInseeInvar.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' Both boxes filled gives Insee & invar joined, for example "X" and "Y" give
                    ' "XY". Invar alone gives "*Y", and Insee alone gives "X*", so the missing
                    ' side becomes a "*" marker.
                    If MDIDGI.BatiInseeInvar.Text <> "" And MDIDGI.BatiInvar.Text <> "" Then
                        StrCritère &= "'invar'|" & MDIDGI.BatiInseeInvar.Text & MDIDGI.BatiInvar.Text & "|"
                    ElseIf MDIDGI.BatiInseeInvar.Text = "" And MDIDGI.BatiInvar.Text <> "" Then
                        StrCritère &= "'invar'|*" & MDIDGI.BatiInvar.Text & "|"
                    ElseIf MDIDGI.BatiInseeInvar.Text <> "" And MDIDGI.BatiInvar.Text = "" Then
                        StrCritère &= "'invar'|" & MDIDGI.BatiInseeInvar.Text & "*|"
                    End If
                    ' The label and history record only the BatiInvar text, even when the INSEE
                    ' box also contributed to the criterion.
                    InfoRech &= " ==> N° invariant = '" & MDIDGI.BatiInvar.Text & "'"
                    StrHisto &= "BatiInvar|" & MDIDGI.BatiInvar.Text & "|"
                End If
                InfoRech = "Recherche de bâtiments : " & InfoRech
                Entite = MDIDGI.entiteBati
            Case "TabEntiteParc".ToUpper
                If MDIDGI.ParcCCOPRE.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' Column specs in this tab are written in uppercase, unlike the other tabs.
                    StrCritère = StrCritère & "'CCOPRE'|" & MDIDGI.ParcCCOPRE.Text & "|"
                    InfoRech &= " ==> Préfixe = '" & MDIDGI.ParcCCOPRE.Text & "'"
                    StrHisto &= "ParcCCOPRE|" & MDIDGI.ParcCCOPRE.Text & "|"
                End If
                If MDIDGI.ParcCCOSEC.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'CCOSEC'|" & MDIDGI.ParcCCOSEC.Text & "|"
                    InfoRech &= " ==> Section = '" & MDIDGI.ParcCCOSEC.Text & "'"
                    StrHisto &= "ParcCCOSEC|" & MDIDGI.ParcCCOSEC.Text & "|"
                End If
                If MDIDGI.ParcDNUPLA.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "DNUPLA|" & MDIDGI.ParcDNUPLA.Text & "|"
                    InfoRech &= " ==> N° parcelle = '" & MDIDGI.ParcDNUPLA.Text & "'"
                    StrHisto &= "ParcDNUPLA|" & MDIDGI.ParcDNUPLA.Text & "|"
                End If
                If MDIDGI.ParcDNUPRO.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'dnupro'|" & MDIDGI.ParcDNUPRO.Text & "|"
                    InfoRech &= " ==> N° compte communal = '" & MDIDGI.ParcDNUPRO.Text & "'"
                    StrHisto &= "ParcDNUPRO|" & MDIDGI.ParcDNUPRO.Text & "|"
                End If
                If MDIDGI.ParcCCORIV.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The Rivoli text is turned into two spellings joined by " or ". For input
                    ' "a12": Left gives "a", Mid from position 2 gives "12", Right(…, 4) keeps it
                    ' as "12", and Format gives "012" and "12". After UCase the value is "A012 or
                    ' A12".
                    StrCritère = StrCritère & "'PARCELLE.CCORIV or PARCELLE.CCORIV'|" & UCase(Left(MDIDGI.ParcCCORIV.Text, 1) & VB6.Format(Right(Mid(MDIDGI.ParcCCORIV.Text, 2), 4), "000")) & " or " & UCase(Left(MDIDGI.ParcCCORIV.Text, 1) & VB6.Format(Right(Mid(MDIDGI.ParcCCORIV.Text, 2), 4), "00")) & "|"
                    InfoRech &= " ==> Code rivoli = '" & MDIDGI.ParcCCORIV.Text & "'"
                    StrHisto &= "ParcCCORIV|" & MDIDGI.ParcCCORIV.Text & "|"
                End If
                InfoRech = "Recherche de parcelles : " & InfoRech
                Entite = MDIDGI.entiteParc
            Case "TabEntitePDL".ToUpper
                If MDIDGI.PDLCCOPRE.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ccopre'|" & MDIDGI.PDLCCOPRE.Text & "|"
                    InfoRech &= " ==> Préfixe = '" & MDIDGI.PDLCCOPRE.Text & "'"
                    StrHisto &= "PDLCCOPRE|" & MDIDGI.PDLCCOPRE.Text & "|"
                End If
                If MDIDGI.PDLCCOSEC.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ccosec'|" & MDIDGI.PDLCCOSEC.Text & "|"
                    InfoRech &= " ==> Section = '" & MDIDGI.PDLCCOSEC.Text & "'"
                    StrHisto &= "PDLCCOSEC|" & MDIDGI.PDLCCOSEC.Text & "|"
                End If
                If MDIDGI.PDLDNUPLA.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "dnupla|" & MDIDGI.PDLDNUPLA.Text & "|"
                    InfoRech &= " ==> N° parcelle = '" & MDIDGI.PDLDNUPLA.Text & "'"
                    StrHisto &= "PDLDNUPLA|" & MDIDGI.PDLDNUPLA.Text & "|"
                End If
                If MDIDGI.PDLDNUPRO.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The account number is matched either directly or inside the memo field.
                    ' Input "V" produces the value "V or *dnupro{V}*" against the spec 'dnupro or
                    ' memo'.
                    StrCritère = StrCritère & "'dnupro or memo'|" & MDIDGI.PDLDNUPRO.Text & " or *dnupro{" & MDIDGI.PDLDNUPRO.Text & "}*|"
                    InfoRech &= " ==> N° compte communal = '" & MDIDGI.PDLDNUPRO.Text & "'"
                    StrHisto &= "PDLDNUPRO|" & MDIDGI.PDLDNUPRO.Text & "|"
                End If
                If MDIDGI.PDLdnupdl.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "dnupdl|" & MDIDGI.PDLdnupdl.Text & "|"
                    InfoRech &= " ==> N° PDL = '" & MDIDGI.PDLdnupdl.Text & "'"
                    StrHisto &= "PDLdnupdl|" & MDIDGI.PDLdnupdl.Text & "|"
                End If
                InfoRech = "Recherche de PDL : " & InfoRech
                Entite = MDIDGI.entitePDL
            Case "TabEntiteVoie".ToUpper
                If MDIDGI.voieCCORIV.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' A Rivoli code starting with a digit is zero-padded as a whole, so "12"
                    ' becomes "0012". Otherwise the first character is kept and the rest padded to
                    ' three digits, so "B7" becomes "B007".
                    If IsNumeric(Left(MDIDGI.voieCCORIV.Text, 1)) Then
                        StrCritère = StrCritère & "'ccoriv'|" & VB6.Format(MDIDGI.voieCCORIV.Text, "0000") & "|"
                    Else
                        StrCritère = StrCritère & "'ccoriv'|" & Left(MDIDGI.voieCCORIV.Text, 1) & VB6.Format(Mid(MDIDGI.voieCCORIV.Text, 2), "000") & "|"
                    End If
                    InfoRech &= " ==> Code rivoli = '" & MDIDGI.voieCCORIV.Text & "'"
                    StrHisto &= "VoieCCORIV|" & MDIDGI.voieCCORIV.Text & "|"
                End If
                If MDIDGI.voieCCOVOI.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The street code is zero-padded to five digits, so "42" becomes "00042".
                    StrCritère = StrCritère & "'ccovoi'|" & VB6.Format(MDIDGI.voieCCOVOI.Text, "00000") & "|"
                    InfoRech &= " ==> Code voie = '" & MDIDGI.voieCCOVOI.Text & "'"
                    StrHisto &= "VoieCCOVOI|" & MDIDGI.voieCCOVOI.Text & "|"
                End If
                If MDIDGI.VoieLibelle.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'libelle'|" & MDIDGI.VoieLibelle.Text & "|"
                    InfoRech &= " ==> Libelle voie = '" & MDIDGI.VoieLibelle.Text & "'"
                    StrHisto &= "VoieLibelle|*" & MDIDGI.VoieLibelle.Text & "|"
                End If
                InfoRech = "Recherche de voies : " & InfoRech
                Entite = MDIDGI.entiteVoie
            Case "TabEntiteTFRedevable".ToUpper
                If MDIDGI.TFDebiteur.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The debtor name is searched in both name columns, with a trailing "*".
                    StrCritère = StrCritère & "'accesNom1 or accesNom2'|" & MDIDGI.TFDebiteur.Text & "*|"
                    InfoRech &= " ==> Nom du 1er ou 2è débiteur légal = '" & MDIDGI.TFDebiteur.Text & "'"
                    StrHisto &= "TFDebiteur|" & MDIDGI.TFDebiteur.Text & "|"
                End If
                If MDIDGI.TFdebmajic.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'debmajic1 or debmajic2'|" & MDIDGI.TFdebmajic.Text & "|"
                    InfoRech &= " ==> N° MAJIC 1er débiteur légal = '" & MDIDGI.TFdebmajic.Text & "'"
                    StrHisto &= "TFdebmajic|" & MDIDGI.TFdebmajic.Text & "|"
                End If
                If MDIDGI.TFNumSPI.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'numSpi1 or numSpi2'|" & MDIDGI.TFNumSPI.Text & "|"
                    InfoRech &= " ==> N° SPI 1er débiteur légal = '" & MDIDGI.TFNumSPI.Text & "'"
                    StrHisto &= "TFNumSPI|" & MDIDGI.TFNumSPI.Text & "|"
                End If
                If MDIDGI.TFdnupro.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "dnupro'|" & MDIDGI.TFdnupro.Text & "*|"
                    InfoRech &= " ==> N° propriétaire = '" & MDIDGI.TFdnupro.Text & "'"
                    StrHisto &= "TFdnupro|" & MDIDGI.TFdnupro.Text & "|"
                End If
                If MDIDGI.TFccdif.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "ccdif|" & MDIDGI.TFccdif.Text & "|"
                    InfoRech &= " ==> N° CDIF = '" & MDIDGI.TFccdif.Text & "'"
                    StrHisto &= "TFccdif|" & MDIDGI.TFccdif.Text & "|"
                End If
                If MDIDGI.TFcsect.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "csect|" & MDIDGI.TFcsect.Text & "|"
                    InfoRech &= " ==> Secteur foncier = '" & MDIDGI.TFcsect.Text & "'"
                    StrHisto &= "TFcsect|" & MDIDGI.TFcsect.Text & "|"
                End If
                If MDIDGI.TFnumfact.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'numfact'|" & MDIDGI.TFnumfact.Text & "|"
                    InfoRech &= " ==> N° facture = '" & MDIDGI.TFnumfact.Text & "'"
                    StrHisto &= "TFnumfact|" & MDIDGI.TFnumfact.Text & "|"
                End If
                If MDIDGI.TFadrtaxation.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The address is searched inside the memo field as "*libvoie*{*text*}*", with
                    ' the typed text wrapped in "*" inside the braces.
                    StrCritère = StrCritère & "'memo'|*libvoie*{*" & MDIDGI.TFadrtaxation.Text & "*}*|"
                    InfoRech &= " ==> Adresse bâti = '" & MDIDGI.TFadrtaxation.Text & "'"
                    StrHisto &= "memo|" & MDIDGI.TFadrtaxation.Text & "|"
                End If
                If MDIDGI.TFccoriv.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The Rivoli code is matched as a tagged "ccoriv{…}" fragment within memo.
                    StrCritère = StrCritère & "'memo'|*ccoriv{" & MDIDGI.TFccoriv.Text & "}*|"
                    InfoRech &= " ==> CodeRivoli = '" & MDIDGI.TFccoriv.Text & "'"
                    StrHisto &= "memo|" & MDIDGI.TFccoriv.Text & "|"
                End If
                If MDIDGI.TFnumimm.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The building number and the bis/ter/quater value are combined into one memo
                    ' pattern. Number "5" with btq "B" gives "*numimm{0005}$btq{B}*".
                    StrCritère = StrCritère & "'memo'|*numimm{" & VB6.Format(MDIDGI.TFnumimm.Text, "0000") & "}$btq{" & MDIDGI.TFbtq.Text & "}*|"
                    InfoRech &= " ==> N° immeuble = '" & MDIDGI.TFnumimm.Text & "'"
                    StrHisto &= "memo|" & MDIDGI.TFnumimm.Text & "|"
                End If
                If MDIDGI.TFbtq.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The btq box builds the same combined pattern as the number box, using the
                    ' number box's current text formatted to four digits.
                    StrCritère = StrCritère & "'memo'|*numimm{" & VB6.Format(MDIDGI.TFnumimm.Text, "0000") & "}$btq{" & MDIDGI.TFbtq.Text & "}*|"
                    InfoRech &= " ==> bis/ter/quater = '" & MDIDGI.TFbtq.Text & "'"
                    StrHisto &= "memo|" & MDIDGI.TFbtq.Text & "|"
                End If

                ' HCNT and BOND values are trimmed before use in the criterion, the label and the
                ' history.
                If MDIDGI.HCNT.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'HCNT'|" & Trim(MDIDGI.HCNT.Text) & "|"
                    InfoRech &= " ==> HCNT = '" & Trim(MDIDGI.HCNT.Text) & "'"
                    StrHisto &= "HCNT|" & Trim(MDIDGI.HCNT.Text) & "|"
                End If
                If MDIDGI.BOND.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'BOND'|" & Trim(MDIDGI.BOND.Text) & "|"
                    InfoRech &= " ==> BOND = '" & Trim(MDIDGI.BOND.Text) & "'"
                    StrHisto &= "BOND|" & Trim(MDIDGI.BOND.Text) & "|"
                End If
                InfoRech = "Recherche de redevables : " & InfoRech
                Entite = MDIDGI.entiteTFRedevable
            Case "TabEntiteTHRedevable".ToUpper
                If MDIDGI.THRedevable.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'accesNom1 or accesNom2'|" & MDIDGI.THRedevable.Text & "*|"
                    InfoRech &= " ==> Redevable = '" & MDIDGI.THRedevable.Text & "'"
                    StrHisto &= "THRedevable|" & MDIDGI.THRedevable.Text & "|"
                End If
                If MDIDGI.THadresse.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The address is wrapped in "*" on both sides, unlike the name, which only
                    ' gets a trailing one.
                    StrCritère = StrCritère & "'libvoie'|*" & MDIDGI.THadresse.Text & "*|"
                    InfoRech &= " ==> Adresse = '" & MDIDGI.THadresse.Text & "'"
                    StrHisto &= "THAdresse|" & MDIDGI.THadresse.Text & "|"
                End If
                If MDIDGI.THnumimm.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'numimm'|*" & MDIDGI.THnumimm.Text & "*|"
                    InfoRech &= " ==> N° immeuble = '" & MDIDGI.THnumimm.Text & "'"
                    StrHisto &= "memo|" & MDIDGI.THnumimm.Text & "|"
                End If
                If MDIDGI.THbtq.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'btq'|*" & MDIDGI.THbtq.Text & "*|"
                    InfoRech &= " ==> bis/ter/quater = '" & MDIDGI.THbtq.Text & "'"
                    StrHisto &= "memo|" & MDIDGI.THbtq.Text & "|"
                End If
                If MDIDGI.THccdif.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "ccdif|" & MDIDGI.THccdif.Text & "|"
                    InfoRech &= " ==> CDIF = '" & MDIDGI.THccdif.Text & "'"
                    StrHisto &= "THccdif|" & MDIDGI.THccdif.Text & "|"
                End If
                If MDIDGI.THccoriv.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ccoriv'|" & MDIDGI.THccoriv.Text & "|"
                    InfoRech &= " ==> Code Rivoli = '" & MDIDGI.THccoriv.Text & "'"
                    StrHisto &= "THccoriv|" & MDIDGI.THccoriv.Text & "|"
                End If
                If MDIDGI.THinvar.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' One invariant value is searched across four invariant columns, with a
                    ' trailing "*".
                    StrCritère = StrCritère & "'invarloc1 or invarloc2 or invarloc3 or invarloc4'|" & MDIDGI.THinvar.Text & "*|"
                    InfoRech &= " ==> Invariant = '" & MDIDGI.THinvar.Text & "'"
                    StrHisto &= "THinvar|" & MDIDGI.THinvar.Text & "|"
                End If
                If MDIDGI.THnumfact.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'numfact'|" & MDIDGI.THnumfact.Text & "|"
                    InfoRech &= " ==> N° facture = '" & MDIDGI.THnumfact.Text & "'"
                    StrHisto &= "THnumfact|" & MDIDGI.THnumfact.Text & "|"
                End If
                If MDIDGI.THnumfip.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'numfip'|" & MDIDGI.THnumfip.Text & "|"
                    InfoRech &= " ==> FIP = '" & MDIDGI.THnumfip.Text & "'"
                    StrHisto &= "THnumfip|" & MDIDGI.THnumfip.Text & "|"
                End If
                If MDIDGI.THsect.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "csect|" & MDIDGI.THsect.Text & "|"
                    InfoRech &= " ==> Secteur = '" & MDIDGI.THsect.Text & "'"
                    StrHisto &= "THsect|" & MDIDGI.THsect.Text & "|"
                End If
                If MDIDGI.THNumSPI.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'numSpi1 or numSpi2'|" & MDIDGI.THNumSPI.Text & "|"
                    InfoRech &= " ==> N° SPI 1er débiteur légal = '" & MDIDGI.THNumSPI.Text & "'"
                    StrHisto &= "THNumSPI|" & MDIDGI.THNumSPI.Text & "|"
                End If
                If MDIDGI.ComboRegime.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'codtax'|" & MDIDGI.ComboRegime.Text & "|"
                    InfoRech &= " ==> CodTax = '" & MDIDGI.ComboRegime.Text & "'"
                    StrHisto &= "CodTax|" & MDIDGI.ComboRegime.Text & "|"
                End If
                ' StrTmp takes the combo text only when it is non-empty. The test below then
                ' decides whether a CodRol criterion is added.
                If MDIDGI.ComboCodRol.Text <> "" Then StrTmp = MDIDGI.ComboCodRol.Text
                If StrTmp <> "" Then
                    ' Choosing "Vide" still adds a CodRol criterion, but with an empty value, so
                    ' the label shows CodRol = ''.
                    If StrTmp = "Vide" Then StrTmp = ""
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'codrol'|" & StrTmp & "|"
                    InfoRech &= " ==> CodRol = '" & StrTmp & "'"
                    StrHisto &= "CodRol|" & StrTmp & "|"
                End If
                InfoRech = "Recherche de redevables : " & InfoRech
                Entite = MDIDGI.entiteTHRedevable
            Case "TabEntiteTPContribuable".ToUpper
                If MDIDGI.TPcontribuable.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The contributor name is wrapped in "*" on both sides against column zrad11.
                    StrCritère = StrCritère & "'zrad11'|*" & MDIDGI.TPcontribuable.Text & "*|"
                    InfoRech &= " ==> Redevable = '" & MDIDGI.TPcontribuable.Text & "'"
                    StrHisto &= "TPcontribuable|" & MDIDGI.TPcontribuable.Text & "|"
                End If
                If MDIDGI.TPactivite.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'liacp0'|" & MDIDGI.TPactivite.Text & "|"
                    InfoRech &= " ==> Activité = '" & MDIDGI.TPactivite.Text & "'"
                    StrHisto &= "TPactivite|" & MDIDGI.TPactivite.Text & "|"
                End If
                If MDIDGI.TPnaf.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'cnac'|" & MDIDGI.TPnaf.Text & "|"
                    InfoRech &= " ==> Code NACE = '" & MDIDGI.TPnaf.Text & "'"
                    StrHisto &= "TPnaf|" & MDIDGI.TPnaf.Text & "|"
                End If
                If MDIDGI.TPfacture.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'nuedscp'|" & MDIDGI.TPfacture.Text & "|"
                    InfoRech &= " ==> N° Facture = '" & MDIDGI.TPfacture.Text & "'"
                    StrHisto &= "TPfacture|" & MDIDGI.TPfacture.Text & "|"
                End If
                If MDIDGI.TPsiret.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'nuetsn'|" & MDIDGI.TPsiret.Text & "|"
                    InfoRech &= " ==> N° SIRET = '" & MDIDGI.TPsiret.Text & "'"
                    StrHisto &= "TPsiret|" & MDIDGI.TPsiret.Text & "|"
                End If
                If MDIDGI.TPcicb.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'csre'|" & MDIDGI.TPcicb.Text & "|"
                    InfoRech &= " ==> SIE = '" & MDIDGI.TPcicb.Text & "'"
                    StrHisto &= "TPcicb|" & MDIDGI.TPcicb.Text & "|"
                End If
                If MDIDGI.TPsatp.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'csreif'|" & MDIDGI.TPsatp.Text & "|"
                    InfoRech &= " ==> SATP = '" & MDIDGI.TPsatp.Text & "'"
                    StrHisto &= "TPsatp|" & MDIDGI.TPsatp.Text & "|"
                End If
                If MDIDGI.TPadrtaxation.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ltafvo'|*" & MDIDGI.TPadrtaxation.Text & "*|"
                    InfoRech &= " ==> Libellé voie = '" & MDIDGI.TPadrtaxation.Text & "'"
                    StrHisto &= "TPLibvoie|" & MDIDGI.TPadrtaxation.Text & "|"
                End If
                If MDIDGI.TPccoriv.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ctadr0'|" & MDIDGI.TPccoriv.Text & "|"
                    InfoRech &= " ==> Code Voie = '" & MDIDGI.TPccoriv.Text & "'"
                    StrHisto &= "TPccoriv|" & MDIDGI.TPccoriv.Text & "|"
                End If
                If MDIDGI.TPnumimm.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'niaf'|" & MDIDGI.TPnumimm.Text & "|"
                    InfoRech &= " ==> N° immeuble = '" & MDIDGI.TPnumimm.Text & "'"
                    StrHisto &= "niaf|" & MDIDGI.TPnumimm.Text & "|"
                End If
                If MDIDGI.TPbtq.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'niafbt'|*" & MDIDGI.TPbtq.Text & "|"
                    InfoRech &= " ==> bis/ter/quater = '" & MDIDGI.TPbtq.Text & "'"
                    StrHisto &= "niafbt|" & MDIDGI.TPbtq.Text & "|"
                End If
                If MDIDGI.TPNic.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'nuetni'|" & MDIDGI.TPNic.Text & "|"
                    InfoRech &= " ==> NIC = '" & MDIDGI.TPNic.Text & "'"
                    StrHisto &= "TPNic|" & MDIDGI.TPNic.Text & "|"
                End If
                ' This flag pair depends on the module value DestinataireCD, not on the form. It
                ' is appended without touching Taille or StrHisto, so for these five values
                ' StrCritère is never empty and the search runs even with no field typed.
                If DestinataireCD = "DEPARTEMENT" Then
                    StrCritère &= "'indicdep'|1|"
                ElseIf DestinataireCD = "REGION" Then
                    StrCritère &= "'indicreg'|1|"
                ElseIf DestinataireCD = "CGRP" Then
                    StrCritère &= "'indicepci'|1|"
                ElseIf DestinataireCD = "COMMUNE" Then
                    StrCritère &= "'indiccom'|1|"
                ElseIf DestinataireCD = "AUTRE" Then
                    ' "AUTRE" reuses the indiccom column, but with the value "Z" instead of "1".
                    StrCritère &= "'indiccom'|Z|"
                End If
                InfoRech = "Recherche de redevable : " & InfoRech
                Entite = MDIDGI.entiteTPContribuable
            Case "TabEntitePUBRedevable".ToUpper
                ' The PUB tab requires a name. An empty box ends the search before any criterion
                ' is built.
                If MDIDGI.PUBRedevable.Text = "" Then
                    MsgBox("Vous devez saisir au moins la 1ère lettre du nom du contribuable")
                    Exit Sub
                ElseIf MDIDGI.PUBRedevable.Text <> "" Then
                    ' A name whose first character is "*" is refused as well, so the value always
                    ' starts with at least one literal character before the appended "*".
                    If Mid(MDIDGI.PUBRedevable.Text, 1, 1) = "*" Then
                        MsgBox("Vous devez saisir au moins la 1ère lettre du nom du contribuable")
                        Exit Sub
                    Else
                        Taille += 2
                        ReDim Preserve TbChampRech(Taille)
                        StrCritère = StrCritère & "'lncon or lncons'|" & MDIDGI.PUBRedevable.Text & "*|"
                        InfoRech &= " ==> Nom redevable = '" & MDIDGI.PUBRedevable.Text & "'"
                        StrHisto &= "PUBRedevable|" & MDIDGI.PUBRedevable.Text & "|"
                    End If
                End If

                If MDIDGI.PUBprenom.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'lncopl'|" & MDIDGI.PUBprenom.Text & "*|"
                    InfoRech &= " ==> Prénom redevable = '" & MDIDGI.PUBprenom.Text & "'"
                    StrHisto &= "PUBprenom|" & MDIDGI.PUBprenom.Text & "|"
                End If
                If MDIDGI.PUBNumVoie.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' The street number is formatted with "000#", so "7" becomes "0007".
                    StrCritère = StrCritère & "'niaf'|" & VB6.Format(MDIDGI.PUBNumVoie.Text, "000#") & "|"
                    InfoRech &= " ==> N° voirie = '" & MDIDGI.PUBNumVoie.Text & "'"
                    StrHisto &= "PUBNumVoie|" & MDIDGI.PUBNumVoie.Text & "|"
                End If
                If MDIDGI.PUBbtq.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ctafb'|" & MDIDGI.PUBbtq.Text & "|"
                    InfoRech &= " ==> Bis, Ter, Quater = '" & MDIDGI.PUBbtq.Text & "'"
                    StrHisto &= "PUBbtq|" & MDIDGI.PUBbtq.Text & "|"
                End If
                If MDIDGI.PUBLibVoie.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ltafr'|*" & MDIDGI.PUBLibVoie.Text & "*|"
                    InfoRech &= " ==> Voie = '" & MDIDGI.PUBLibVoie.Text & "'"
                    StrHisto &= "PUBLibVoie|" & MDIDGI.PUBLibVoie.Text & "|"
                End If
                If MDIDGI.PUBCodVoie.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ctafr'|" & MDIDGI.PUBCodVoie.Text & "|"
                    InfoRech &= " ==> Code Voie = '" & MDIDGI.PUBCodVoie.Text & "'"
                    StrHisto &= "PUBCodVoie|" & MDIDGI.PUBCodVoie.Text & "|"
                End If
                If MDIDGI.ComboVille.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'zltafc'|" & MDIDGI.ComboVille.Text & "|"
                    InfoRech &= " ==> Libellé commune = '" & MDIDGI.ComboVille.Text & "'"
                    StrHisto &= "PUBCommune|" & MDIDGI.ComboVille.Text & "|"
                End If
                InfoRech = "Recherche de redevables : " & InfoRech
                Entite = MDIDGI.entitePUBRedevable
            Case "TabEntiteIRRedevable".ToUpper
                ' The IR tab needs either a name or an identifier. If both are empty the search
                ' stops here.
                If (MDIDGI.IRRedevable.Text = "" And MDIDGI.IRnsco.Text = "") Then
                    MsgBox("Vous devez saisir au moins la 1ère lettre du nom du contribuable")
                    Exit Sub
                ElseIf MDIDGI.IRRedevable.Text <> "" Then
                    ' Only a name that is exactly "*" is refused. A name like "*A" passes.
                    If MDIDGI.IRRedevable.Text = "*" Then
                        MsgBox("Vous devez saisir au moins la 1ère lettre du nom")
                        Exit Sub
                    Else
                        Taille += 2
                        ReDim Preserve TbChampRech(Taille)
                        If MDIDGI.IRPrenom.Text <> "" Then
                            ' Name and first name are uppercased and joined by the marker
                            ' "!!PTINTER!!" inside a "*…*" pattern. With no first name, the marker
                            ' sits between "*" wildcards instead.
                            StrCritère = StrCritère & "'ucase(zgl1av)'|*" & UCase(MDIDGI.IRRedevable.Text) & "!!PTINTER!!" & UCase(MDIDGI.IRPrenom.Text) & "*|"
                        Else
                            StrCritère = StrCritère & "'ucase(zgl1av)'|*" & UCase(MDIDGI.IRRedevable.Text) & "*!!PTINTER!!*|"
                        End If
                        If MDIDGI.IRPrenom.Text = "" Then
                            InfoRech &= " ==> Nom redevable = '" & MDIDGI.IRRedevable.Text & "'"
                        Else
                            InfoRech &= " ==> Nom redevable = '" & MDIDGI.IRRedevable.Text & "' prénom = '" & MDIDGI.IRPrenom.Text & "'"
                        End If
                        StrHisto &= "IRRedevable|" & MDIDGI.IRRedevable.Text & "|"
                    End If
                End If
                ' Spaces are removed and the cleaned value is written back to the text box, so the
                ' length check and the later slices see the compact form.
                MDIDGI.IRnsco.Text = Replace(MDIDGI.IRnsco.Text, " ", "")
                If MDIDGI.IRnsco.Text <> "" Then
                    ' The identifier must be exactly 18 characters after space removal. The
                    ' message reports how many were typed.
                    If Len(MDIDGI.IRnsco.Text) <> 18 Then
                        MsgBox("Vous devez saisir les 18 caractères de l'identifiant (hors lettre finale)" & vbCrLf & "Vous n'avez tapé que " & Len(MDIDGI.IRnsco.Text) & " caractère(s)")
                        Exit Sub
                    Else
                        Taille += 2
                        ReDim Preserve TbChampRech(Taille)
                        ' The 18 characters are sliced into five criteria with 3, 2, 2, 10 and 1
                        ' characters: positions 1-3, 4-5, 6-7, 8-17, and 18 onward. Each slice
                        ' adds 2 to Taille, so this block alone adds 10.
                        StrCritère = StrCritère & "'csdir'|" & Mid(MDIDGI.IRnsco.Text, 1, 3) & "|"
                        Taille += 2
                        ReDim Preserve TbChampRech(Taille)
                        StrCritère = StrCritère & "'kccof'|" & Mid(MDIDGI.IRnsco.Text, 4, 2) & "|"
                        Taille += 2
                        ReDim Preserve TbChampRech(Taille)
                        StrCritère = StrCritère & "'kccos'|" & Mid(MDIDGI.IRnsco.Text, 6, 2) & "|"
                        Taille += 2
                        ReDim Preserve TbChampRech(Taille)
                        StrCritère = StrCritère & "'nsco'|" & Mid(MDIDGI.IRnsco.Text, 8, 10) & "|"
                        Taille += 2
                        ReDim Preserve TbChampRech(Taille)
                        StrCritère = StrCritère & "'cncof'|" & Mid(MDIDGI.IRnsco.Text, 18) & "|"
                        InfoRech &= " ==> Identifiant redevable = '" & MDIDGI.IRnsco.Text & "'"
                        ' The history keeps the whole cleaned identifier under one key, not the
                        ' five slices.
                        StrHisto &= "IRnsco|" & MDIDGI.IRnsco.Text & "|"
                    End If
                End If
                If MDIDGI.IRLibVoie.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    ' Street, CDI and commune texts are each wrapped in "*" on both sides.
                    StrCritère = StrCritère & "'ltafr1'|*" & MDIDGI.IRLibVoie.Text & "*|"
                    InfoRech &= " ==> Voie = '" & MDIDGI.IRLibVoie.Text & "'"
                    StrHisto &= "IRLibVoie|" & MDIDGI.IRLibVoie.Text & "|"
                End If
                If MDIDGI.IRCdi.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'LSCD'|*" & MDIDGI.IRCdi.Text & "*|"
                    InfoRech &= " ==> CDI = '" & MDIDGI.IRCdi.Text & "'"
                    StrHisto &= "IRCdi|" & MDIDGI.IRCdi.Text & "|"
                End If
                If MDIDGI.IRCommune.Text <> "" Then
                    Taille += 2
                    ReDim Preserve TbChampRech(Taille)
                    StrCritère = StrCritère & "'ltafb1'|*" & MDIDGI.IRCommune.Text & "*|"
                    InfoRech &= " ==> Libellé commune = '" & MDIDGI.IRCommune.Text & "'"
                    StrHisto &= "IRCommune|" & MDIDGI.IRCommune.Text & "|"
                End If
                InfoRech = "Recherche de redevables : " & InfoRech
                Entite = MDIDGI.entiteIRRedevable
        End Select
        ' An empty StrCritère means no criterion was built and leads to the message branch. For
        ' the TP tab, the DestinataireCD flag alone makes it non-empty.
        If StrCritère <> "" Then
            ' Drops the final "|" so that Split produces no trailing empty element. For example,
            ' "'dnupro'|X1|" becomes "'dnupro'|X1", which splits into 2 elements.
            StrCritère = Left(StrCritère, Len(StrCritère) - 1)
            ' StrHisto ends with "|" whenever StrCritère was built from a form field. Its last
            ' character is trimmed the same way before splitting.
            StrHisto = Left(StrHisto, Len(StrHisto) - 1)
            TbChampRech = Split(StrCritère, "|")
            ' The second argument is passed as True. The Boolean result decides whether the entity
            ' refresh and history update happen at all.
            OkRech = MDIDGI.Navigateur.majEntite(TbChampRech, True)
            If OkRech Then
                ' Entite was set by the matching Case. Here its recordset is refreshed before the
                ' navigator position is updated.
                Entite.MajRecordset()
                MDIDGI.Navigateur.GesPosition()
                ' The full summary goes to the label, and the same text to its tooltip, so a long
                ' summary can still be read in full.
                MDIDGI.lblRech.Text = InfoRech
                MDIDGI.ToolTip1.SetToolTip(MDIDGI.lblRech, InfoRech)
                ' IdRech one past the last history index is treated as a fresh search and may
                ' append an entry. Otherwise IdRech points inside the history, and only the next
                ' button is adjusted.
                If IdRech = (UBound(TbHistoRech) + 1) Then
                    ' An entry is appended only if at least one of the eleven entity views listed
                    ' here reports EtatOuvert. The list includes entiteLot, which has no search
                    ' tab in this method.
                    If MDIDGI.entiteBati.EtatOuvert = True Or MDIDGI.entiteLot.EtatOuvert = True Or MDIDGI.entiteParc.EtatOuvert = True Or MDIDGI.entitePDL.EtatOuvert = True Or MDIDGI.entiteProp.EtatOuvert = True Or MDIDGI.entiteVoie.EtatOuvert = True _
                        Or MDIDGI.entiteTFRedevable.EtatOuvert = True Or MDIDGI.entiteTHRedevable.EtatOuvert = True Or MDIDGI.entiteTPContribuable.EtatOuvert = True Or MDIDGI.entitePUBRedevable.EtatOuvert = True Or MDIDGI.entiteIRRedevable.EtatOuvert = True Then
                        ' The new entry gets index UBound + 1 and records the tab index, the
                        ' commune combo index, the summary, and the split StrHisto pairs. IdRech
                        ' then moves to that index.
                        Compteur = UBound(TbHistoRech)
                        ReDim Preserve TbHistoRech(Compteur + 1)
                        TbHistoRech(Compteur + 1).CodeRech = MDIDGI.tbRech.SelectedIndex
                        TbHistoRech(Compteur + 1).CommuneRech = MDIDGI.ComboVille.SelectedIndex
                        TbHistoRech(Compteur + 1).InfoRech = InfoRech
                        TbHistoRech(Compteur + 1).tbrecherche = Split(StrHisto, "|")
                        IdRech = Compteur + 1
                        ' After appending, the new entry is the last one, so there is nothing
                        ' after it and the next button is disabled.
                        MDIDGI.cmdRechSuiv.Enabled = False
                    End If
                ElseIf IdRech = UBound(TbHistoRech) Then
                    ' IdRech on the last entry leaves nothing after it, so the next button is
                    ' disabled. Any lower position enables it.
                    MDIDGI.cmdRechSuiv.Enabled = False
                Else
                    MDIDGI.cmdRechSuiv.Enabled = True
                End If
                ' The previous button is enabled only when IdRech is above 1.
                If IdRech > 1 Then
                    MDIDGI.cmdRechPrec.Enabled = True
                Else
                    MDIDGI.cmdRechPrec.Enabled = False
                End If
            End If
        Else
            ' The tab is read again to choose the message. The street tab names its three accepted
            ' fields.
            Select Case MDIDGI.tbRech.SelectedTab.Name.ToUpper
                Case "TabEntiteVoie".ToUpper
                    MsgBox("Vous devez saisir au moins le libellé de la voie, le code rivolie ou le code voie !", MsgBoxStyle.Information, "Résultat de la recherche")
                Case Else
                    MsgBox("Aucun critère de recherche !", MsgBoxStyle.Information, "Résultat de la recherche")
            End Select
            ' This branch exits before the result check, so the cursor is reset here.
            Cursor.Current = Cursors.Arrow
            Exit Sub
        End If
        ' The status text set at the start is cleared only when a search was attempted.
        MDIDGI.lblInfo.Text = ""
        ' Both a missing recordset and one positioned at EOF are reported as "no result". This
        ' also covers a search where majEntite returned False.
        If Not Entite.lstEnreg Is Nothing Then
            If Entite.lstEnreg.EOF Then
                MsgBox("Aucun résultat trouvé !", MsgBoxStyle.Information, "Résultat de la recherche")
            End If
        Else
            MsgBox("Aucun résultat trouvé !", MsgBoxStyle.Information, "Résultat de la recherche")
        End If
        ' The normal cursor is restored at the end of the search path.
        Cursor.Current = Cursors.Arrow
    End Sub

End Module
