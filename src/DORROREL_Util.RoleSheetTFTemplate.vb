' Builds the row templates for an HTML tax-role sheet covering property taxes on built and
' non-built land. Each row is stored in one of several module-level arrays, one array per section
' of the page. A row holds the HTML text in txtLigne and, in tbVal, the field names that its
' ##1##, ##2##… markers refer to, in the same number and order. The header opens the document and
' the style sheet. Each later section opens and closes its own table, except the built-property
' table. That table is opened in TFTitreBati, filled by TFBati and closed by TFPiedBati, so these
' three must be output in that order. The global BdService flag is read while rows are built. It
' chooses between two layouts for several rows, so it must be set before this routine runs.
Partial Module DORROREL_Util

    ''' <summary>
    ''' Rebuilds every section from scratch on each call. ReDim without Preserve drops earlier
    ''' contents, so a second call after BdService changes yields the other layout instead of mixing
    ''' the two.
    ''' </summary>
    Public Sub InitFicheRoleTF()
        ' Size 15 gives indices 0 to 15, which is 16 slots per section. The header fills only 0 to
        ' 7, so slots 8 to 15 keep their default empty values. Code that reads these arrays must
        ' tolerate such unused trailing slots.
        ReDim TFEntete(15)
        ReDim TFRedevable(15)
        ReDim TFCommuneIFP(15)
        ReDim TFRedevableSuite(15)
        ReDim TFNonBati(15)
        ' The two smaller sections get indices 0 to 5. TFTitreBati fills three of them and
        ' TFPiedBati fills one.
        ReDim TFTitreBati(5)
        ReDim TFBati(15)
        ReDim TFPiedBati(5)
        ' One counter is shared by all sections. It is set back to 0 before each new array, so
        ' every section starts at slot 0.
        Dim IndTF As Integer
        IndTF = 0
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).txtLigne = "<HTML><HEAD><Title>Fiche de rôle de TAXES FONCIERES</Title></HEAD>"
        ' Rows with no markers still get a real array from Split rather than Nothing. Anything
        ' that loops over tbVal therefore needs no null check.
        TFEntete(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).tbVal = Split("", "|")
        ' The @page size of 21.0cm by 29.7cm is the A4 sheet format. The style block is spread
        ' over several rows and stays open until the closing row below.
        TFEntete(IndTF).txtLigne = "<style type=""text/css""><!--//@page { size:21.0cm 29.7cm; } "
        IndTF += 1
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).tbVal = Split("", "|")
        TFEntete(IndTF).txtLigne = "table       { font-family: Times New Roman; font-size: 10 pt; color: #0000FF; font-weight: bold; text-align: left; background-color: #FFFFFF; border: 3 ridge #000000; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4; padding: 0; }"
        IndTF += 1
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).tbVal = Split("", "|")
        TFEntete(IndTF).txtLigne = "td.TitreC    { font-size: 11 pt; color: #000000; text-align: center; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4 }"
        IndTF += 1
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).tbVal = Split("", "|")
        TFEntete(IndTF).txtLigne = "td.TitreG    { font-size: 11 pt; color: #000000; text-align: left; background-color: #CCCCCC; margin-left: 2; margin-right: 2; margin-top: 4; margin-bottom: 4 }"
        IndTF += 1
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).tbVal = Split("", "|")
        ' Nb right-aligns cells and NbG left-aligns them. The later sections put amounts and rates
        ' in Nb cells so that figures line up on the right.
        TFEntete(IndTF).txtLigne = "td.Nb          { text-align: right; } td.NbG          { text-align: left; }"
        IndTF += 1
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).tbVal = Split("", "|")
        ' Closes the comment-wrapped style block and opens the body. None of these templates
        ' closes BODY or HTML.
        TFEntete(IndTF).txtLigne = "//--></style><BODY>"
        IndTF += 1
        TFEntete(IndTF).TypeLigne = "1"
        TFEntete(IndTF).txtLigne = "<TABLE WIDTH=100% COLS=1><TR><TD class=""TitreC"">Fiche de rôle de TAXES FONCIERES</TD></TR></TABLE>"
        TFEntete(IndTF).tbVal = Split("", "|")
        IndTF += 1
        ' The increment just before this reset has no effect on the next section, because the
        ' counter is set back to 0 here.
        IndTF = 0
        TFRedevable(IndTF).TypeLigne = "1"
        TFRedevable(IndTF).txtLigne = "<TABLE WIDTH=100% COLS=3>"
        TFRedevable(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        ' The three-column layout is fixed here: a label column at 24% and two party columns.
        ' Every later row of this table keeps the same three cells.
        TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">REDEVABLE(S)</TD><TD class=""TitreC"">1er débiteur légal ou fonctionnaire logé</TD><TD class=""TitreC"">Gestionnaire ou 2è débiteur légal</TD></TR>"
        TFRedevable(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        ' Names ending in 2 feed the second party column, and names without a suffix feed the
        ' first. For example, premzone fills ##1## and premzone2 fills ##2##.
        TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Désignation</TD><TD>##1##</TD><TD>##2##</TD></TR>"
        TFRedevable(IndTF).tbVal = Split("premzone|premzone2", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24%>&nbsp;</TD><TD>##1##</TD><TD>##2##</TD></TR>"
        TFRedevable(IndTF).tbVal = Split("deuxzone|deuxzone2", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Adresse</TD><TD>##1##</TD><TD>##2##</TD></TR>"
        TFRedevable(IndTF).tbVal = Split("troiszone|troiszone2", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24%>&nbsp;</TD><TD>##1##</TD><TD>##2##</TD></TR>"
        TFRedevable(IndTF).tbVal = Split("quatzone|quatzone2", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24%>&nbsp;</TD><TD>##1##</TD><TD>##2##</TD></TR>"
        TFRedevable(IndTF).tbVal = Split("cinqzone|cinqzone2", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        ' This row has two markers per cell, so it takes four names. sixzone and Transapl1 share
        ' the first party cell, and sixzone2 and Transapl2 share the second.
        TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24%>&nbsp;</TD><TD>##1##  ##2##</TD><TD>##3##  ##4##</TD></TR>"
        TFRedevable(IndTF).tbVal = Split("sixzone|Transapl1|sixzone2|Transapl2", "|")
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        ' With BdService set, a third value is added per party. The markers then run to ##6##
        ' instead of ##4##, and tbVal grows from four to six names in the same order.
        If Not BdService Then
            ' The pipe characters inside txtLigne are plain text shown on the page. Only the
            ' string passed to Split is cut on pipes.
            TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Dt réel|Dém</TD><TD>##1## | ##2## </TD><TD>##3## | ##4## </TD></TR>"
            TFRedevable(IndTF).tbVal = Split("coddr|coddem|coddr2|coddem2", "|")
        Else
            TFRedevable(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Dt réel|Dém|N°MAJIC</TD><TD>##1## | ##2## | ##3## </TD><TD>##4## | ##5## | ##6## </TD></TR>"
            TFRedevable(IndTF).tbVal = Split("coddr|coddem|debmajic1|coddr2|coddem2|debmajic2", "|")
        End If
        IndTF += 1
        TFRedevable(IndTF).TypeLigne = "1"
        TFRedevable(IndTF).txtLigne = "</TABLE>"
        TFRedevable(IndTF).tbVal = Split("", "|")
        IndTF += 1
        IndTF = 0
        TFCommuneIFP(IndTF).TypeLigne = "1"
        TFCommuneIFP(IndTF).txtLigne = "<P></P>"
        TFCommuneIFP(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        TFCommuneIFP(IndTF).txtLigne = "<TABLE WIDTH=100% COLS=2>"
        TFCommuneIFP(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        ' All five commune fields go into one cell spanning the width, separated by spaces.
        ' ccodep, ccodir, ccocom, libcom and ifp fill ##1## to ##5##.
        TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Commune</TD><TD COLSPAN=3>##1## ##2## ##3## ##4## ##5##</TD></TR>"
        TFCommuneIFP(IndTF).tbVal = Split("ccodep|ccodir|ccocom|libcom|ifp", "|")
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Adresse bâtie</TD><TD COLSPAN=3>##1##</TD></TR>"
        TFCommuneIFP(IndTF).tbVal = Split("adrimpos", "|")
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Service DGFiP</TD><TD WIDTH=27%>CDIF/CDI : ##1##</TD><TD WIDTH=27%>Sect. foncier/SAID : ##2##</TD><TD WIDTH=26%>Trésorerie : ##3##</TD></TR>"
        TFCommuneIFP(IndTF).tbVal = Split("ccdif|csect|ccpper", "|")
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        ' Without BdService, the owner-account row becomes an empty placeholder with no markers.
        ' This keeps the row count, and so the index of every later row, the same in both layouts.
        If Not BdService Then
            TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">&nbsp</TD><TD COLSPAN=3></TD></TR>"
            TFCommuneIFP(IndTF).tbVal = Split("", "|")
        Else
            TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Compte propriétaire</TD><TD COLSPAN=3>##1##</TD></TR>"
            TFCommuneIFP(IndTF).tbVal = Split("dnupro", "|")
        End If
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""titreG"">Année d'imposition</TD><TD>##1##</TD><TD>Rôle : ##2##</TD></TR>"
        TFCommuneIFP(IndTF).tbVal = Split("anneetrait|numrole", "|")
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        ' Same pattern as above: without BdService the invoice-number row is kept as an empty row
        ' with no markers.
        If Not BdService Then
            TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""titreG"">&nbsp</TD><TD COLSPAN=3></TD></TR>"
            TFCommuneIFP(IndTF).tbVal = Split("", "|")
        Else
            TFCommuneIFP(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""titreG"">N° facture</TD><TD COLSPAN=3>##1##</TD></TR>"
            TFCommuneIFP(IndTF).tbVal = Split("numfact", "|")
        End If
        IndTF += 1
        TFCommuneIFP(IndTF).TypeLigne = "1"
        TFCommuneIFP(IndTF).txtLigne = "</TABLE>"
        TFCommuneIFP(IndTF).tbVal = Split("", "|")
        IndTF += 1
        IndTF = 0
        TFRedevableSuite(IndTF).TypeLigne = "1"
        TFRedevableSuite(IndTF).txtLigne = "<P></P>"
        TFRedevableSuite(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        ' This table has six cells per row, in three label and value pairs. The values go in the
        ' right-aligned Nb cells, which are the second, fourth and sixth cells.
        TFRedevableSuite(IndTF).txtLigne = "<TABLE WIDTH=100% COLS=6>"
        TFRedevableSuite(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        TFRedevableSuite(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Total Cotisation bâti</TD><TD WIDTH=13% class=""Nb"">##1##</TD><TD WIDTH=20% class=""TitreG"">Dégrèvement ECF</TD><TD WIDTH=13% class=""Nb"">##2##</TD></TD><TD WIDTH=20% class=""TitreG"">Montant impôt</TD><TD WIDTH=14% class=""Nb"">##3##</TD></TR>"
        ' The three names fill the value cells from left to right. TotCotisBati fills the first
        ' value cell, deghab the second and sompay the third.
        TFRedevableSuite(IndTF).tbVal = Split("TotCotisBati|deghab|sompay", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        TFRedevableSuite(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Total Cotis. non bâti</TD><TD WIDTH=13% class=""Nb"">##1##</TD><TD WIDTH=20% class=""TitreG"">Dégrèvement JA-CL</TD><TD WIDTH=13% class=""Nb"">##2##</TD></TD><TD WIDTH=20% class=""TitreG"">Non valeur</TD><TD WIDTH=14% class=""Nb"">##3##</TD></TR>"
        TFRedevableSuite(IndTF).tbVal = Split("TotCotisNBati|Cotisjacl|cotisinfdouz", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        TFRedevableSuite(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"" alt=""Dont Cotisation TSE Grand Paris ou EPFL Martinique Bâti et non Bâti "">Dont TSE Autres Bâti/non Bâti</TD><TD WIDTH=13% class=""Nb"">##1##</TD><TD WIDTH=20% class=""TitreG"">Dégrèvement JA-Etat</TD><TD WIDTH=13% class=""Nb"">##2##</TD></TD><TD WIDTH=20% class=""TitreG"">Base exo ECF</TD><TD WIDTH=14% class=""Nb"">##3##</TD></TR>"
        TFRedevableSuite(IndTF).tbVal = Split("cotistsegp|cotisjaetat|baseecf", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        ' Only the first pair is used on this row. The other label and value cells are left empty
        ' so the six-cell layout holds.
        TFRedevableSuite(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Dont TASA</TD><TD WIDTH=13% class=""Nb"">##1##</TD><TD WIDTH=24% class=""titreG""></TD><TD></TD><TD WIDTH=20% class=""TitreG""></TD><TD WIDTH=14% class=""Nb""></TD></TR>"
        TFRedevableSuite(IndTF).tbVal = Split("cotistasalissee", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        TFRedevableSuite(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Dont TEOMI</TD><TD WIDTH=13% class=""Nb"">##1##</TD><TD WIDTH=24% class=""titreG"">Caract TF</TD><TD class=""Nb"">##2##</TD><TD WIDTH=20% class=""TitreG"">CodRol</TD><TD WIDTH=14% class=""Nb"">##3##</TD></TR>"
        ' Here the second and third pairs are filled as well. cotisteomi, hcnt and BOND fill ##1##
        ' to ##3##.
        TFRedevableSuite(IndTF).tbVal = Split("cotisteomi|hcnt|BOND", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        TFRedevableSuite(IndTF).txtLigne = "<TR><TD WIDTH=24% class=""TitreG"">Total Frais</TD><TD WIDTH=13% class=""Nb"">##1##</TD><TD WIDTH=24% class=""titreG""></TD><TD></TD><TD WIDTH=20% class=""TitreG""></TD><TD WIDTH=14% class=""Nb""></TD></TR>"
        TFRedevableSuite(IndTF).tbVal = Split("fpdl", "|")
        IndTF += 1
        TFRedevableSuite(IndTF).TypeLigne = "1"
        TFRedevableSuite(IndTF).txtLigne = "</TABLE>"
        TFRedevableSuite(IndTF).tbVal = Split("", "|")
        IndTF += 1
        IndTF = 0
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "<P></P>"
        TFNonBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "<TABLE WIDTH=100% COLS=9>"
        TFNonBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        ' The header has ten data cells after the label. One is a 1% spacer and one is an
        ' unlabeled cell. The value rows below leave the spacer empty, so their markers skip it.
        TFNonBati(IndTF).txtLigne = "<TR><TD WIDTH=""10%"" class=""TitreG"">Non bati</TD><TD WIDTH=""9%"" class=""TitreC"">Commune</TD><TD WIDTH=""9%"" class=""TitreC"">Syndicat</TD><TD WIDTH=""9%"" class=""TitreC"">Inter-Co</TD><TD WIDTH=""9%"" class=""TitreC"">TATFPNB</TD><TD WIDTH=""9%"" class=""TitreC"">GEMAPI</TD><TD WIDTH=""1%"" class=""TitreC""></TD><TD WIDTH=""9%"" class=""TitreC"">Taxes spéciales</TD><TD WIDTH=""8%"" class=""TitreC"">&nbsp;</TD><TD WIDTH=""9%"" class=""TitreC"">Ch. Agr</TD><TD WIDTH=""9%"" class=""TitreC"">CAAA</TD></TR>"
        TFNonBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Taux</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb"">##4##</TD><TD class=""Nb"">##5##</TD><TD class=""Nb""></TD><TD class=""Nb"">##6##</TD><TD class=""Nb""></TD><TD class=""Nb"">##7##</TD><TD class=""Nb"">##8##</TD></TR>"
        ' The Taux row has eight markers for ten cells. The spacer and the cell under the
        ' unlabeled header stay empty, which is why txntsef becomes ##6## and not ##7##.
        TFNonBati(IndTF).tbVal = Split("txnc|txns|txnic|txntatfpnb|txngemapi|txntsef|txnca|txncaaa", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Base NTA</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb"">##4##</TD><TD class=""Nb"">##5##</TD><TD class=""Nb"">&nbsp;</TD><TD class=""Nb"">##6##</TD><TD class=""Nb"">##7##</TD><TD class=""Nb"">##8##</TD><TD class=""Nb"">##9##</TD></TR>"
        ' On the Base NTA row only the spacer stays empty, so nine names fill the nine other value
        ' cells.
        TFNonBati(IndTF).tbVal = Split("basec|bases|baseic|basetatfpnb|basegemapi|basentatse|baser|baseca|basecaaa", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Base TA</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""TitreG""><!--//--></TD><TD class=""Nb"">##4##</TD><TD class=""Nb"">&nbsp;</TD><TD class=""Nb""><!--//--></TD><TD class=""Nb""><!--//--></TD><TD class=""Nb"">##5##</TD><TD class=""Nb"">##6##</TD></TR>"
        ' Columns that have no TA base carry only an empty HTML comment. Six markers remain, so
        ' bastachagr and bastacaaa still land under the Ch. Agr and CAAA headers.
        TFNonBati(IndTF).tbVal = Split("bastacosy|bastacosy2|bastainterco|basegta|bastachagr|bastacaaa", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Cotisation</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb"">##4##</TD><TD class=""Nb"">##5##</TD><TD class=""Nb"">&nbsp;</TD><TD class=""Nb"">##6##</TD><TD class=""Nb"">##7##</TD><TD class=""Nb"">##8##</TD><TD class=""Nb"">##9##</TD></TR>"
        TFNonBati(IndTF).tbVal = Split("cotisc|cotiss|cotisic|cotistatfpnb|cotisg|cotistsen|cotisr|cotisca|cotiscaaadp", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        ' Both branches feed the same single name, cotiscaaadf. The BdService layout adds a
        ' Forfait forestier header cell before Droit fixe.
        If Not BdService Then
            TFNonBati(IndTF).txtLigne = "<TR><TD COLSPAN=4 class=""TitreG"">Jeunes Agriculteurs - Base</TD><TD class=""TitreC"">Dégrèv JA</TD><TD ROWSPAN=2 COLSPAN=1 class=""TitreC"">Base supp TC Commune</TD><TD ROWSPAN=2 COLSPAN=1 class=""TitreC""></TD><TD ROWSPAN=2 COLSPAN=1 class=""TitreC"">Droit fixe</TD><TD class=""Nb"" verticalalign=""middle"">##1##</TD></TR>"
            TFNonBati(IndTF).tbVal = Split("cotiscaaadf", "|")
        Else
            TFNonBati(IndTF).txtLigne = "<TR><TD COLSPAN=4 class=""TitreG"">Jeunes Agriculteurs - Base</TD><TD class=""TitreC"">Dégrèv JA</TD><TD ROWSPAN=2 COLSPAN=1 class=""TitreC"">Base supp TC Commune</TD><TD ROWSPAN=2 COLSPAN=1 class=""TitreC""></TD><TD ROWSPAN=2 COLSPAN=1 class=""TitreC"">Forfait forestier</TD><TD ROWSPAN=2 COLSPAN=1 class=""TitreC"">Droit fixe</TD><TD class=""Nb"">##1##</TD></TR>"
            TFNonBati(IndTF).tbVal = Split("cotiscaaadf", "|")
        End If
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">CL</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb"">##4##</TD></TR>"
        TFNonBati(IndTF).tbVal = Split("basjaclc|basjacls|basjaclic|cotisjacl", "|")
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        ' BdService adds baseFF as a seventh value, so total moves from ##7## to ##8##. Both the
        ' markers and the names change together to keep the pairing.
        If Not BdService Then
            TFNonBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Etat</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb"">##4##</TD><TD class=""Nb"">##5##</TD><TD class=""Nb"">##6##</TD><TD COLSPAN=1 class=""TitreC"">Total non bâti</TD><TD class=""Nb"">##7##</TD></TR>"
            TFNonBati(IndTF).tbVal = Split("basjaec|basjaes|basjaeic|cotisjaetat|baseconst|baseconsti|total", "|")
        Else
            TFNonBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Etat</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb"">##4##</TD><TD class=""Nb"">##5##</TD><TD class=""Nb"">##6##</TD><TD class=""Nb"">##7##</TD><TD COLSPAN=1 class=""TitreC"">Total non bâti</TD><TD class=""Nb"">##8##</TD></TR>"
            TFNonBati(IndTF).tbVal = Split("basjaec|basjaes|basjaeic|cotisjaetat|baseconst|baseconsti|baseFF|total", "|")
        End If
        IndTF += 1
        TFNonBati(IndTF).TypeLigne = "1"
        TFNonBati(IndTF).txtLigne = "</TABLE>"
        TFNonBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
        IndTF = 0
        TFTitreBati(IndTF).TypeLigne = "1"
        TFTitreBati(IndTF).txtLigne = "<P></P>"
        TFTitreBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFTitreBati(IndTF).TypeLigne = "1"
        ' The built-property table is opened here but not closed. Its data rows come from TFBati
        ' and its closing tag comes from TFPiedBati.
        TFTitreBati(IndTF).txtLigne = "<TABLE WIDTH=100% COLS=9>"
        TFTitreBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
        TFTitreBati(IndTF).TypeLigne = "1"
        TFTitreBati(IndTF).txtLigne = "<TR><TD WIDTH=11% class=""TitreG"">Bâti</TD><TD WIDTH=17% class=""TitreC"">Commune</TD><TD WIDTH=12% class=""TitreC"">Syndicat</TD><TD WIDTH=12% class=""TitreC"">Inter-Co</TD><TD WIDTH=0% class=""TitreC""><!--Département--></TD><TD WIDTH=0% class=""TitreC""></TD><TD WIDTH=12% class=""TitreC"">Taxes spéciales</TD><TD WIDTH=12% class=""TitreC"">GEMAPI</TD><TD WIDTH=13% class=""TitreC"">TEOM</TD><TD WIDTH=11% class=""TitreC"">TOTAL</TD></TR>"
        TFTitreBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
        ' TFBati holds only TR rows and no table tags, so it relies on the table left open by
        ' TFTitreBati.
        IndTF = 0
        TFBati(IndTF).TypeLigne = "1"
        ' The ##4## marker sits inside an HTML comment. txbd is still listed as the fourth name,
        ' but its value does not show on the rendered page, and ##5## and ##6## keep their
        ' positions.
        TFBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Taux</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb""><!--##4##--></TD><TD class=""Nb""></TD><TD class=""Nb"">##5##</TD><TD class=""Nb"">##6##</TD><TD>&nbsp;</TD></TR>"
        TFBati(IndTF).tbVal = Split("txbc|txbs|txbic|txbd|txbtsef|txbgemapi", "|")
        IndTF += 1
        TFBati(IndTF).TypeLigne = "1"
        ' The address shares the row with ##5## and ##6##. codeom and txbapp appear as a label and
        ' value pair in the right-hand cell.
        TFBati(IndTF).txtLigne = "<TR BGCOLOR=#FFFFE0><TD class=""TitreG"" BGCOLOR=#D3D3D3>Adresse</TD><TD COLSPAN=7>##1## ##2## ##3## (Rivoli : ##4##)</TD><TD class=""Nb""  COLSPAN=1> ##5##: &nbsp;&nbsp;&nbsp;##6##</TD><TD>&nbsp;</TD></TR>"
        TFBati(IndTF).tbVal = Split("numimm|btq|libvoie|ccoriv|codeom|txbapp", "|")
        IndTF += 1
        TFBati(IndTF).TypeLigne = "1"
        ' ##4## and ##5## are hidden in HTML comments. based and basetse keep their places in
        ' tbVal so that baseg and basetom still pair with ##7## and ##8##.
        TFBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Base</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb""><!--##4##--></TD><TD class=""Nb""><!--##5##--></TD><TD class=""Nb"">##6##</TD><TD class=""Nb"">##7##</TD><TD class=""Nb"">##8##</TD><TD><B>&nbsp;</B></TD></TR>"
        TFBati(IndTF).tbVal = Split("basec|bases|baseic|based|basetse|basetsen|baseg|basetom", "|")
        IndTF += 1
        TFBati(IndTF).TypeLigne = "1"
        ' The total cell spans two rows, so the Cotisation lissée row that follows has one cell
        ' fewer. cotistotal, the ninth name, fills that spanning cell.
        TFBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Cotisation</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb""><!--##4##--></TD><TD class=""Nb""><!--##5##--></TD><TD class=""Nb"">##6##</TD><TD class=""Nb"">##7##</TD><TD class=""Nb"">##8##</TD><TD class=""Nb"" rowspan=""2"">##9##</TD></TR>"
        TFBati(IndTF).tbVal = Split("cotisc|cotiss|cotisic|cotisd|cotistse|cotistsen|cotisgemapi|cotisom|cotistotal", "|")
        IndTF += 1
        TFBati(IndTF).TypeLigne = "1"
        TFBati(IndTF).txtLigne = "<TR><TD class=""TitreG"">Cotisation lissée</TD><TD class=""Nb"">##1##</TD><TD class=""Nb"">##2##</TD><TD class=""Nb"">##3##</TD><TD class=""Nb""><!--##4##--></TD><TD class=""Nb""><!--##5##--></TD><TD class=""Nb"">##6##</TD><TD class=""Nb"">##7##</TD><TD class=""Nb"">##8##</TD></TR>"
        ' Eight names fill eight markers. As on the rows above, the fourth and fifth values are
        ' hidden inside HTML comments.
        TFBati(IndTF).tbVal = Split("cotisclissee|cotisslissee|cotisiclissee|cotisdlissee|cotistselissee|cotistsenlissee|cotisgemapilissee|cotisteomlissee", "|")
        IndTF += 1
        IndTF = 0
        TFPiedBati(IndTF).TypeLigne = "1"
        ' This is the single row that closes the table opened in TFTitreBati.
        TFPiedBati(IndTF).txtLigne = "</TABLE>"
        TFPiedBati(IndTF).tbVal = Split("", "|")
        IndTF += 1
    End Sub

End Module
