' Fills module-level template arrays with the fixed HTML fragments of a property statement page;
' each entry pairs a piece of markup carrying numbered ##n## markers (txtLigne) with a list of
' field names (tbVal) split from a pipe-separated string. The arrays follow the page sections:
' document head and styles, reference banner, owner block, then header, row, lot detail and footer
' for built properties, and the same for unbuilt properties. InitFicheRPCAD has to run before the
' arrays are read, because it re-dimensions every one of them and so discards earlier contents.
' The state type passed in changes only the two footers: for DA or FA each footer gains a totals
' table and therefore one extra entry.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module DORROREL_Util

    ''' <summary>
    ''' Every array is rebuilt from scratch on each call; TypeRP is only read, compared against
    ''' enumSelectionEtat.DA and enumSelectionEtat.FA to decide whether the built and unbuilt
    ''' footers include their totals tables.
    ''' </summary>
    Public Sub InitFicheRPCAD(ByRef TypeRP As Short)

        ' ReDim without Preserve discards previous contents, and each upper bound is the highest
        ' index filled below: ReDim X(n) gives n + 1 slots, so CADTitre(1) holds two entries (0
        ' and 1) and CADProp(2) holds three. Writing one more entry to a section without raising
        ' its bound here throws an index-out-of-range error at run time.
        ReDim CADEntete(0)
        ReDim CADTitre(1)
        ReDim CADProp(2)
        ReDim CADEnteteBati(3)
        ' The row templates CADBati, CADBatiLOT and CADNBat get a single slot each, holding one
        ' row pattern rather than a list of rows.
        ReDim CADBati(0)
        ReDim CADBatiLOT(0)
        ' Footer bounds are sized for the longest case: with DA or FA the built footer fills
        ' indexes 0 to 2; otherwise it fills only 0 and 1, and slot 2 keeps its default value.
        ReDim CADPiedBati(2)
        ReDim CADEnteteNBat(3)
        ReDim CADNBat(0)
        ReDim CADPiedNBat(2)

        ' i is the write position within the array being filled; every section resets it to 0, so
        ' the increment after a section's last entry has no effect on the next section.
        Dim i As Integer
        i = 0

        ''''''''''' Tete HTML  '''''''''''''''''''''''''
        CADEntete(i).TypeLigne = "1"
        ' Every entry in this routine sets TypeLigne to "1", and lines with no markers get their
        ' tbVal from Split("") rather than a list of names.
        CADEntete(i).tbVal = Split("")
        ' The style block defines the td classes BordD, TitreC, TitreCR, TitreG and Nb used by the
        ' later fragments; the page body is opened at the end of this string, so this entry has to
        ' come first in the output.
        CADEntete(i).txtLigne = "<HTML>" & _
                             "<HEAD>" & _
                             "<Title>RELEVE DE PROPRIETE</Title>" & _
                             "</HEAD> " & _
                             "<style type=""text/css""><!--" & _
                             "//@paaage { size: 29.7cm 21.0cm; } table       { width:100%; font-family: Times New Roman; font-size: 7pt; color: #0000FF; font-weight: bold; text-align: left; background-color: #FFFFFF; border: 2 ridge #000000; }" & _
                             "td.BordD     { border-right: solid 1 ; vertical-align: top}" & _
                             "td.TitreC    { border-right :solid 1; border-bottom :solid 1; font-size: 7pt; color: #000000; text-align: center; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4 }" & _
                             "td.TitreCR    { border-left :solid 1; border-right :solid 1; font-size: 7pt; color: #000000; text-align: center; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4 }" & _
                             "td.TitreG    { border-right :solid 1; border-bottom :solid 1; font-size: 7pt; color: #000000; text-align: left; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4 }" & _
                             "td.Nb          { text-align: right; font-size: 7pt; }" & _
                             "p { width:27cm;}//--></style><BODY>"

        i = i + 1


        ''''''''''''''''''''''''''''''''''''''
        '' Entete référence
        ''''''''''''''''''''''''''''''''''''''

        i = 0
        ' The reference banner opens its own table in entry 0 and closes it in entry 1, so the
        ' banner stands apart from the owner table that follows.
        CADTitre(i).TypeLigne = "1"
        ' Seven markers, seven names on the Split below, in the same order; ##2## ##3## share one
        ' cell and ##4## ##5## share another, so two pairs of fields print side by side.
        CADTitre(i).txtLigne = "<TABLE CELLSPACING=0>" & _
                               "<TR>" & _
                               "<TD class=""TitreCR"" WIDTH=8%>ANNEE DE MAJ</TD>" & _
                               "<TD WIDTH=3%>##1##</TD>" & _
                               "<TD class=""TitreCR"" WIDTH=5%>DEP DIR</TD>" & _
                               "<TD WIDTH=3%>##2## ##3##</TD>" & _
                               "<TD class=""TitreCR"" WIDTH=3%>COM</TD>" & _
                               "<TD>##4## ##5##</TD>" & _
                               "<TD>&nbsp;</TD>" & _
                               "<TD class=""TitreCR"" WIDTH=4%>TRES</TD>" & _
                               "<TD WIDTH=1%>##6##</TD>" & _
                               "<TD class=""TitreCR"">RELEVE DE PROPRIETE</TD>" & _
                               "<TD>&nbsp;</TD>" & _
                               "<TD class=""TitreCR"" WIDTH=8%>NUMERO COMMUNAL</TD>" & _
                               "<TD WIDTH=5%>##7##</TD>" & _
                               "</TR>"

        ' The pipe separator yields seven names here: position 1 is AnneeFic, position 7 is
        ' dnumcp.
        CADTitre(i).tbVal = Split("AnneeFic|ccodep|ccodir|ccocom|libcom|ccpper|dnumcp", "|")
        ' Entry 1 is the closing tag for the banner table, taking CADTitre to its ReDim bound of
        ' 1.
        i = i + 1
        CADTitre(i).TypeLigne = "1"
        CADTitre(i).txtLigne = "</TABLE>"
        CADTitre(i).tbVal = Split("")
        i = i + 1

        ''''''''''''''''''''''''''''''''''''''
        '' Propriétaire
        ''''''''''''''''''''''''''''''''''''''

        i = 0
        ' The owner table opened here is left open; the first entry of CADEnteteBati closes it.
        CADProp(i).TypeLigne = "1"
        CADProp(i).txtLigne = "<TABLE WIDTH=100% COLS=5>"
        ' Only this second assignment survives, since it replaces the whole txtLigne just set.
        CADProp(i).txtLigne = "<TABLE CELLSPACING=0>"
        CADProp(i).tbVal = Split("")
        i = i + 1

        CADProp(i).TypeLigne = "1"
        ' One owner is laid out over two table rows: four cells on the first (markers 1 to 4) and
        ' a four-column span plus one cell on the second (markers 5 and 6).
        CADProp(i).txtLigne = "<TR>" & _
                              "<TD WIDTH=""25%"">##1##</TD>" & _
                              "<TD WIDTH=""8%"">##2##</TD>" & _
                              "<TD COLSPAN=2 WIDTH=""47%"">##3##</TD>" & _
                              "<TD WIDTH=30%>##4##</TD>" & _
                              "</TR>" & _
                              "<TR>" & _
                              "<TD COLSPAN=4>##5##</TD>" & _
                              "<TD>##6##</TD>" & _
                              "</TR>"
        ' The list carries eleven names, from ccodro to dldnss, while the markup above carries
        ' markers ##1## to ##6##.
        CADProp(i).tbVal = Split("ccodro|ccodem|dnuper|dqualp|ddenom|jdatnss|dlign3|dlign4|dlign5|dlign6|dldnss", "|")
        i = i + 1

        CADProp(i).TypeLigne = "1"
        ' A blank spacer row ends the owner block; this is entry 2, the last slot allowed by ReDim
        ' CADProp(2).
        CADProp(i).txtLigne = "<TR><TD COLSPAN=3>&nbsp;</TD></TR>"
        CADProp(i).tbVal = Split("")
        i = i + 1


        '''''''''''''''''''''''''
        '' Entête immeuble bati
        '''''''''''''''''''''''''

        i = 0
        CADEnteteBati(i).TypeLigne = "1"
        ' Starting with </TABLE> closes the owner table from CADProp(0), so this header has to be
        ' written after the owner block; it then opens a 27-column table whose title cell spans
        ' all 27 columns.
        CADEnteteBati(i).txtLigne = "</TABLE>" & _
                                    "<TABLE COLS=""27"" CELLSPACING=""0"">" & _
                                    "<TR>" & _
                                    "<TD class=""TitreC"" COLSPAN=""27"">PROPRIETES BATIES</TD>" & _
                                    "</TR>"

        CADEnteteBati(i).tbVal = Split("")
        i = i + 1


        CADEnteteBati(i).TypeLigne = "1"
        ' Group headings span 7 + 5 + 15 = 27 columns, matching the COLS value of the table opened
        ' in the previous entry.
        CADEnteteBati(i).txtLigne = "<TR>" & _
                                    "<TD class=""TitreC"" COLSPAN=""7"">DESIGNATION DES PROPRIETES</TD>" & _
                                    "<TD class=""TitreC"" COLSPAN=""5"">IDENTIFICATION DU LOCAL</TD>" & _
                                    "<TD class=""TitreC"" COLSPAN=""15"">EVALUATION DU LOCAL</TD>" & _
                                    "</TR>"
        CADEnteteBati(i).tbVal = Split("")
        i = i + 1

        CADEnteteBati(i).TypeLigne = "1"
        ' The column-heading row is built in four concatenated parts of 8, 8, 8 and 3 cells,
        ' giving the 27 headings; its closing </TR> is a separate entry (index 3).
        CADEnteteBati(i).txtLigne = "<TR>" & _
                                    "<TD WIDTH=""2%"" class=""TitreC"">AN</TD>" & _
                                    "<TD WIDTH=""2%"" class=""TitreC"">SEC</TD>" & _
                                    "<TD WIDTH=""2%"" class=""TitreC"">N°PLAN</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">C PART</TD>" & _
                                    "<TD WIDTH=""2%"" class=""TitreC"">N° VOIRIE</TD>" & _
                                    "<TD WIDTH=""20%"" class=""TitreC"">ADRESSE</TD>" & _
                                    "<TD WIDTH=""5%"" class=""TitreC"">CODE RIVOLI</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">BAT</TD>"

        ' Each part appends to the txtLigne built so far; assigning instead of appending would
        ' drop the earlier headings.
        CADEnteteBati(i).txtLigne = CADEnteteBati(i).txtLigne & _
                                   "<TD WIDTH=""3%"" class=""TitreC"">ENT</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">NIV</TD>" & _
                                    "<TD WIDTH=""4%"" class=""TitreC"">N°PORTE</TD>" & _
                                    "<TD WIDTH=""7%"" class=""TitreC"">N°INVAR</TD>" & _
                                    "<TD WIDTH=""2%"" class=""TitreC"">S TAR</TD>" & _
                                    "<TD WIDTH=""2%"" class=""TitreC"">M EVAL</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">AF</TD>" & _
                                    "<TD WIDTH=""2%"" class=""TitreC"">NAT LOC</TD>"

        CADEnteteBati(i).txtLigne = CADEnteteBati(i).txtLigne & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">CAT</TD>" & _
                                    "<TD WIDTH=""8%"" class=""TitreC"">RC COM IMPOSABLE</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">COLL</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">NAT EXO</TD>" & _
                                    "<TD WIDTH=""4%"" class=""TitreC"">AN RET</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">AN DEB</TD>" & _
                                    "<TD WIDTH=""7%"" class=""TitreC"">FRACTION RC EXO</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">% EXO</TD>"

        CADEnteteBati(i).txtLigne = CADEnteteBati(i).txtLigne & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">TX OM</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">COEF</TD>" & _
                                    "<TD WIDTH=""3%"" class=""TitreC"">RC TEOM</TD>"

        ' Heading entries have no markers, so they carry no field names.
        CADEnteteBati(i).tbVal = Split("")
        i = i + 1

        ' Entry 3 closes the heading row and reaches the ReDim CADEnteteBati(3) bound.
        CADEnteteBati(i).TypeLigne = "1"
        CADEnteteBati(i).txtLigne = "</TR>"
        CADEnteteBati(i).tbVal = Split("")
        i = i + 1

        '''''''''''''''''''''''''''
        '' Immeuble bati
        '''''''''''''''''''''''''''

        i = 0
        ' One data row for a built local; ALIGN=RIGHT right-aligns the cells except the address
        ' cell (##6##), which overrides it with ALIGN=LEFT.
        CADBati(i).TypeLigne = "1"
        CADBati(i).txtLigne = "<TR ALIGN=RIGHT>" & _
                              "<TD class=""BordD"">##1##</TD>" & _
                              "<TD class=""BordD"">##2##</TD>" & _
                              "<TD class=""BordD"">##3##</TD>" & _
                              "<TD class=""BordD"">##4##</TD>" & _
                              "<TD class=""BordD"">##5##</TD>" & _
                              "<TD ALIGN=LEFT class=""BordD"">##6##</TD>" & _
                              "<TD class=""BordD"">##7##</TD>" & _
                              "<TD class=""BordD"">##8##</TD>"
        ' ##12## and ##13## sit in one cell joined by a non-breaking space, so the 28 markers fill
        ' 27 cells, one per heading; with the names below, marker 12 is invar and 13 is cleinvar.
        CADBati(i).txtLigne = CADBati(i).txtLigne & _
                               "<TD class=""BordD"">##9##</TD>" & _
                               "<TD class=""BordD"">##10##</TD>" & _
                               "<TD class=""BordD"">##11##</TD>" & _
                               "<TD class=""BordD"">##12##&nbsp;##13##</TD>" & _
                               "<TD class=""BordD"">##14##</TD>" & _
                               "<TD class=""BordD"">##15##</TD>" & _
                               "<TD class=""BordD"">##16##</TD>" & _
                               "<TD class=""BordD"">##17##</TD>"

        CADBati(i).txtLigne = CADBati(i).txtLigne & _
                               "<TD class=""BordD"">##18##</TD>" & _
                               "<TD class=""BordD"">##19##</TD>" & _
                               "<TD class=""BordD"">##20##</TD>" & _
                               "<TD class=""BordD"">##21##</TD>" & _
                               "<TD class=""BordD"">##22##</TD>" & _
                               "<TD class=""BordD"">##23##</TD>" & _
                               "<TD class=""BordD"">##24##</TD>"

        CADBati(i).txtLigne = CADBati(i).txtLigne & _
                               "<TD class=""BordD"">##25##</TD>" & _
                               "<TD class=""BordD"">##26##</TD>" & _
                               "<TD class=""BordD"">##27##</TD>" & _
                               "<TD class=""BordD"">##28##</TD>" & _
                               "</TR>"

        ' Twenty-eight names, in marker order: for example position 1 is AnneeBat, 6 is dindic, 28
        ' is bateom.
        CADBati(i).tbVal = Split("AnneeBat|ccopre|ccosec|dnupla|dnvoiri|dindic|libelle|ccoriv|dnubat|desc|dniv|dpor|invar|cleinvar|ccostb|ccoeva|ccoaff|cconlc|dcapec|bipevlacom|ccoloc|gnextl|janimp|jandeb|rcexba2|gtauom|dcomrd|bateom", "|")

        i = i + 1

        ''''''''''''
        '' Detail Lot

        i = 0
        ' Lot detail row: all its cells are blank except the sixth, which sits under the address
        ' heading and holds the lot text.
        CADBatiLOT(i).TypeLigne = "1"
        ' The four markers read as "##1## LOT ##2## ##3##/##4##", with runs of non-breaking spaces
        ' as gaps; with the names below, ##3##/##4## prints dnumql over ddenql as a fraction.
        CADBatiLOT(i).txtLigne = "<TR><TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">##1##&nbsp;LOT&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;##2##&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;##3##/##4##</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD>" & _
                                 "<TD class=""BordD"">&nbsp;</TD></TR>"

        ' Four names for the four markers, in order.
        CADBatiLOT(i).tbVal = Split("dnupdl|dnulot|dnumql|ddenql", "|")

        i = i + 1

        ''''''''''''''''''''''''''
        'Pied Bati
        '''''''''''''''''''''''''
        i = 0
        ' Entry 0 closes the built-property table opened by CADEnteteBati(0).
        CADPiedBati(i).TypeLigne = "1"
        CADPiedBati(i).txtLigne = "</TABLE>"
        CADPiedBati(i).tbVal = Split("")

        ' From here the next index depends on TypeRP: the totals table takes index 1 only for DA
        ' or FA, otherwise the closing paragraph takes index 1.
        i = i + 1
        'Exo Regional
        If TypeRP = enumSelectionEtat.DA Or TypeRP = enumSelectionEtat.FA Then

            ' The totals table for built properties is written only for the DA or FA state types.
            CADPiedBati(i).TypeLigne = "1"
            ' Markers ##2##, ##3##, ##6## and ##7## are inside HTML comments, like their R EXO, R
            ' IMP and EUR labels, so any values placed there do not show when the page is
            ' rendered; only ##1##, ##4## and ##5## are visible.
            CADPiedBati(i).txtLigne = "<TABLE COLS=15 CELLSPACING=0>" & _
                             " <TR ALIGN=RIGHT>" & _
                               "<TD COLSPAN=4 WIDTH=20%>&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT>R EXO</TD>" & _
                               "<TD>##1##</TD>" & _
                               "<TD ALIGN=LEFT>EUR</TD>" & _
                               "<TD>&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT><!--R EXO--></TD>" & _
                               "<TD><!--##2##--></TD>" & _
                               "<TD ALIGN=LEFT><!--EUR--></TD>" & _
                               "<TD>&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT><!--R EXO-->&nbsp;</TD>" & _
                               "<TD><!--##3##-->&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT><!--EUR-->&nbsp;</TD>" & _
                             "</TR>" & _
                             " <TR ALIGN=RIGHT>" & _
                                "<TD WIDTH=10% ALIGN=LEFT>REV&nbsp;IMPOSABLE&nbsp;COM</TD>" & _
                                "<TD>##4##</TD>" & _
                                "<TD ALIGN=LEFT>EUR</TD>" & _
                                "<TD>COM</TD>" & _
                                "<TD COLSPAN=3>&nbsp;</TD>" & _
                                "<TD><!--DEP--></TD>" & _
                                "<TD COLSPAN=3>&nbsp;</TD>" & _
                                "<TD><!--R-->&nbsp;</TD>" & _
                                "<TD COLSPAN=3>&nbsp;</TD>" & _
                              "</TR>" & _
                             " <TR ALIGN=RIGHT>" & _
                               "<TD COLSPAN=4 WIDTH=20%>&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT>R IMP</TD>" & _
                               "<TD>##5##</TD>" & _
                               "<TD ALIGN=LEFT>EUR</TD>" & _
                               "<TD>&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT><!--R IMP--></TD>" & _
                               "<TD><!--##6##--></TD>" & _
                               "<TD ALIGN=LEFT><!--EUR--></TD>" & _
                               "<TD>&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT><!--R IMP-->&nbsp;</TD>" & _
                               "<TD><!--##7##-->&nbsp;</TD>" & _
                               "<TD ALIGN=LEFT><!--EUR-->&nbsp;</TD>" & _
                             "</TR>" & _
                            "</TABLE>"

            ' Seven names matching markers 1 to 7, including the three whose markers are inside
            ' HTML comments.
            CADPiedBati(i).tbVal = Split("BatExoCom|BatExoDep|BatExoReg|RevBatiImpos|BatImpCom|BatImpDep|BatImpReg", "|")

            ' The increment moves the paragraph entry to index 2, so the built footer uses all
            ' three slots of ReDim CADPiedBati(2).
            i = i + 1

        End If


        ' The empty paragraph always ends the built footer, at index 1 or 2 depending on TypeRP.
        CADPiedBati(i).TypeLigne = "1"
        CADPiedBati(i).txtLigne = "<P></P>"
        CADPiedBati(i).tbVal = Split("")

        i = i + 1


        ''''''''''''''''''''''''
        ''' Entete non bati
        ''''''''''''''''''''''''

        i = 0
        ' Opens a new 22-column table for unbuilt properties; the title cell spans all 22.
        CADEnteteNBat(i).TypeLigne = "1"
        CADEnteteNBat(i).txtLigne = "<TABLE COLS=22 CELLSPACING=0>" & _
                     "<TR>" & _
                     "<TD class=""TitreC"" COLSPAN=22>PROPRIETES NON BATIES</TD>" & _
                     "</TR>"
        CADEnteteNBat(i).tbVal = Split("")
        i = i + 1

        CADEnteteNBat(i).TypeLigne = "1"
        ' Group headings span 6 + 15 + 1 = 22 columns, matching the table's COLS value.
        CADEnteteNBat(i).txtLigne = "<TR>" & _
                     "<TD class=""TitreC"" COLSPAN=6>DESIGNATION DES PROPRIETES</TD>" & _
                     "<TD class=""TitreC"" COLSPAN=15>EVALUATION</TD>" & _
                     "<TD class=""TitreC"">LIVRE FONCIER</TD>" & _
                   "</TR>"
        CADEnteteNBat(i).tbVal = Split("")
        i = i + 1

        CADEnteteNBat(i).TypeLigne = "1"
        ' Twenty-two column headings, one per cell of the data row defined in CADNBat; the row's
        ' closing </TR> is the separate entry at index 3.
        CADEnteteNBat(i).txtLigne = "<TR>" & _
                    "<TD class=""TitreC"">AN</TD>" & _
                    "<TD class=""TitreC"">SECTION</TD>" & _
                    "<TD class=""TitreC"">N°PLAN</TD>" & _
                    "<TD class=""TitreC"">N°VOIRIE</TD>" & _
                    "<TD class=""TitreC"">ADRESSE</TD>" & _
                    "<TD class=""TitreC"">CODE RIVOLI</TD>" & _
                    "<TD class=""TitreC"">N°PARC PRIM</TD>" & _
                    "<TD class=""TitreC"">FP/DP</TD>" & _
                    "<TD class=""TitreC"">S TAR</TD>" & _
                    "<TD class=""TitreC"">SUF</TD>" & _
                    "<TD class=""TitreC"">GR/SS GR</TD>" & _
                    "<TD class=""TitreC"">CL</TD>" & _
                    "<TD class=""TitreC"">NAT CULT</TD>" & _
                    "<TD class=""TitreC"">CONTENANCE HA  A  CA</TD>" & _
                    "<TD class=""TitreC"">REVENU CADASTRAL</TD>" & _
                    "<TD class=""TitreC"">COLL</TD>" & _
                    "<TD class=""TitreC"">NAT EXO</TD>" & _
                    "<TD class=""TitreC"">AN RET</TD>" & _
                    "<TD class=""TitreC"">FRACTION RC EXO</TD>" & _
                    "<TD class=""TitreC"">%EXO</TD>" & _
                    "<TD class=""TitreC"">TC</TD>" & _
                    "<TD class=""TitreC"">Feuillet</TD>"

        CADEnteteNBat(i).tbVal = Split("")
        i = i + 1

        CADEnteteNBat(i).TypeLigne = "1"
        ' Entry 3 reaches the ReDim CADEnteteNBat(3) bound.
        CADEnteteNBat(i).txtLigne = "</TR>"
        CADEnteteNBat(i).tbVal = Split("")
        i = i + 1

        'TC non bati

        i = 0
        ' One data row per unbuilt parcel with markers ##1## to ##22##, one per cell; only the
        ' address cell (##5##) is left-aligned, and the last cell has no BordD class, so it has no
        ' right border.
        CADNBat(i).TypeLigne = "1"
        CADNBat(i).txtLigne = "<TR ALIGN=RIGHT>" & _
                     "<TD WIDTH=3% class=""BordD"">##1##</TD>" & _
                     "<TD WIDTH=4% class=""BordD"">##2##</TD>" & _
                     "<TD WIDTH=3% class=""BordD"">##3##</TD>" & _
                     "<TD WIDTH=3% class=""BordD"">##4##</TD>" & _
                     "<TD WIDTH=23% ALIGN=LEFT class=""BordD"">##5##</TD>" & _
                     "<TD WIDTH=4% class=""BordD"">##6##</TD>" & _
                     "<TD WIDTH=2% class=""BordD"">##7##</TD>" & _
                     "<TD WIDTH=2% class=""BordD"">##8##</TD>" & _
                     "<TD WIDTH=2% class=""BordD"">##9##</TD>" & _
                     "<TD WIDTH=4% class=""BordD"">##10##</TD>" & _
                     "<TD WIDTH=3% class=""BordD"">##11##</TD>" & _
                     "<TD WIDTH=3% class=""BordD"">##12##</TD>" & _
                     "<TD WIDTH=5% class=""BordD"">##13##</TD>" & _
                     "<TD WIDTH=7% class=""BordD"">##14##</TD>" & _
                     "<TD WIDTH=10% class=""BordD"">##15##</TD>" & _
                     "<TD WIDTH=2% class=""BordD"">##16##</TD>" & _
                     "<TD WIDTH=2% class=""BordD"">##17##</TD>" & _
                     "<TD WIDTH=2% class=""BordD"">##18##</TD>" & _
                     "<TD WIDTH=5% class=""BordD"">##19##</TD>" & _
                     "<TD WIDTH=2% class=""BordD"">##20##</TD>" & _
                     "<TD WIDTH=3% class=""BordD"">##21##</TD>" & _
                     "<TD>##22##</TD>" & _
                   "</TR>"
        ' Twenty-five names are listed here, while the row above carries twenty-two markers.
        CADNBat(i).tbVal = Split("AnneeParc|ccopre|ccosec|dnupla|dnvoiri|dindic|libelle|ccoriv|dparpi|gpafpd|ccostn|ccosub|crgnum|dsgrpf|dclssf|cnatsp|dcntsf|drcsuba|ccoloc|gnexts|gfinex|rcexnba|pexn|TC|dreflf", "|")


        i = i + 1
        ''''''''''''''''''''''''
        'Pied nb
        ''''''''''''''''''''''''

        i = 0
        ' Entry 0 closes the unbuilt-property table opened by CADEnteteNBat(0).
        CADPiedNBat(i).TypeLigne = "1"
        CADPiedNBat(i).txtLigne = "</TABLE>"
        CADPiedNBat(i).tbVal = Split("")
        i = i + 1

        ' TypeLigne for index 1 is set before the branch, because index 1 receives either the
        ' totals table or the closing tag, depending on TypeRP.
        CADPiedNBat(i).TypeLigne = "1"
        ' As with the built footer, the totals table for unbuilt properties exists only for DA or
        ' FA.
        If TypeRP = enumSelectionEtat.DA Or TypeRP = enumSelectionEtat.FA Then

            ' A 21-column totals table: ##3## and ##8## are inside HTML comments and do not
            ' display, ##2## and ##7## stay visible here, and the third row ends with the MAJ TC
            ' amount in ##9##.
            CADPiedNBat(i).txtLigne = "<TABLE COLS=21 CELLSPACING=0>" & _
                              "<TR ALIGN=RIGHT>" & _
                                "<TD WIDTH=3%>&nbsp;</TD>" & _
                                "<TD WIDTH=5%>&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT>R EXO</TD>" & _
                                "<TD>##1##</TD>" & _
                                "<TD ALIGN=LEFT>EUR</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT>R EXO&nbsp;</TD>" & _
                                "<TD>##2##&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT>EUR&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT><!--R EXO-->&nbsp;</TD>" & _
                                "<TD><!--##3##-->&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT><!--EUR-->&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                              "</TR>" & _
                             " <TR ALIGN=RIGHT>" & _
                                "<TD WIDTH=3%>&nbsp;</TD>" & _
                                "<TD ALIGN=RIGHT WIDTH=5%> HA  A CA</TD>" & _
                                "<TD WIDTH=10%>REV IMPOSABLE</TD>" & _
                                "<TD WIDTH=5%>##4##</TD>" & _
                                "<TD WIDTH=3% ALIGN=LEFT>EUR</TD>" & _
                                "<TD WIDTH=3%>COM</TD>" & _
                                "<TD COLSPAN=3>&nbsp;</TD>" & _
                                "<TD>TAXE AD&nbsp;</TD>" & _
                                "<TD COLSPAN=3>&nbsp;</TD>" & _
                                "<TD><!--R-->&nbsp;</TD>" & _
                                "<TD COLSPAN=3>&nbsp;</TD>" & _
                                "<TD ALIGN=CENTER>&nbsp;</TD>" & _
                              "</TR>" & _
                             " <TR ALIGN=RIGHT>" & _
                                "<TD WIDTH=3% ALIGN=LEFT>CONT</TD>" & _
                                "<TD WIDTH=5%>##5##</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT>R IMP</TD>" & _
                                "<TD>##6##</TD>" & _
                                "<TD ALIGN=LEFT>EUR</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT>R IMP&nbsp;</TD>" & _
                                "<TD>##7##&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT>EUR&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT><!--R IMP-->&nbsp;</TD>" & _
                                "<TD><!--##8##-->&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT><!--EUR-->&nbsp;</TD>" & _
                                "<TD>&nbsp;</TD>" & _
                                "<TD ALIGN=LEFT>MAJ TC</TD>" & _
                                "<TD>##9##</TD>" & _
                                "<TD ALIGN=LEFT>EUR</TD>" & _
                                "</TR></TABLE>"

            ' Nine names matching markers 1 to 9; position 5 (ParcContenance) feeds the CONT cell
            ' and position 9 (batmajo) feeds MAJ TC.
            CADPiedNBat(i).tbVal = Split("ParcExoCom|ParcExoDep|ParcExoReg|RevParcImpos|ParcContenance|ParcImpCom|ParcImpDep|ParcImpReg|batmajo", "|")
            i = i + 1
        End If

        ' Without DA or FA this closing tag lands at index 1, overwriting nothing, since i was not
        ' advanced; with DA or FA it lands at index 2, the last slot of ReDim CADPiedNBat(2).
        CADPiedNBat(i).TypeLigne = "1"
        CADPiedNBat(i).txtLigne = "</TABLE>"

        CADPiedNBat(i).tbVal = Split("", "|")
        i = i + 1


    End Sub

End Module
