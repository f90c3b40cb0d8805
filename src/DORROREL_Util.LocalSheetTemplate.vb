' Builds the HTML templates for a sheet describing a single premises, and reads the placeholder
' names back out of such templates. InitFicheBatiCAD fills module-level arrays, one per section of
' the sheet: header, rights holders, premises, main-part rows, incorporated elements, outbuilding
' rows and closing tags. Each entry pairs a markup fragment holding numbered ##n## slots with a
' list of field names. Fragments open tables that later fragments close, so the markup is well
' formed only when sections are emitted in that order, header first and closing fragment last.
' recupTbValDepuisHTML does not touch that state: it returns the text between each pair of ##
' markers in any string.
Option Strict Off
Option Explicit On

Imports DAO
Imports Microsoft
Imports Microsoft.VisualBasic.Compatibility
Partial Module DORROREL_Util

    ''' <summary>
    ''' Choices of markup test toprev = "0", while choices of field list test toprev = "1", so the
    ''' two stay aligned only when toprev is "0" or "1".
    ''' </summary>
    Sub InitFicheBatiCAD(ByRef toprev As String)
        'création des fiches
        ReDim CADBatiEntete(3)
        ReDim CADBatiIndiv(1)
        ReDim CADBatiLocal(1)
        ReDim CADBatiPrincipal(1)
        ReDim CADBatiEltIncorp(10)
        ReDim CADBatiDep(1)
        ReDim CADBatiFin(1)

        Dim iLigne As Integer
        iLigne = 0

        CADBatiEntete(iLigne).TypeLigne = "1"
        ' This fragment holds the page head, the stylesheet classes (TitreC, TitreG, Centrer and
        ' others) that later fragments use, and the start of the body. It has no slots.
        CADBatiEntete(iLigne).txtLigne = "<HTML>    <HEAD>        <Title>Descriptif d'un local</Title>    </HEAD>" _
& " <style type=""text/css""><!--" _
& "//@page { size:21.0cm 29.7cm; }" _
& "     table { font-family: Times New Roman; font-size: 7 pt; color: #0000FF; font-weight: bold; text-align: left; background-color: #FFFFFF; border: 2 ridge #000000; }" _
& "     td.BordD { border-right: solid 1 ; }" _
& "     td.TitreC { border-right :solid 1; border-bottom :solid 1; font-size: 7 pt; color: #000000; text-align: center; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4 }" _
& "     td.TitreG { color: #000000; text-align: left; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4 }" _
& "     td.Nb { text-align: right; }" _
& "     td.Centrer { text-align: center; }" _
& "     //--> </style>    <BODY>" _
& "     <DIV align=""center""><b><u><font size=+2>Descriptif d'un local</font></u></b></DIV>" _
& "     <b><u>Situation du local</u></b> "
        ' Fragments without slots still get an array from Split, so every tbVal set here is an
        ' array rather than Nothing.
        CADBatiEntete(iLigne).tbVal = Split("", "|")
        iLigne = iLigne + 1

        CADBatiEntete(iLigne).TypeLigne = "1"
        CADBatiEntete(iLigne).txtLigne = _
"<TABLE width=""100%"">" _
& " <TR>" _
& " <TD class=""TitreG"">Commune</TD>" _
& " <TD>: ##1##</TD>" _
& " <td COLSPAN=2>##2##</TD>" _
& " <TD>&nbsp;</TD>" _
& " <TD>&nbsp;</TD>" _
& " <TD>&nbsp;</TD>" _
& " <TD>&nbsp;</TD>" _
& " <TD>&nbsp;</TD></TR>" _
& " <TR><TD class=""TitreG"">Adresse</TD><TD>: ##3## &nbsp; ##4## &nbsp; ##5##</TD><td COLSPAN=3>##6##</TD><TD>&nbsp;</TD><TD>&nbsp;</TD><TD>&nbsp;</TD><TD>&nbsp;</TD></TR></TABLE>"
        ' Each list set here has exactly as many names as its fragment has numbered slots: six
        ' names here for ##1## to ##6##.
        CADBatiEntete(iLigne).tbVal = Split("ccocom|nomcommune|dnvoiri|dindic|typvoie|libelle", "|")
        iLigne = iLigne + 1

        CADBatiEntete(iLigne).TypeLigne = "1"
        CADBatiEntete(iLigne).txtLigne = _
"<TABLE width=""100%"">" _
& "<TR><TD class=""TitreG"">Réf. cadastrales</TD><TD><FONT COLOR=BLACK>: Préfixe </FONT> &nbsp; ##1##</TD><TD><FONT COLOR=BLACK>Section </FONT> &nbsp; ##2##</TD><TD><FONT COLOR=BLACK>N° plan </FONT> &nbsp; ##3##</TD><TD>&nbsp;</TD>" _
& "</TR><TR><TD>&nbsp;</TD><TD><FONT COLOR=BLACK>Bâtiment </FONT> &nbsp; ##4##</TD><TD><FONT COLOR=BLACK>Escalier </FONT> &nbsp; ##5##</TD><TD><FONT COLOR=BLACK>Niveau </FONT> &nbsp; ##6##</TD><TD><FONT COLOR=BLACK>Local </FONT> &nbsp; ##7##</TD>" _
& "</TR> <TR><TD>&nbsp;</TD><TD><FONT COLOR=BLACK>N° invariant </FONT> &nbsp; ##8## &nbsp; ##9##</TD><TD>&nbsp;</TD><TD>&nbsp;</TD><TD>&nbsp;</TD></TR></TABLE>" _
& " <b><u>Titulaires de droit et occupant</u></b> " _
& " <TABLE width=""100%""><TR><TD class=""TitreC""><b><DIV align=""center"">Titulaires de droits</DIV></b></TD><TD class=""TitreC""><b><DIV align=""center"">Occupant du local</DIV></b></TD></TR> "
        ' This fragment ends by opening the holders table with its header row but leaves it
        ' unclosed. Holder rows follow, and the leading </TABLE> of the premises fragment closes
        ' it.
        CADBatiEntete(iLigne).tbVal = Split("ccopre|ccosec|dnupla|dnubat|desc|dniv|dpor|invar|cleinvar", "|")
        iLigne = iLigne + 1

        ' iLigne restarts at 0 because each section array has its own index range.
        iLigne = 0
        CADBatiIndiv(iLigne).TypeLigne = "1"
        ' One holder spans two table rows. ##11## sits between ##1## and ##2## in the first cell,
        ' so slot numbers follow the order of the name list (dformjur is eleventh), not the
        ' reading order on the page.
        CADBatiIndiv(iLigne).txtLigne = _
        "<TR><TD>##1## ##11## ##2##/##3## ##4##</TD>" _
        & "<TD><DIV align=""center"">##5##</DIV></TD></TR> " _
        & "<TR><TD>##6## ##7## ##8## ##9##</TD>" _
        & "<TD><DIV align=""center"">##10##</DIV></TD></TR>"
        CADBatiIndiv(iLigne).tbVal = Split("dnuper|ddenom|ccodro|ccodem|ccthp|dlign3|dlign4|dlign5|dlign6|libocc|dformjur", "|")
        iLigne = iLigne + 1

        iLigne = 0
        CADBatiLocal(iLigne).TypeLigne = "1"
        ' This fragment closes the holders table, lays out the premises details, then opens the
        ' 16-column main-part table with only its header row. When toprev is "0", ##2## is wrapped
        ' in an HTML comment: a value can still be substituted into it, but the page does not
        ' display it. The headers of columns 8 and 16 also change with toprev.
        CADBatiLocal(iLigne).txtLigne = _
        "        </TABLE><b><u>Descriptif du local</u></b>" _
        & "<TABLE COLS=""3"" width=""100%"">" _
        & "    <TR><TD><FONT COLOR=BLACK>Nature du local </FONT> &nbsp; : &nbsp; ##1##</TD><TD>&nbsp;</TD><TD><FONT COLOR=BLACK>Méthode d'évaluation </FONT> &nbsp; : &nbsp; " _
        & IIf(toprev = "0", "<!--##2##-->", "##2##") & "</TD></TR>" _
        & "    <TR><TD><FONT COLOR=BLACK>Zone TEOM </FONT> &nbsp; : &nbsp; ##3##</TD><TD> <FONT COLOR=BLACK>Motif d'exonération </FONT> &nbsp; : &nbsp; ##4##</TD><TD><FONT COLOR=BLACK>Coefficient de réduction </FONT> &nbsp; : &nbsp; ##5##</TD></TR>" _
        & "    <TR><TD><FONT COLOR=BLACK>Catégorie loi 48 </FONT> &nbsp; : &nbsp; ##6##</TD><td COLSPAN=2><FONT COLOR=BLACK>Loyer de 48 en valeur de l'année </FONT> &nbsp; : &nbsp; ##7##</TD></TR>" _
        & "</TABLE>" _
        & "<b><u>Descriptif de la partie principale</u></b>" _
        & "<TABLE COLS=16 border=1 cellspacing=0 width=""100%"">" _
        & "    <TR><TD class=""TitreC""><DIV style="""">n° de lot</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Quote-part (numérateur)</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Quote-part (dénominateur)</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Affectation</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Nbre de pièces</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Surface (m²)</DIV></TD>" _
        & "        <TD class=""TitreC""><DIV style="""">Catégorie</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">" & IIf(toprev = "0", "N° du local type", "N° du local de r&eacute;f.") & "</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Coeff. SP</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Coeff. SG</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Coeff. entretien</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Correct. asc.</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">Equivalence superf. des élts de confort (m²)</DIV></TD>" _
        & "        <TD class=""TitreC""><DIV style="""">Surface pond. nette (m²)</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">VL 70 retenue (€)</DIV></TD>" _
        & "<TD class=""TitreC""><DIV style="""">" & IIf(toprev = "0", "VL année (€)", "VL brute année (€)") & "</DIV></TD></TR>"
        ' The two lists differ only in their first name, which fills ##1## "Nature du local".
        If toprev = "1" Then
            CADBatiLocal(iLigne).tbVal = Split("ccocac|ccoeva|gtauom|gimtom|dcomrd|cc48lc|dloy48a", "|")
        Else
            CADBatiLocal(iLigne).tbVal = Split("cconlc|ccoeva|gtauom|gimtom|dcomrd|cc48lc|dloy48a", "|")
        End If
        iLigne = iLigne + 1

        iLigne = 0
        CADBatiPrincipal(iLigne).TypeLigne = "1"
        ' Cell 6 holds ##6####7####8## and cell 15 holds ##15####16##, so those values run
        ' together with no separator. When toprev is not "0", slots 10 to 16 and 18 sit inside
        ' HTML comments, which leaves their cells blank, so the row keeps 16 cells either way to
        ' match the header.
        CADBatiPrincipal(iLigne).txtLigne = _
        "<TR><TD class=""Centrer"">##1##</TD> " _
        & "<TD class=""Centrer"">##2##</TD> " _
        & "<TD class=""Centrer"">##3##</TD> " _
        & "<TD>##4##</TD> " _
        & "<TD class=""Centrer"">##5##</TD> " _
        & "<TD class=""Centrer"">##6####7####8##</TD> " _
        & "<TD class=""Centrer"">##9##</TD> " _
        & "<TD class=""Centrer"">" & IIf(toprev = "0", "##10##", "<!--##10##-->") & "</TD> " _
        & "<TD class=""Centrer"">" & IIf(toprev = "0", "##11##", "<!--##11##-->") & "</TD> " _
        & " <TD class=""Centrer"">" & IIf(toprev = "0", "##12##", "<!--##12##-->") & "</TD> " _
        & "<TD class=""Centrer"">" & IIf(toprev = "0", "##13##", "<!--##13##-->") & "</TD> " _
        & "<TD class=""Centrer"">" & IIf(toprev = "0", "##14##", "<!--##14##-->") & "</TD> " _
        & "<TD class=""Centrer"">" & IIf(toprev = "0", "##15####16##", "<!--##15####16##-->") & "</TD> " _
        & "<TD class=""Centrer"">##17##</TD> " _
        & "<TD class=""Centrer"">" & IIf(toprev = "0", "##18##", "<!--##18##-->") & "</TD> " _
        & "<TD class=""Centrer"">##19##</TD></TR>"
        If toprev = "1" Then
            ' The sixth entry is one string joining five names with +. It stays whole because
            ' Split breaks only on |. In the other list that position holds dsupdc.
            CADBatiPrincipal(iLigne).tbVal = Split("dnulot|dnuml|ddenl|ccoaff|dnbppr|dsup1+dsup2+dsup3+dsupk1+dsupk2|vsurzt|dsudep|dcapec|dnuref|dcsplca|dcsglca|dcetlc|dcralca|deqdha|deqtlc2|dsupot|dvltpe|dvlpera", "|")
        Else
            CADBatiPrincipal(iLigne).tbVal = Split("dnulot|dnuml|ddenl|ccoaff|dnbppr|dsupdc|vsurzt|dsudep|dcapec|dnuref|dcsplca|dcsglca|dcetlc|dcralca|deqdha|deqtlc2|dsupot|dvltpe|dvlpera", "|")
        End If
        iLigne = iLigne + 1

        iLigne = 0
        CADBatiEltIncorp(iLigne).TypeLigne = "1"
        ' This fragment closes the main-part table and lays out a fixed table of four incorporated
        ' elements, each with a surface and weighting pair (names ending 1 to 4). It then opens
        ' the six-column outbuildings table, whose rows come from CADBatiDep.
        CADBatiEltIncorp(iLigne).txtLigne = _
"</TABLE><b><u>Eléments incorporés</u></b>" _
& "<TABLE width=""100%"" COLS=3 border=1 cellspacing=0>" _
& " <TR><TD class=""TitreC"">&nbsp;</TD><TD class=""TitreC"">Surface</TD><TD class=""TitreC"">Pondération</TD></TR>" _
& " <TR><TD>Garage</TD> <TD class=""Centrer"">##1##</TD> <TD class=""Centrer"">##2##</TD></TR>" _
& " <TR><TD>Cave</TD> <TD class=""Centrer"">##3##</TD> <TD class=""Centrer"">##4##</TD></TR>" _
& " <TR><TD>Grenier</TD> <TD class=""Centrer"">##5##</TD> <TD class=""Centrer"">##6##</TD></TR>" _
& " <TR><TD>Terrasse</TD> <TD class=""Centrer"">##7##</TD> <TD class=""Centrer"">##8##</TD></TR></TABLE>" _
& " <b><u>Descriptif des dépendances</u></b>" _
& "<TABLE width=""100%"" COLS=6 border=1 cellspacing=0>" _
& " <TR><TD class=""TitreC"">Nature</TD><TD class=""TitreC"">Surface (m²)</TD><TD class=""TitreC"">Coeff. de pondération</TD><TD class=""TitreC"">Coeff. SP</TD>" _
& " <TD class=""TitreC"">Coeff. entretien</TD><TD class=""TitreC"">Equivalence superf. des élts de confort (m²)</TD></TR>"
        CADBatiEltIncorp(iLigne).tbVal = Split("dsueic1|dcimei1|dsueic2|dcimei2|dsueic3|dcimei3|dsueic4|dcimei4", "|")
        iLigne = iLigne + 1

        iLigne = 0
        CADBatiDep(iLigne).TypeLigne = "1"
        CADBatiDep(iLigne).txtLigne = _
 "<TR> <TD class=""Centrer"">##1##</TD> <TD class=""Centrer"">##2##</TD> <TD class=""Centrer"">##3##</TD> <TD class=""Centrer"">##4##</TD> <TD class=""Centrer"">##5##</TD> <TD class=""Centrer"">##6##</TD></TR>"
        ' Outbuilding row fragments add no </TABLE>; the final fragment closes that table.
        CADBatiDep(iLigne).tbVal = Split("cconad|dsudep|dcimlc2|dcspdea|dcetde2|deqtlc2", "|")
        iLigne = iLigne + 1

        iLigne = 0
        CADBatiFin(iLigne).TypeLigne = "1"
        ' Closes the outbuildings table, the body and the document.
        CADBatiFin(iLigne).txtLigne = "</TABLE></BODY></HTML>"
        CADBatiFin(iLigne).tbVal = Split("", "|")
        iLigne = iLigne + 1

    End Sub

    ''' <summary>
    ''' Returns the names in order of appearance, keeping duplicates and slots hidden inside HTML
    ''' comments. On the main-part row template it returns the strings "1" to "19", which are slot
    ''' numbers, not field names.
    ''' </summary>
    Function recupTbValDepuisHTML(ByRef ligneHTML As String) As String()

        'fonction qui permet de recupérer dans une chaine HTML les variables à remplacer entre doubles dièse.

        Dim iNumbre As Integer
        Dim tbVal() As String
        Dim smem As String

        iNumbre = 0
        Dim iDebut, iFin As Integer
        iDebut = 1
        iFin = 1

        ' InStr is 1-based. The initial iFin only supplies this first start position.
        iDebut = InStr(iFin, ligneHTML, "##", CompareMethod.Text)
        While iDebut > 0
            'la on va contrôler qu'il reste bien 2 ## sinon on sort
            iFin = InStr(iDebut + 3, ligneHTML, "##", CompareMethod.Text)
            If iFin > 0 Then
                ' The length iFin - iDebut - 2 is the gap between the end of the opening marker
                ' and the start of the closing one.
                smem = Mid(ligneHTML, iDebut + 2, iFin - iDebut - 2)
                ' ReDim Preserve grows the array by one slot per name and keeps the earlier
                ' entries.
                ReDim Preserve tbVal(iNumbre)
                tbVal(iNumbre) = smem
                iNumbre = iNumbre + 1
                'on cherche la suite
                iDebut = InStr(iFin + 2, ligneHTML, "##", CompareMethod.Text)
            Else
                'on charge le reste de la chaine pour en sortir
                iFin = Len(ligneHTML)
                iDebut = 0
            End If
        End While

        ' When the string holds no complete pair, tbVal is never dimensioned and reaches CopyArray
        ' unassigned.
        recupTbValDepuisHTML = CopyArray(tbVal)
    End Function
End Module
