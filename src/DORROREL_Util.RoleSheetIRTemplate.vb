' Builds the HTML template of the income-tax sheet and supplies the helpers that fill such
' templates from forms, recordsets and memo entities. InitFicheRoleIR fills four shared arrays:
' header, taxpayer block, detail table and footer. Each entry holds an HTML fragment in txtLigne
' and, in tbVal, one field name per numbered ##n## marker. RecupValMasque and RecupValentite
' return a value by name from forms or from an entity's memo rows, with a placeholder when none is
' found. RecupIddansMemo turns a field name into the column index that RecupValentite reads.
' ChargerBConfNom reads LSCD and LSSA from the BCONF table and loads them into the matching form
' controls.
Partial Module DORROREL_Util

    Public Sub InitFicheRoleIR()

        ' maj:avril2014
        'fiche Ir
        On Error GoTo err_
        ' The bounds leave spare slots: entries 0 to 10 of the header, 0 to 16 of the taxpayer
        ' block, 0 to 57 of the detail and only 0 of the footer are filled. Any error jumps to
        ' err_, which ends the sub and leaves the remaining slots as they were.
        ReDim IREntete(15)
        ReDim IRContrib(20)
        ReDim IRDetail(58)
        ReDim IRPied(5)
        Dim i As Integer, j As Integer
        'Contenu Entête

        i = 0
        ' All four arrays use TypeLigne "1". The header runs in order: it opens the document,
        ' opens the style block, adds the CSS rules, then closes the style and opens BODY at entry
        ' 10.
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "<HTML><HEAD><Title>Fiche Impot sur le revenu</Title></HEAD>"
        ' Header entries have no markers, so no field names are given.
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "<style type=""text/css""><!--//"
        IREntete(i).txtLigne = IREntete(i).txtLigne & "@page { size:21.0cm 29.7cm; } "
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "body {color: #0000FF;  text-align: left; background-color: #FFFFFF; }"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        ' The cadre, encadre, TitreC, TitreG and Nb classes are defined here for use by the body
        ' fragments below.
        IREntete(i).txtLigne = "td.cadre{width:92.1pt;border:solid windowtext .5pt;text-align:center;}"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "td.align{width:92.1pt;}"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "table{FONT-FAMILY: Times New Roman; FONT-SIZE: 8pt;font-weight: bold;}"
        IREntete(i).tbVal = Split("", "|")

        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "table.encadre { width:100%; border: 3 ridge #000000; margin-left: 2; margin-right: 2; margin-top: 2; margin-bottom: 2; padding: 0;"
        IREntete(i).txtLigne = IREntete(i).txtLigne & "border-collapse:collapse;mso-border-alt:solid windowtext .5pt;mso-padding-alt:0cm 3.5pt 0cm 3.5pt }"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "td.TitreC    { text-align: center;  }"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "td.TitreG    { text-align: left;  }"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        IREntete(i).txtLigne = "td.Nb   { text-align: right; }"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1
        IREntete(i).TypeLigne = "1"
        ' The style comment and style element are closed here, and BODY is opened. IRPied closes
        ' BODY and HTML.
        IREntete(i).txtLigne = "//--></style><BODY>"
        IREntete(i).tbVal = Split("", "|")
        i = i + 1

        ' i is reset so each array starts at index 0. The i = i + 1 left after an array's last
        ' entry is not used again.
        i = 0
        'Contenu du corps
        'Contribuable
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<table class=encadre><tr><td width=40%> N° FIP &nbsp; ##1##&nbsp;##2##&nbsp;##3##&nbsp;##4##&nbsp;##5##&nbsp;##6##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td width=40%> IMPOT SUR LE REVENU ##7##</td><td width=20%> VUE : 1501</td></tr></table>"
        ' The names are listed in marker order. CSDIR fills ##1## and PARV4C fills ##7##, the
        ' tax-year slot after the title.
        IRContrib(i).tbVal = Split("CSDIR|KCCOF|KCCOS|NSCO|CNCOF|CIDELR|PARV4C", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<table class=encadre>"
        IRContrib(i).tbVal = Split("", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        ' This fragment and those up to the closing TABLE share one encadre table. The left
        ' column, with a right border, holds the taxpayer data and the right columns hold the
        ' office data.
        IRContrib(i).txtLigne = "<tr><td width=60% style='border-right:solid windowtext .5pt;'>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & " CONSERVEZ L'ORIGINAL </td><td> </td><td >"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "&nbsp;</td><td >&nbsp;</td></tr>"
        IRContrib(i).tbVal = Split("NTCD1", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-right:solid windowtext .5pt;'></td><td></td><td> SIP/CDI </td><td >##1##</td></tr>"
        IRContrib(i).tbVal = Split("LSCD", "|")


        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-right:solid windowtext .5pt;'>ADRESSE &nbsp; ##1##</td><td></td><td> SA </td><td >##2##</td></tr>"
        IRContrib(i).tbVal = Split("LTAFP|LSSA", "|")

        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-right:solid windowtext .5pt;'>##1## ##2##&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;##3##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td></td><td> </td><td >##4##</td></tr>"
        IRContrib(i).tbVal = Split("DateAFT|AnneeAFT|LTEVH2|LICIA3", "|")

        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-right:solid windowtext .5pt;'>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;##1##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td style='border-bottom:solid windowtext .5pt;' colspan=2> </td><td style='border-bottom:solid windowtext .5pt;'>##2##</td></tr>"
        IRContrib(i).tbVal = Split("LTDACT|LICIA4", "|")

        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-right:solid windowtext .5pt;border-bottom:solid windowtext .5pt;'> </td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td> </td><td colspan=2> ##1##</td></tr>"
        IRContrib(i).tbVal = Split("LCCOTI|LNCOC2", "|")
        IRContrib(i).tbVal = Split("ZGL1AV", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-bottom:solid windowtext .5pt;border-right:solid windowtext .5pt;'>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<table  width=100%><tr><td >Rôle</td><td  >##1##</td>"
        ' The fourth and fifth values are written with no separator between them. The date reads
        ' ##2##/##3## followed by the pair ##4####5##, and the same layout is used for the date de
        ' majoration below.
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td  >Mise en recouvrement</td><td  >##2##/##3##/##4####5##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & " </tr></table> </td><td> </td><td colspan=2>##6##</td></tr>"
        ' Six names for six markers: NRIREE fills the Rôle cell, the four DPDI* values fill the
        ' date, and ZGL2AV fills the right-hand column.
        IRContrib(i).tbVal = Split("NRIREE|DPDIJR|DPDIMR|DPDI4R|DPDIAR|ZGL2AV", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-bottom:solid windowtext .5pt;border-right:solid windowtext .5pt;'>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<table  width=100%><tr><td>Date de majoration</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td  >##1##/##2##/##3####4##</td><td  >Date d'édition du présent document</td><td  >##5##</td></tr></table></td> <td> </td><td colspan=2>##6##</td></tr>"

        ' txtDateEdition fills ##5##, the edition-date cell, in the same way as the other names.
        IRContrib(i).tbVal = Split("DPDIJM|DPDIMM|DPDI4M|DPDIAM|txtDateEdition|LTDAP", "|")

        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-bottom:solid windowtext .5pt;border-right:solid windowtext .5pt;'>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<table width=100%><tr><td>Trait.</td><td  >##1##</td><td  >CI</td><td  >##2## </td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td  >CB</td><td  >##3## </td><td  >SA</td><td  >##4##</td><td  >Insp. spéc.</td><td  >##5##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td  >Trésorerie</td><td  >##6##</td></tr></table></td><td> </td><td colspan=2>##7##</td></tr>"

        IRContrib(i).tbVal = Split("NUDOTR|CSCI|CSCB|CSSA|CSCDP|CSPER|LTDAR1", "|")

        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td style='border-bottom:solid windowtext .5pt;border-right:solid windowtext .5pt;'>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<table width=100%><tr><td>NE EN </td><td  >##1####2##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td  ></td><td  ></td><td  >Cadre A</td><td  >NEE (cjt)</td><td  >##3##</td><td  "
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & ">Evénement familial</td><td>##4##</td></tr></table></td><td"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & " style='border-bottom:solid windowtext .5pt;'> </td><td colspan=2>##5##</td></tr>"

        IRContrib(i).tbVal = Split("DNCOSI|DNCOA|DNEPSA|CIDEE|LTDABP", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "</TABLE>"
        IRContrib(i).tbVal = Split("", "|")

        i = i + 1
        IRContrib(i).TypeLigne = "1"
        ' A second, borderless table follows. It has a header row of nine cadre cells and one row
        ' of nine values.
        IRContrib(i).txtLigne = "<table width=100% style='border-collapse:collapse;border:none;mso-border-alt:solid windowtext .5pt;mso-padding-alt:0cm 3.5pt 0cm 3.5pt'>"
        IRContrib(i).tbVal = Split("", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td class=cadre> Situation <br>de famille</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> Cas <br>particulier</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> Année de naissance</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> Enfants mineurs ou infirmes</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> dont enfants infirmes</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> Enfants majeurs célibataires</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> Enfants mariés</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> Personnes recueillie</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> NOMBRE <br>DE PARTS</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "</tr>"
        IRContrib(i).tbVal = Split("", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "<tr><td class=cadre> ##1##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> ##2##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> ##3##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> ##4##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> ##5##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> ##6##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & " <td class=cadre> ##7##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> ##8##</td>"
        IRContrib(i).txtLigne = IRContrib(i).txtLigne & "<td class=cadre> ##9##</td></tr>"
        ' One name for each of the nine cells, left to right. NBIRPZ goes in the NOMBRE DE PARTS
        ' cell.
        IRContrib(i).tbVal = Split("CIDEC|CODEF|DNEFH1|NBEFCF|NBEFCG|NBEFCJ|NBEFCN|NBEFCR|NBIRPZ", "|")
        i = i + 1
        IRContrib(i).TypeLigne = "1"
        IRContrib(i).txtLigne = "</table>"
        IRContrib(i).tbVal = Split("", "|")
        i = i + 1

        i = 0
        ' The detail table has an opening row at index 0, 56 data rows at indexes 1 to 56, and the
        ' closing TABLE at index 57. That makes 58 of the 59 slots.
        IRDetail(i).TypeLigne = "1"
        IRDetail(i).txtLigne = "<table>"
        IRDetail(i).tbVal = Split("", "|")
        i = i + 1

        ' Because i starts at 1, i equals j in every pass. With j = 3, entry 3 gets markers ##1##
        ' to ##5## paired with L3C1, L3C2, L3C3, L3C4 and L3C5.
        For j = 1 To 56
            IRDetail(i).TypeLigne = "1"
            IRDetail(i).txtLigne = "<tr><td> ##1## </td><td>##2##</td><td>##3## </td><td>##4## </td><td>##5## </td></tr>"
            IRDetail(i).tbVal = Split("L" & j & "C1|L" & j & "C2|L" & j & "C3|L" & j & "C4|L" & j & "C5", "|")
            i = i + 1
        Next j

        IRDetail(i).TypeLigne = "1"
        IRDetail(i).txtLigne = "</TABLE>"
        IRDetail(i).tbVal = Split("", "|")
        i = i + 1

        i = 0
        ' Contenu du pied
        IRPied(i).TypeLigne = "1"
        ' The footer is a single entry that closes the document opened in IREntete.
        IRPied(i).txtLigne = "</BODY></HTML>"
        IRPied(i).tbVal = Split("", "|")
        i = i + 1

        Exit Sub
        Resume Next
err_:
    End Sub


    ''' <summary>
    ''' Reading Fields with a missing name throws, so the Catch returns False. A present field
    ''' returns True when its Name is not empty. Otherwise the function keeps its default of False.
    ''' </summary>
    Public Function EstDansRecordSet(ByRef MonRecord As DAO.Recordset, ByRef NomValeur As String) As Boolean
        Try
            If MonRecord.Fields(NomValeur).Name <> "" Then EstDansRecordSet = True
        Catch ex As Exception
            EstDansRecordSet = False
        End Try
    End Function

    ''' <summary>
    ''' Looks for the control on frm first, then on frm2, frm3 and frm4 in turn, by calling itself
    ''' with the forms shifted left. For example, if the control exists only on frm3, the second
    ''' call misses and the third call, with frm3 in first place, returns its text. Blank or missing
    ''' values come back as "&amp;nbsp;" so that table cells keep their size.
    ''' </summary>
    Public Function RecupValMasque(ByRef frm As System.Windows.Forms.Form, ByRef frm2 As System.Windows.Forms.Form, ByRef frm3 As System.Windows.Forms.Form, ByRef frm4 As System.Windows.Forms.Form, ByRef NomValeur As String) As String
        ' renvoie la valeur d'un contol sur la form frm
        Dim ctrl As Control
        ' au cas ou la form frm est nulle
        If frm Is Nothing And frm2 Is Nothing Then
            ' The shifted recursion puts Nothing in the last places, so after frm4 both leading
            ' forms become Nothing. This test then ends the chain.
            RecupValMasque = "&nbsp;"
            Exit Function
        End If
        On Error GoTo PB_ctrl1
        RecupValMasque = "&nbsp;"
        ctrl = FindControl(frm, NomValeur)
        If Not (ctrl Is Nothing) Then
            RecupValMasque = ctrl.Text
            ' A control found with blank text counts as found. The search stops here and does not
            ' go on to the later forms.
            If Trim(RecupValMasque) = "" Then RecupValMasque = "&nbsp;"
            Exit Function
        End If
PB_ctrl1:
        ' This point is reached both when the lookup fails with an error and when no control is
        ' found. Either way the search falls through to the next forms.
        Err.Clear()


        On Error Resume Next
        RecupValMasque = RecupValMasque(frm2, frm3, frm4, Nothing, NomValeur)
        If Trim(RecupValMasque) = "" Then RecupValMasque = "&nbsp;"
    End Function
    ''' <summary>
    ''' Récupère la valeur d'un champentité multi-enregistrement par grosse opération
    ''' </summary>
    ''' <param name="numEnr">Numéro de ligne de l'entité</param>
    ''' <param name="nomValeur">Nom de la grandeur</param>
    ''' <param name="entite">Entité (dérivé de ENTITE ou DETAIL)</param>
    Public Function RecupValentite(ByRef numenr As Short, ByRef NomValeur As String, ByRef entite As ctlEntite) As String
        ' Every step runs under Resume Next, so a failing lookup or index skips ahead. If no
        ' Return is reached, the function ends at the "..." default.
        On Error Resume Next
        Dim j As Integer
        ' Vérifier si la valeur est dans l'enregistrement courant
        For j = 0 To entite.lstEnreg.Fields.Count - 2
            If entite.lstEnreg.Fields(j).Name = NomValeur Then
                ' Récupérer la valeur de l'élément et la restituer
                RecupValentite = DORROREL_PrendreValeur(entite.lstEnreg.Fields(j))
                If Trim(RecupValentite) = "" Then RecupValentite = "..."
                Return RecupValentite
            End If
        Next

        ' maj :juillet 2013
        Dim tb() As TypeTbMemo
        Dim Codemois
        Dim rangmois As Integer
        Dim NumRangMois As Integer
        Dim rangAnnee As Short = -1
        Dim Anneedossier As String
        Dim Moisdossier As String

        ' A CodeEnreg of the form "A|B" is split at the first "|". Codemois is the column of
        ' NomValeur in A's description and rangAnnee its column in B's. Without a "|", only
        ' Codemois is looked up and rangAnnee stays at -1.
        If InStr(entite.CodeEnreg, "|") > 0 Then
            Anneedossier = Mid(entite.CodeEnreg, 1, InStr(entite.CodeEnreg, "|") - 1)
            Moisdossier = Mid(entite.CodeEnreg, InStr(entite.CodeEnreg, "|") + 1)
            Codemois = RecupIddansMemo(Anneedossier, entite.TypeFic, NomValeur)
            rangAnnee = RecupIddansMemo(Moisdossier, entite.TypeFic, NomValeur)
        Else
            Anneedossier = entite.CodeEnreg
            Codemois = RecupIddansMemo(entite.CodeEnreg, entite.TypeFic, NomValeur)
        End If
        tb = CopyArray(entite.memo)

        ' numenr is 1-based and counts only the memo rows whose CodeEnreg matches. For example,
        ' numenr = 2 returns column Codemois of the second such row, however many other rows lie
        ' between.
        If Codemois > -1 Then
            ' sauvegarde de la position séquentielle de l'entreprise en cours
            NumRangMois = 0
            ' parcours tbMemo pour la valeur demandée
            For rangmois = 0 To UBound(entite.memo)
                If tb(rangmois).CodeEnreg = Anneedossier Then
                    ' l'enregistrement mémo est dans le bon entité  (=session comptable)"
                    ' incrémentation compteur entité (d'enregistrement)
                    NumRangMois = NumRangMois + 1
                    ' si le numéro de séquence est atteint, il donc l'enregistrement demandé
                    If NumRangMois = numenr Then
                        'Récupérer la valeur de l'élément et la restituer
                        RecupValentite = tb(rangmois).tbVal(Codemois)
                        If Trim(RecupValentite) = "" Then RecupValentite = "..."
                        Return RecupValentite
                    End If
                End If
            Next
        End If

        'Récupérer le rang des mois del 'annee
        If rangAnnee > -1 Then
            ' sauvegarde de la position séquentielle de l'entreprise en cours
            NumRangMois = 0
            ' parcours tbMemo pour la valeur demandée
            For rangmois = 0 To UBound(tb)
                ' The second pass works like the first, but matches rows of the part after "|" and
                ' reads column rangAnnee. It is used only when that part's description contains
                ' the name.
                If tb(rangmois).CodeEnreg = Moisdossier Then

                    ' incrémentation compteur entité (d'enregistrement)
                    NumRangMois = NumRangMois + 1
                    ' si le numéro de séquence est atteint, il donc l'enregistrement demandé
                    If NumRangMois = numenr Then
                        'Récupérer la valeur de l'élément et la restituer
                        RecupValentite = tb(rangmois).tbVal(rangAnnee)
                        If Trim(RecupValentite) = "" Then RecupValentite = "..."
                        Return RecupValentite
                    End If
                End If
            Next
        End If

        ' Reached when the name is in neither the record nor the memo, or when fewer matching rows
        ' exist than numenr. The "..." matches the value returned for blank results.
        RecupValentite = "..."
    End Function


    ''' <summary>
    ''' Finds the description for Cenr and typeFic through ChercherDescription and returns the index
    ''' of nomenr in its TbParam list. RecupValentite uses this index to read tbVal.
    ''' </summary>
    Public Function RecupIddansMemo(ByRef Cenr As String, ByRef typeFic As String, ByRef nomenr As String) As Short

        Dim rang As Short
        Dim rangchamp As Short

        On Error GoTo PBID

        rang = -1

        rangchamp = ChercherDescription(Cenr, typeFic)

        ' The loop does not stop on a match, so if a name appears more than once, the last index
        ' wins.
        For j As Integer = 0 To UBound(TbNomChamps(rangchamp).TbParam)
            If TbNomChamps(rangchamp).TbParam(j) = nomenr Then
                rang = j
            End If
        Next j

        RecupIddansMemo = rang
        Exit Function
PBID:
        ' Any error, such as an index out of range from ChercherDescription, gives -1. Callers
        ' read -1 as "not in this description".
        RecupIddansMemo = -1
    End Function
    Public Sub ServerMsg(ByRef rstrMessage As String, ByRef rintButtons As Short, ByRef rstrTitle As String)

        '+-------------------------------------------------------------------
        'Name        :ServerMsg
        'Purpose     :Simple befor later implementation
        '+-------------------------------------------------------------------
        'Arguments   :rstrMessage=Message that has to be output
        '            rintButtons=O/K ==> 0, O/KCANCEL ==> 1
        '            rstrTitle
        'Returns     : Nothing
        '+-------------------------------------------------------------------
        MsgBox(rstrMessage, rintButtons, rstrTitle)
    End Sub

    Public Function CryptageCleExecutionVisuAPPIA() As Integer

        ' Gives a number from today's date: 11 times the day, plus 23 times the year, plus 7 times
        ' the month. The day adds at most 341 and the month at most 84, so the value changes from
        ' day to day and mostly follows the year.
        CryptageCleExecutionVisuAPPIA = 11 * DateAndTime.Day(Today) + 23 * Year(Today) + 7 * Month(Today)
    End Function
    ''' <summary>
    ''' Looks up the BCONF row with the five keys and csper '000'. It then writes LSCD and LSSA into
    ''' the form controls of the same names, using the format and nature set for those fields in the
    ''' BCONF description.
    ''' </summary>
    Public Sub ChargerBConfNom(ByRef frm As System.Windows.Forms.Form, ByRef csdep As String, ByRef CSDIR As String, ByRef CSCI As String, ByRef CSCB As String, ByRef CSSA As String)
        On Error GoTo PB_
        Dim Rbconf As DAO.Recordset
        Dim ind As Integer
        Dim req As String
        Dim rang As Short
        Dim champtrouve As Integer
        Dim ctr1 As Control
        Dim Titval As String
        Dim nature As String
        Dim j As Integer

        Dim LSCD As String, LSSA As String


        ' Each key value has its single quotes doubled so that it stays inside its SQL string
        ' literal.
        req = "select * from bconf where csdep ='" & Replace(csdep, "'", "''") & "' and csdir ='" & Replace(CSDIR, "'", "''") & "' and csci ='" & Replace(CSCI, "'", "''") & "' and cscb ='" & Replace(CSCB, "'", "''") & "' and cssa  = " & "'" & Replace(CSSA, "'", "''") & "' and csper = '000'"
        Rbconf = BD_AccesMsJet.MsJet_ExecReq(cnn, req)
        ' The position is saved before MoveFirst and restored afterwards. A negative
        ' AbsolutePosition means there is no current record, and then nothing is restored.
        ind = Rbconf.AbsolutePosition
        On Error Resume Next
        Rbconf.MoveFirst()
        If Not Rbconf.EOF Then
            ' Only the first row is read. With no row, LSCD and LSSA stay empty, and the controls
            ' are still loaded with empty values.
            LSCD = Rbconf.Fields("LSCD").Value
            LSSA = Rbconf.Fields("LSSA").Value
        End If

        On Error GoTo PB_
        If ind >= 0 Then Rbconf.AbsolutePosition = ind
        rang = 0

        '--recuperation description enreg BCONF
        champtrouve = 0

        For i As Integer = 0 To UBound(TbNomChamps)
            ' The BCONF description is matched without regard to case and must have CodeEnreg
            ' "XX". If none is found, champtrouve stays 0 and entry 0 is used.
            If UCase(TbNomChamps(i).CodeFic) = UCase("BCONF") AndAlso TbNomChamps(i).CodeEnreg = "XX" Then
                champtrouve = i
                Exit For
            End If
        Next i
        rang = champtrouve

        ' recup du champtype dans bconf
        On Error Resume Next
        ' j keeps the position of LSCD in the description. The same j indexes the format and
        ' nature tables, which are assumed to be laid out in parallel with TbNomChamps. If the
        ' name is absent, j ends one past UBound and the lookups run under Resume Next.
        For j = 0 To UBound(TbNomChamps(champtrouve).TbParam)
            If TbNomChamps(champtrouve).TbParam(j) = "LSCD" Then
                Exit For
            End If
        Next j
        ctr1 = Nothing
        ctr1 = FindControl(frm, "LSCD")

        Titval = TbFormatChamps(rang).TbParam(j)
        nature = TbNatureChamps(rang).TbParam(j)
        ChargerTypeCtrl(ctr1, LSCD, nature, Titval, TbNomChamps(rang).CodeEnreg, TbNomChamps(rang).CodeFic)

        On Error Resume Next
        For j = 0 To UBound(TbNomChamps(champtrouve).TbParam)
            ' The search for LSSA is the same one used for LSCD, reusing j and the same
            ' description entry.
            If TbNomChamps(champtrouve).TbParam(j) = "LSSA" Then
                Exit For
            End If
        Next j

        ctr1 = Nothing
        ctr1 = FindControl(frm, "LSSA")

        Titval = TbFormatChamps(rang).TbParam(j)
        nature = TbNatureChamps(rang).TbParam(j)
        ChargerTypeCtrl(ctr1, LSSA, nature, Titval, TbNomChamps(rang).CodeEnreg, TbNomChamps(rang).CodeFic)
        Rbconf.Close()
        Exit Sub
PB_:
        ' GoTo -1 clears the active error, so the handler below can take effect. Then the
        ' recordset is closed if it was opened.
        On Error GoTo -1
        On Error Resume Next
        If Not Rbconf Is Nothing Then Rbconf.Close()

    End Sub

End Module
