' Builds the HTML template of the role-article sheet in memory, as four module-level row arrays:
' TPEntete for the page head, styles and title, TPContrib for the taxpayer and address blocks,
' TPBases for taxable bases, and TPCotis for contributions, IFER and the page close. Each row
' holds a TypeLigne code, a txtLigne HTML fragment with numbered ##n## markers, and tbVal, an
' array of field names lined up by position with those markers. modeTPCFE picks the TP or CFE
' title and decides whether the base and contribution rows are written at all. The module flag
' BdService adds or blanks a few columns.
Partial Module DORROREL_Util

    ''' <summary>
    ''' modeTPCFE is only compared with AFFICHER_TP and AFFICHER_CFE and is never assigned, so ByRef
    ''' changes nothing for the caller here. Any other value still gives the styles, taxpayer block
    ''' and bases headings, but no title text, base rows or contribution rows.
    ''' </summary>
    Public Sub InitFicheRoleTP(ByRef modeTPCFE As Integer)
        Dim tbs() As String
        Dim indent As Integer
        Dim i As Integer
        Dim cpt As Integer
        Dim nf As Integer
        Dim nomFich As String
        ' ReDim without Preserve discards whatever an earlier call stored, so each call rebuilds
        ' the template from scratch. The bounds give 11, 31, 21 and 41 slots, and the CFE layout
        ' fills 9, 18, 13 and 38 of them.
        ReDim TPEntete(10)
        ReDim TPContrib(30)
        ReDim TPBases(20)
        ' Errors are skipped further down, so a row written past one of these bounds is dropped
        ' without notice. A bound has to grow whenever rows are added.
        ReDim TPCotis(40)

        indent = 0
        ' Errors while opening the file are ignored, so a missing file does not stop the rows
        ' below from being built.
        On Error Resume Next
        ' FreeFile returns a file number not yet in use, and nf keeps it for FileOpen and
        ' FileClose.
        nf = FreeFile()
        ' The file name is resolved against the folder of the running executable, not the current
        ' working directory.
        nomFich = My.Application.Info.DirectoryPath & "\modeleFicheRoleCFE.html"
        FileOpen(nf, nomFich, OpenMode.Input)
        ' From here on, any error jumps straight to Fin, past FileClose, and the row building goes
        ' on regardless.
        On Error GoTo Fin
        While EOF(nf) = False And False
            ReDim Preserve tbs(indent)
            tbs(indent) = LineInput(nf)
            indent = indent + 1
        End While
        FileClose(nf)
' Both the normal path and any error after FileOpen arrive here. The Resume Next that follows
' means a failing assignment while building rows is skipped and the next statement runs.
Fin:
        ' ------------------------------------------------------
        ' --------------- FICHE  Article de rôles --------------
        ' ------------------------------------------------------
        On Error Resume Next

        ' Entete de page
        ' -------------------
        cpt = 0
        i = 0

        cpt = 0
        ' "1" is the only TypeLigne value this method assigns.
        TPEntete(cpt).TypeLigne = "1"
        ' The title depends on the mode. If modeTPCFE matches neither constant, txtLigne of this
        ' row keeps the value the ReDim gave it.
        If modeTPCFE = AFFICHER_TP Then
            TPEntete(cpt).txtLigne = "<HTML><HEAD><Title>Fiche d'Article de rôle TAXES PROFESSIONNELLE</Title></HEAD>"
        Else
            If modeTPCFE = AFFICHER_CFE Then
                TPEntete(cpt).txtLigne = "<HTML><HEAD><Title>Fiche d'Article de rôle COTISATION FONCIERE DES ENTREPRISES</Title></HEAD>"
            End If
        End If
        ' Split on an empty string returns a one-element array holding an empty string, so a row
        ' without markers still carries a tbVal of length 1.
        TPEntete(cpt).tbVal = Split("", "|")
        cpt = cpt + 1


        TPEntete(cpt).TypeLigne = "1"
        TPEntete(cpt).tbVal = Split("", "|")
        ' Opens a CSS block wrapped in an HTML comment (<!--//) that is closed by //--> on the
        ' last style row. @page asks for a printed page of 21.0 by 29.7 cm.
        TPEntete(cpt).txtLigne = "<style type=""text/css""><!--//@page { size:21.0cm 29.7cm; } "
        cpt = cpt + 1


        TPEntete(cpt).TypeLigne = "1"
        TPEntete(cpt).tbVal = Split("", "|")
        ' Every table gets bold blue 8 pt text on white, with ridge borders of 1 px at the bottom,
        ' 2 px at the top and 3 px on the sides.
        TPEntete(cpt).txtLigne = "table       { font-family: Times New Roman; font-size: 8 pt; color: #0000FF; font-weight: bold; text-align: left; background-color: #FFFFFF; BORDER-BOTTOM: #000000 1px ridge;BORDER-TOP: #000000 2px ridge;BORDER-LEFT: #000000 3px ridge;BORDER-RIGHT: #000000 3px ridge; margin-left: 2; margin-right: 2;  padding: 0; }"
        cpt = cpt + 1

        TPEntete(cpt).TypeLigne = "1"
        TPEntete(cpt).tbVal = Split("", "|")
        ' TitreC, TitreG and TitreD differ only by text-align (center, left, right); all three are
        ' grey header cells.
        TPEntete(cpt).txtLigne = "td.TitreC    { font-size: 9 pt; color: #000000; text-align: center; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 2; margin-bottom: 2 }"
        cpt = cpt + 1

        TPEntete(cpt).TypeLigne = "1"
        TPEntete(cpt).tbVal = Split("", "|")
        TPEntete(cpt).txtLigne = "td.TitreG    { font-size: 9 pt; color: #000000; text-align: left; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 2; margin-bottom: 2 }"
        cpt = cpt + 1

        TPEntete(cpt).TypeLigne = "1"
        TPEntete(cpt).tbVal = Split("", "|")
        TPEntete(cpt).txtLigne = "td.TitreD    { font-size: 9 pt; color: #000000; text-align: right; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 2; margin-bottom: 2 }"
        cpt = cpt + 1

        TPEntete(cpt).TypeLigne = "1"
        TPEntete(cpt).tbVal = Split("", "|")
        ' Nb right-aligns the cells that carry amounts in the bases and contribution tables.
        TPEntete(cpt).txtLigne = "td.Nb          { text-align: right; }"
        cpt = cpt + 1

        TPEntete(cpt).TypeLigne = "1"
        TPEntete(cpt).tbVal = Split("", "|")
        ' Closes the style block and opens BODY. The matching </BODY></HTML> is the last TPCotis
        ' row, so the markup only forms one document when the arrays are emitted in the order
        ' TPEntete, TPContrib, TPBases, TPCotis.
        TPEntete(cpt).txtLigne = "//--></style><BODY>"
        cpt = cpt + 1

        TPEntete(cpt).TypeLigne = "1"
        ' Both titles show ##1## after the year label, but only the CFE title also has ##2## after
        ' its recovery-date label.
        If modeTPCFE = AFFICHER_TP Then
            TPEntete(cpt).txtLigne = "<TABLE WIDTH=""100%"" COLS=""1""><TR><TD class=""TitreC"">TAXE PROFESSIONNELLE - FICHE D'ARTICLE DE ROLE - ANNEE : ##1## - N° de rôle : 092 </TD></TR></TABLE>"
        Else
            If modeTPCFE = AFFICHER_CFE Then
                TPEntete(cpt).txtLigne = "<TABLE WIDTH=""100%"" COLS=""1""><TR><TD class=""TitreC"">CFE / IFER - FICHE D'ARTICLE DE ROLE - ANNEE : ##1## - N° de rôle : 092 - Date de mise en recouvrement : ##2##</TD></TR></TABLE>"
            End If
        End If
        ' Both title variants share this tbVal. ditp pairs with ##1## in both, while datpmr pairs
        ' with ##2##, which only the CFE text contains.
        TPEntete(cpt).tbVal = Split("ditp|datpmr", "|")
        cpt = cpt + 1

        ' Contribuable / service gestionnaire
        ' -------------------
        cpt = 0
        ' cpt restarts at 0 because each section writes into its own array.
        TPContrib(cpt).TypeLigne = "1"
        TPContrib(cpt).txtLigne = "<TABLE WIDTH=""100%"" COLS=""8"">"
        TPContrib(cpt).tbVal = Split("", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        ' Heading row whose cells line up one for one with the value row below it.
        TPContrib(cpt).txtLigne = "<TR><TD WIDTH=""5%"" class=""TitreG"">Commune</TD><TD WIDTH=""5%"" class=""TitreG"">IFP</TD><TD WIDTH=""40%"" class=""TitreG"">Libellé commune</TD><TD WIDTH=""5%"" class=""TitreG"">ZAE</TD><TD WIDTH=""5%"" class=""TitreG"">Direction</TD><TD WIDTH=""5%"" class=""TitreG"">SIE</TD><TD class=""TitreG"">IFU</TD><TD class=""TitreG"">Comptable</TD></TR>"
        TPContrib(cpt).tbVal = Split("", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        ' Nine markers for nine names, paired by position, so ##1## goes with ccocom and ##9##
        ' with csper. ccodep and ccodir share the Direction cell, separated by a space.
        TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD>##2##</TD><TD>##3##</TD><TD>##4##</TD><TD>##5## ##6##</TD><TD>##7##</TD><TD>##8##</TD><TD>##9##</TD></TR>"
        TPContrib(cpt).tbVal = Split("ccocom|ifp|libcom|cietz|ccodep|ccodir|csre|csreif|csper", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        ' BdService only changes labels here. With it off, the NIC and notice-reference headings
        ' become blank cells, while the value row below keeps its six markers.
        If BdService = True Then
            TPContrib(cpt).txtLigne = "<TR><TD COLSPAN=3 class=""TitreG"">Titre - Dénomination</TD><TD COLSPAN=2 class=""TitreG"">SIREN</TD><TD COLSPAN=2 class=""TitreG"">NIC</TD><TD class=""TitreG"">Référence de l'avis</TD><TD class=""TitreG"">Code NACE</TD></TR>"
        Else
            TPContrib(cpt).txtLigne = "<TR><TD COLSPAN=3 class=""TitreG"">Titre - Dénomination</TD><TD COLSPAN=2 class=""TitreG"">SIREN</TD><TD COLSPAN=2 class=""TitreG"">&nbsp;</TD><TD class=""TitreG"">&nbsp;</TD><TD class=""TitreG"">Code NACE</TD></TR>"
        End If
        TPContrib(cpt).tbVal = Split("", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        ' ##1##&nbsp##2## puts QualPers and zrad11 in one cell joined by a non-breaking space; the
        ' same pair opens the address table further down.
        TPContrib(cpt).txtLigne = "<TR><TD COLSPAN=3>##1##&nbsp##2##</TD><TD COLSPAN=2>##3##</TD><TD COLSPAN=2>##4##</TD><TD>##5##</TD><TD>##6##</TD></TR>"
        TPContrib(cpt).tbVal = Split("QualPers|zrad11|nuetsn|nuetni|nuedscp|cnac", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        TPContrib(cpt).txtLigne = "<TR><TD class=""TitreG"">N° imm.</TD><TD class=""TitreG"">bis/ter</TD><TD WIDTH=""10%"" class=""TitreG"">Code voie</TD><TD COLSPAN=5 class=""TitreG"">Libell&eacute; voie</TD><TD class=""TitreG"">Libellé activité principale</TD></TR>"
        TPContrib(cpt).tbVal = Split("", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        ' Street-address values: five markers for five names, with the street label spanning five
        ' columns as in the heading above.
        TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD>##2##</TD><TD>##3##</TD><TD COLSPAN=5>##4##</TD><TD>##5##</TD></TR>"
        TPContrib(cpt).tbVal = Split("niaf|niafbt|ctadr0|ltafvo|liacp0", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        TPContrib(cpt).txtLigne = "</TABLE>"
        ' Split with no delimiter splits on spaces; on an empty string it gives the same
        ' one-element empty array as Split("", "|").
        TPContrib(cpt).tbVal = Split("")
        cpt = cpt + 1

        TPContrib(cpt).TypeLigne = "1"
        ' Second table, two columns wide: the taxed party and tax address on the left, the
        ' recipient and mailing address on the right.
        TPContrib(cpt).txtLigne = "<TABLE WIDTH=""100%"" COLS=""2"">"
        TPContrib(cpt).tbVal = Split("", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        ' Every row of this table follows one pattern. With BdService on, the right cell gets a
        ' marker and tbVal a second name. With it off, the right cell is empty and tbVal keeps
        ' only the left name, so lnafcn|lnevcn becomes lnafcn.
        If BdService = True Then
            TPContrib(cpt).txtLigne = "<TR><TD WIDTH=""50%"" class=""TitreG"">Désignation du redevable et adresse d'imposition</TD><TD WIDTH=""50%"" class=""TitreG"">Désignation du destinataire et adresse d'envoi</TD></TR>"
        Else
            TPContrib(cpt).txtLigne = "<TR><TD WIDTH=""50%"" class=""TitreG"">Désignation du redevable et adresse d'imposition</TD><TD WIDTH=""50%"" class=""TitreG""></TD></TR>"
        End If
        TPContrib(cpt).tbVal = Split("", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        If BdService = True Then
            ' With BdService on, ##3## takes zrad21 for the recipient cell; with it off, the array
            ' stops at zrad11 and only ##1## and ##2## remain.
            TPContrib(cpt).txtLigne = "<TR><TD>##1##&nbsp##2##</TD><TD>##3##</TD></TR>"
            TPContrib(cpt).tbVal = Split("QualPers|zrad11|zrad21", "|")
        Else
            TPContrib(cpt).txtLigne = "<TR><TD>##1##&nbsp##2##</TD><TD></TD></TR>"
            TPContrib(cpt).tbVal = Split("QualPers|zrad11", "|")
        End If
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        If BdService = True Then
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD>##2##</TD></TR>"
            TPContrib(cpt).tbVal = Split("lnafcn|lnevcn", "|")
        Else
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD></TD></TR>"
            TPContrib(cpt).tbVal = Split("lnafcn", "|")
        End If
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        If BdService = True Then
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD>##2##</TD></TR>"
            TPContrib(cpt).tbVal = Split("ltafca|ltevca", "|")
        Else
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD></TD></TR>"
            TPContrib(cpt).tbVal = Split("ltafca", "|")
        End If
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        If BdService = True Then
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD>##2##</TD></TR>"
            TPContrib(cpt).tbVal = Split("zrad14|zrad24", "|")
        Else
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD></TD></TR>"
            TPContrib(cpt).tbVal = Split("zrad14", "|")
        End If
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        If BdService = True Then
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD>##2##</TD></TR>"
            TPContrib(cpt).tbVal = Split("ltafld|ltevld", "|")
        Else
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD></TD></TR>"
            TPContrib(cpt).tbVal = Split("ltafld", "|")
        End If
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        If BdService = True Then
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD>##2##</TD></TR>"
            TPContrib(cpt).tbVal = Split("zrad16|zrad26", "|")
        Else
            TPContrib(cpt).txtLigne = "<TR><TD>##1##</TD><TD></TD></TR>"
            TPContrib(cpt).tbVal = Split("zrad16", "|")
        End If
        cpt = cpt + 1
        ' The label cell takes 75% and the value cell 25% of the two-column table, with motpsu
        ' paired to ##1## beside the 50 % reduction label.
        TPContrib(cpt).txtLigne = "<TR><TD WIDTH=""75%"" class=""TitreG"">Réduction de cotisation suite à  abattement de 50 % de la base imposable des locaux industriels </TD><TD WIDTH=""25%"">##1##</TD></TR>"
        TPContrib(cpt).tbVal = Split("motpsu", "|")
        cpt = cpt + 1
        TPContrib(cpt).TypeLigne = "1"
        ' Closes the address table at TPContrib(17).
        TPContrib(cpt).txtLigne = "</TABLE>"
        TPContrib(cpt).tbVal = Split("")

        ' Détermination des bases taxables niveau collectivités territoriales et EPCI
        ' -------------------
        cpt = cpt + 1
        ' Base rows start over at index 0 of their own array.
        cpt = 0
        TPBases(cpt).TypeLigne = "1"
        ' page-break-inside:avoid asks the printer not to split the bases table across pages.
        TPBases(cpt).txtLigne = "<TABLE WIDTH=""100%"" COLS=""4"" style=""page-break-inside:avoid;"">"
        TPBases(cpt).tbVal = Split("")
        cpt = cpt + 1
        TPBases(cpt).TypeLigne = "1"
        TPBases(cpt).txtLigne = "<TR><TD COLSPAN=""4"" class=""TitreC"">Détermination des bases taxables niveau collectivités territoriales et EPCI</TD></TR>"
        TPBases(cpt).tbVal = Split("")
        cpt = cpt + 1
        TPBases(cpt).TypeLigne = "1"
        TPBases(cpt).txtLigne = "<TR><TD COLSPAN=""2"" class=""TitreC"">Eléments d'imposition</TD><TD COLSPAN=""2"" class=""TitreC"">Bases nettes</TD></TR>"
        TPBases(cpt).tbVal = Split("")
        cpt = cpt + 1
        ' The TP branch holds no rows. In TP mode TPBases therefore ends with the three heading
        ' rows, and cpt stays at 3, which decides where the final closing row lands in TPCotis.
        If modeTPCFE = AFFICHER_TP Then
            ''''''''''''''''''''
            '  Taxe professionnelle
            ''''''''''''''''''''
        Else
            If modeTPCFE = AFFICHER_CFE Then
                ''''''''''''''''''''
                '  CFE
                ''''''''''''''''''''
                TPBases(cpt).TypeLigne = "1"
                ' Each CFE base row holds two separate pairs in four 25% cells: an imposition
                ' element with its amount on the left, and a collectivity with its net base on the
                ' right. tbVal names come in that left-to-right order.
                TPBases(cpt).txtLigne = "<TR><TD WIDTH=""25%"" class=""TitreG"">VL foncières</TD><TD WIDTH=""25%"" class=""Nb"">##1##</TD><TD WIDTH=""25%"" class=""TitreG"">Commune</TD><TD WIDTH=""25%"" class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("vbetf0|mobs20", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                TPBases(cpt).txtLigne = "<TR><TD WIDTH=""25%"" class=""TitreG"">Dont VL concernées par la révision foncière</TD><TD WIDTH=""25%"" class=""Nb"">##1##</TD><TD WIDTH=""25%"" class=""TitreG"">Syndicats</TD><TD WIDTH=""25%"" class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("vbetfrp2|mobs21", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                TPBases(cpt).txtLigne = "<TR><TD class=""TitreG"">Bases brutes totales</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"">Intercommunalité</TD><TD class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("mbbs0|mobs22", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                TPBases(cpt).txtLigne = "<TR><TD class=""TitreG"">Réduction création d'établissements</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"">TSE</TD><TD class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("moetr2|mobs25", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                TPBases(cpt).txtLigne = "<TR><TD class=""TitreG"">Réduction artisans et autres</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"">Taxe GEMAPI</TD><TD class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("moeta2|mobs35", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                TPBases(cpt).txtLigne = "<TR><TD class=""TitreG"">Base après réduction</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"">TASARIF / TSC SGPSO</TD><TD class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("mbbsr|mobs45", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                TPBases(cpt).txtLigne = "<TR><TD class=""TitreG"">Chiffre d'affaires retenu pour la base minimum</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"">TCCI</TD><TD class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("bx011|mobs27", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                TPBases(cpt).txtLigne = "<TR><TD class=""TitreG"">Base minimum applicable</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"">TCMA/droit additionnel</TD><TD class=""Nb"">##2##</TD></TR>"
                TPBases(cpt).tbVal = Split("mnbsma|mobs28", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                ' Only the left pair is used on this row; &nbsp; fills the right pair so the row
                ' keeps four cells.
                TPBases(cpt).txtLigne = "<TR><TD WIDTH=""25%"" class=""TitreG"">Imposition sur la base minimum</TD><TD WIDTH=""25%"" class=""Nb"">##1##</TD><TD WIDTH=""25%"" class=""TitreG"">&nbsp;</TD><TD WIDTH=""25%"" class=""Nb"">&nbsp;</TD></TR>"
                TPBases(cpt).tbVal = Split("bx003", "|")
                cpt = cpt + 1
                TPBases(cpt).TypeLigne = "1"
                ' In CFE mode the bases table ends at TPBases(12).
                TPBases(cpt).txtLigne = "</TABLE>"
                TPBases(cpt).tbVal = Split("")

                ' Détermination des cotisations
                ' -------------------
                cpt = cpt + 1
                ' Contribution rows start again at index 0 of TPCotis.
                cpt = 0
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TABLE WIDTH=""100%"" COLS=""8"">"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD COLSPAN=""8"" class=""TitreC"">Détermination des cotisations niveau collectivités territoriales et EPCI</TD></TR>"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' Splits the eight columns into two halves of four: CFE on the left, TCMA and TCCI
                ' on the right.
                TPCotis(cpt).txtLigne = "<TR><TD WIDTH=""50%"" class=""TitreC"" colspan=""4"">Cotisations&nbsp;CFE</TD><TD WIDTH=""50%"" class=""TitreC"" colspan=""4"">Cotisations&nbsp;TCMA&nbsp;et&nbsp;TCCI</TD></TR>"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' Unlike the other headings, this one carries a value: mochcm sits in the last two
                ' columns beside the Droit additionnel label.
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" WIDTH=""18%"" colspan=""2"">Collectivités</TD><TD class=""TitreG"" WIDTH=""16%"">Cotisation</TD><TD class=""TitreG"" WIDTH=""16%"">Cotis. Liss&eacute;e</TD><TD class=""TitreG"" WIDTH=""30%"" colspan=""2"">Droit additionnel</TD><TD class=""Nb"" width=""20%""  colspan=""2"">##1##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mochcm", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' From here each row reads left to right: a collectivity label spanning two
                ' columns, its contribution, its smoothed contribution, then a TCMA/TCCI label and
                ' its amount. The three names follow that order.
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""2"">Commune</TD><TD class=""Nb"" >##1##</TD><TD class=""Nb"" >##2##</TD><TD class=""TitreG"" colspan=""2"">Droit additionnel lissé</TD><TD class=""Nb"" colspan=""2"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("motp30|mocnlt|mochlm", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""2"">Syndicats</TD><TD class=""Nb"" >##1##</TD><TD class=""Nb"" >##2##</TD><TD class=""TitreG"" colspan=""2"">Total droits fixes</TD><TD class=""Nb"" colspan=""2"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("motp31|mocnls|mnchdp1", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""2"">Intercommunalité</TD><TD class=""Nb"" >##1##</TD><TD class=""Nb"" >##2##</TD><TD class=""TitreG"" colspan=""2"">Total TCMA HFG</TD><TD class=""Nb"" colspan=""2"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("motp32|mocnlg|motp37", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""2"">TSE</TD><TD class=""Nb"" >##1##</TD><TD class=""Nb"" >##2##</TD><TD class=""TitreG"" colspan=""2"">Frais de gestion</TD><TD class=""Nb"" colspan=""2"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("motp35|mocnle|mnchfm", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""2"">Taxe GEMAPI</TD><TD class=""Nb"" >##1##</TD><TD class=""Nb"" >##2##</TD><TD class=""TitreG"" colspan=""2"">Total TCMA</TD><TD class=""Nb"" colspan=""2"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("motp45|mocule|motp42", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' A three-column label leaves one value cell on the left; the right half is empty
                ' cells kept only to fill the eight-column grid.
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"" >TASARIF / TSC SGPSO</TD><TD class=""Nb"" >##1##</TD><TD class=""TitreG"" colspan=""2""></TD><TD class=""Nb"" colspan=""2""></TD></TR>"
                TPCotis(cpt).tbVal = Split("motp55", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"">Total des cotisations exon&eacute;r&eacute;es</TD><TD class=""Nb"" >##1##</TD><TD class=""TitreG"" colspan=""2""></TD><TD class=""Nb"" colspan=""2""></TD></TR>"
                TPCotis(cpt).tbVal = Split("mntpx", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"">Total des cotisations exon&eacute;r&eacute;es liss&eacute;es</TD><TD class=""Nb"" >##1##</TD><TD class=""TitreG"" colspan=""2"">Total TCCI HFG</TD><TD class=""Nb"" colspan=""2"">##2##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mntpxl|motp38", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' With BdService off, the left half is blanked and tbVal shrinks to mnchli, which
                ' then pairs with ##1## instead of ##2##. Each text and its array have to change
                ' together.
                If BdService = True Then
                    TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"">Dont exo. &agrave; effet sur CVAE</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"" colspan=""2"">Total TCCI liss&eacute;e HFG</TD><TD class=""Nb"" colspan=""2"">##2##</TD></TR>"
                    TPCotis(cpt).tbVal = Split("motpx|mnchli", "|")
                Else
                    TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"">&nbsp;</TD><TD class=""Nb"">&nbsp;</TD><TD class=""TitreG"" colspan=""2"">Total TCCI liss&eacute;e HFG</TD><TD class=""Nb"" colspan=""2"">##1##</TD></TR>"
                    TPCotis(cpt).tbVal = Split("mnchli", "|")
                End If
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"">Total des cotisations liss&eacute;es</TD><TD class=""Nb"" >##1##</TD><TD class=""TitreG"" colspan=""2"">Frais de gestion</TD><TD class=""Nb"" colspan=""2"">##2##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mctpav|mnchfi", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"">Frais de gestion</TD><TD class=""Nb"" >##1##</TD><TD class=""TitreG"" colspan=""2"">Total TCCI</TD><TD class=""Nb"" colspan=""2"">##2##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mntpfg|motp41", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" colspan=""3"" >Total CFE</TD><TD class=""Nb"">##1##</TD><TD class=""TitreG"" colspan=""2"">&nbsp;</TD><TD class=""Nb"" colspan=""2"">&nbsp;</TD></TR>"
                TPCotis(cpt).tbVal = Split("motpct", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' Four label/value pairs across all eight cells, one exemption nature per pair.
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">Nature exo. CFE 1 </TD><TD class=""Nb"" >##1##</TD><TD class=""TitreG"">CFE 2</TD><TD class=""Nb"" >##2##</TD><TD class=""TitreG"">TCMA</TD><TD class=""Nb"" >##3##</TD><TD class=""TitreG"">TCCI</TD><TD class=""Nb"" >##4##</TD></TR>"
                TPCotis(cpt).tbVal = Split("cnex01|cnex02|cnexcm|cnexcc", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "</TABLE>"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1

                ' Détermination des cotisations
                ' -------------------
                TPCotis(cpt).TypeLigne = "1"
                ' A separate four-column totals table follows inside the same TPCotis array.
                TPCotis(cpt).txtLigne = "<TABLE WIDTH=100% COLS=""4"">"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD COLSPAN=""4"" class=""TitreC"">Total des cotisations</TD></TR>"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD COLSPAN=""2"" WIDTH=""75%"" class=""TitreC"">Information : cotisation minimum&nbsp;CFE</TD><TD COLSPAN=""2"" class=""Nb"" WIDTH=""25%"">##1##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mctpbm", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' ##1## ##2## puts bx001c and mttppl in one cell, separated by a space.
                TPCotis(cpt).txtLigne = "<TR><TD COLSPAN=""2"" class=""TitreG"">Lissage 2017 des cotisations de CFE, TCMA et TCCI</TD><TD COLSPAN=""2"" class=""Nb"">##1## ##2##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bx001c|mttppl", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD COLSPAN=""2"" class=""TitreG"">Total des cotisations dues (CFE+TCMA+TCCI+IFER)</TD><TD COLSPAN=""2"" class=""Nb"">##1##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10n", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD COLSPAN=""2"" class=""TitreG"">Montant de l'impôt</TD><TD COLSPAN=""2"" class=""Nb"">##1##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mntpct", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' The labels and both markers are inside HTML comments, so a browser renders this
                ' row as four empty cells even though tbVal names motpc9 and motpp9.
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"" WIDTH=""50%""><!--Crédit d'impôt--></TD><TD class=""Nb"" WIDTH=""25%""><!--##1##--></TD><TD class=""TitreG"" WIDTH=""15%""><!--Crédit d'impôt restituable--></TD><TD class=""Nb""><!--##2##--></TD></TR>"
                TPCotis(cpt).tbVal = Split("motpc9|motpp9", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "</TABLE>"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1


                ''''''''''''''''''''''''''''''''
                ' Les IFER
                ''''''''''''''''''''''''''''''''
                TPCotis(cpt).TypeLigne = "1"
                ' IFER table: a 40% label column followed by three 20% amount columns.
                TPCotis(cpt).txtLigne = "<TABLE WIDTH=100% COLS=""4"">"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreC"" width=""40%"">IFER</TD><TD class=""TitreC"" width=""20%"">Total IFER HFG</TD><TD class=""TitreC"" width=""20%"">Frais de gestion</TD><TD class=""TitreC"" width=""20%"">Total IFER</TD></TR>"
                TPCotis(cpt).tbVal = Split("")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                ' Each IFER row is a label plus three markers whose names map, in column order, to
                ' Total IFER HFG, Frais de gestion and Total IFER.
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1519 D</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10a|mntpey|mctpey", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1519 E</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mntpnu|motpnu|mctpnu", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1519 F</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10aap2|mntphp|mctphp", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1519 G</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10acp4|motpte|mctpte", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1519 H</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10aap3|motpsr|bn10abp3", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1519 HA</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10ac|motpgn|mctpgz", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1519 HB</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mntpoep2|motpoep2|bn10ae", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1599 quater A</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("mntpmr|mntprp|mctpmr", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1599 quater A bis</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10aep4|mosnfg|bn10af", "|")
                cpt = cpt + 1
                TPCotis(cpt).TypeLigne = "1"
                TPCotis(cpt).txtLigne = "<TR><TD class=""TitreG"">IFER 1599 quater B</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD></TR>"
                TPCotis(cpt).tbVal = Split("bn10ag|motprp|bn10ah", "|")
                ' After the ten IFER rows, cpt stands at 37.
                cpt = cpt + 1

            End If
        End If

        ' Runs in every mode because it sits past both End Ifs, and cpt is not reset for it. In
        ' CFE mode it writes TPCotis(37) after the IFER rows. In TP mode, or with an unknown mode,
        ' cpt still holds 3 from the bases headings, so the closing row goes to TPCotis(3) and
        ' indices 0 to 2 stay as the ReDim left them.
        TPCotis(cpt).TypeLigne = "1"
        TPCotis(cpt).txtLigne = "</TABLE></BODY></HTML>"
        TPCotis(cpt).tbVal = Split("")
        cpt = cpt + 1

    End Sub

End Module
