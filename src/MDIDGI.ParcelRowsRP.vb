' Turns the parcel rows returned by an SQL query into display rows in the shared tbmemoParcRP
' array for one owner, and keeps running area, revenue and per-level totals in class fields. For
' each row, DORROREL_DecoderMemo unpacks the memo column into the coded records of TbNBatRP, and
' each record's values are matched by position to the field names that ChercherDescription and
' TbNomChamps give for its code. Code 21 records add subdivision rows, code 30 records add
' exemption rows, and the first code 36 record after a subdivision feeds the per-level sums. In
' lot mode the parcel's rows are rebuilt from the matching lots, and three exemption figures are
' derived at the end.
Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic

Partial Friend Class MDIDGI
    Inherits Form

#Region "Parcelles RP"

    ''' <summary>
    ''' nbparc is the caller's running count and the index of the last filled row of tbmemoParcRP;
    ''' it grows as rows are added and drops back when rows are removed, so this call's rows start
    ''' right after the count passed in. Prop is the owner number each subdivision is compared with,
    ''' GesLot switches to lot mode, and Lots lists the lots that mode matches against.
    ''' </summary>
    Private Sub ChargerParcelleRP(ByRef Prop As String, ByRef sql As String, ByRef nbparc As Integer, _
                                   ByRef GesLot As Boolean, _
                                   ByRef Lots() As typeLotRP)

        ' A runtime error makes the failing statement be skipped and the load goes on, so a bad
        ' value leaves its target field as it was instead of stopping the loop.
        On Error Resume Next
        Dim rst As DAO.Recordset
        Dim Adr As String
        Dim bparnoncadas As Boolean
        Dim j, k, VarLot As Integer
        Dim bLotGes As Boolean = False
        ' A Nothing recordset ends the call before any row or total is touched.
        rst = BD_AccesMsJet.MsJet_ExecReq(cnn, sql)
        If rst Is Nothing Then
            Exit Sub
        End If

        Do While rst.EOF = False
            ' numrolerp filters only when it is not empty; a row whose CCPPER differs jumps to
            ' MoveNext without adding anything.
            If numrolerp <> "" Then
                If numrolerp <> rst.Fields("CCPPER").Value Then GoTo SuivCata 'proprietaire avec 3D deces differents
            End If
            ' Each accepted row first gets a header row; DebParc keeps its index so the lot step
            ' can later find and rebuild every row this parcel added.
            nbparc = nbparc + 1
            ReDim Preserve tbmemoParcRP(nbparc)
            Dim DebParc As Integer = nbparc
            Adr = ""
            Adr = IIf(IsDBNull(rst.Fields("typvoie").Value), "", rst.Fields("typvoie").Value)
            InitTbMemo(nbparc)
            ' A non-null prefix goes in front of the section with a space, e.g. "012" and "AB"
            ' give "012 AB".
            tbmemoParcRP(nbparc).ccosec = IIf(IsDBNull(rst.Fields("ccopre").Value), "", rst.Fields("ccopre").Value & " ") & rst.Fields("ccosec").Value
            tbmemoParcRP(nbparc).dnupla = IIf(IsDBNull(rst.Fields("dnupla").Value), "", rst.Fields("dnupla").Value)
            ' The street type is only kept when libelle has text; otherwise Adr stays empty so the
            ' dvoilib10 value below can fill it.
            If rst.Fields("libelle").Value <> "" Then
                tbmemoParcRP(nbparc).Adr = Adr & " " & rst.Fields("libelle").Value
            End If
            tbmemoParcRP(nbparc).ccoriv = rst.Fields("ccoriv").Value
            tbmemoParcRP(nbparc).dnvoiri = Trim(rst.Fields("dnvoiri").Value & " " & rst.Fields("dindic").Value)
            ' Compared with Prop after the subdivision loop to decide whether the last row is
            ' kept.
            Dim NoProp As String = rst.Fields("dnupro").Value

            ReDim tbmemoNBat(1)
            ' The memo holds this parcel's packed records; decoding fills TbNBatRP, whose entries
            ' each carry a CodeEnreg and a tbVal list.
            tbmemoNBat(1) = rst.Fields("parcelle.memo").Value

            Call DORROREL_DecoderMemo(tbmemoNBat(1), TbNBatRP)

            Dim CodeEnreg As String = "10"
            Dim TypeDBF As String = "NBAT"
            ' Values are positional: tbVal(j) of a record belongs to TbParam(j) of the description
            ' found for its code and type, read from index 1, so the Select below picks values by
            ' field name.
            Dim NumChamp As Integer = ChercherDescription(CodeEnreg, TypeDBF)

            ' The code 10 record supplies the header row's own fields.
            Dim NumEnreg As Integer = ChercherEnregNbatRP(CodeEnreg)

            For j = 1 To UBound(TbNomChamps(NumChamp).TbParam)
                Select Case TbNomChamps(NumChamp).TbParam(j)
                    Case "jdatat"
                        If TbNBatRP(NumEnreg).tbVal(j) <> "" Then
                            ' Takes the seventh and eighth characters of the value padded to eight
                            ' digits, adds one and keeps the last two digits: "12031998" gives 98
                            ' + 1 = "99", and "12031999" gives 100, cut to "00".
                            tbmemoParcRP(nbparc).jdatat = VB.Right(CDbl(VB.Mid(VB6.Format(TbNBatRP(NumEnreg).tbVal(j), "00000000"), 7)) + 1, 2)
                        End If
                    Case "dparpi"
                        tbmemoParcRP(nbparc).parcprim = TbNBatRP(NumEnreg).tbVal(j)
                    Case "gparnf"
                        tbmemoParcRP(nbparc).fpdp = TbNBatRP(NumEnreg).tbVal(j)
                    Case "dcntpa"
                        ' In lot mode the area comes from the lot rows later, so the header keeps
                        ' none here.
                        If GesLot = False Then tbmemoParcRP(nbparc).contenance = TbNBatRP(NumEnreg).tbVal(j)
                    Case "dreflf"
                        tbmemoParcRP(nbparc).RefLF = TbNBatRP(NumEnreg).tbVal(j)
                    Case "dvoilib10" 'lieu dit
                        If tbmemoParcRP(nbparc).Adr = "" Then
                            tbmemoParcRP(nbparc).Adr = TbNBatRP(NumEnreg).tbVal(j)
                        End If
                End Select
            Next
            ' Starts true when the parcel's owner is Prop; any subdivision owned by Prop also sets
            ' it, and if it stays false the last row is removed after the loop.
            Dim bProprioLoc As Boolean = False
            If NoProp = Prop Then bProprioLoc = True
            ' Only code 21 records are handled at this level; the code 30 records after each one
            ' are consumed by the inner loop further down.
            For j = 0 To UBound(TbNBatRP) 'on fait la boucle dans ttes les parcelles cat. du proprio sans sa proprio
                If TbNBatRP(j).CodeEnreg = "21" Then
                    ' Reset per subdivision; it only changes the revenue sum when postel precedes
                    ' drcsuba in TbParam, but it always applies to the code 36 sums read
                    ' afterwards.
                    bparnoncadas = False
                    CodeEnreg = "21"
                    TypeDBF = "NBAT"
                    NumChamp = ChercherDescription(CodeEnreg, TypeDBF)
                    For k = 1 To UBound(TbNomChamps(NumChamp).TbParam)
                        Select Case TbNomChamps(NumChamp).TbParam(k)
                            Case "ccosub"
                                ' An empty subdivision letter writes onto the current row, which
                                ' is the header row for the first subdivision; a non-empty letter
                                ' always appends a blank row, and every later field of this record
                                ' lands on that new row.
                                If TbNBatRP(j).tbVal(k) = "" Then
                                    tbmemoParcRP(nbparc).suf = TbNBatRP(j).tbVal(k)
                                Else
                                    nbparc = nbparc + 1
                                    ReDim Preserve tbmemoParcRP(nbparc)
                                    InitTbMemo(nbparc)
                                    tbmemoParcRP(nbparc).ccosec = ""
                                    tbmemoParcRP(nbparc).dnupla = ""
                                    tbmemoParcRP(nbparc).Adr = ""
                                    tbmemoParcRP(nbparc).ccoriv = ""
                                    tbmemoParcRP(nbparc).suf = TbNBatRP(j).tbVal(k)
                                End If
                            Case "dsgrpf"
                                tbmemoParcRP(nbparc).grssgr = TbNBatRP(j).tbVal(k)
                            Case "crgnum"
                            Case "dclssf"
                                tbmemoParcRP(nbparc).classe = TbNBatRP(j).tbVal(k)
                            Case "cnatsp"
                                tbmemoParcRP(nbparc).natcult = TbNBatRP(j).tbVal(k)
                            Case "dcntsf"
                                tbmemoParcRP(nbparc).contenance = TbNBatRP(j).tbVal(k)
                                If GesLot = False Then
                                    ' Outside lot mode the area is added at once; the dnupro case
                                    ' takes it back when the subdivision belongs to someone else.
                                    ' An empty value counts as 0.
                                    ParcContenance += IIf(TbNBatRP(j).tbVal(k) = "", 0, TbNBatRP(j).tbVal(k))
                                End If
                            Case "ccostn"
                                tbmemoParcRP(nbparc).star = TbNBatRP(j).tbVal(k)
                            Case "ccortar"
                                tbmemoParcRP(nbparc).ccortar = TbNBatRP(j).tbVal(k)
                            Case "dnupro"
                                ' Strips the wrapper before comparing, e.g. "dnupro{A123}" becomes
                                ' "A123".
                                TbNBatRP(j).tbVal(k) = Replace(Replace(TbNBatRP(j).tbVal(k), "dnupro{", ""), "}", "")
                                ' A subdivision of another owner loses its area from the total
                                ' and, when it had its own row, that row is removed; the jump
                                ' skips its remaining fields, its code 36 sums and its code 30
                                ' records. Only the area is taken back here.
                                If TbNBatRP(j).tbVal(k) <> Prop Then
                                    If GesLot = False Then
                                        ParcContenance = ParcContenance - Val(tbmemoParcRP(nbparc).contenance)
                                    End If

                                    'on supprime cette parcelle si elle n'appartient pas à notre proprio
                                    If tbmemoParcRP(nbparc).suf <> "" Then
                                        nbparc -= 1
                                        ReDim Preserve tbmemoParcRP(nbparc)
                                    Else
                                        ' With an empty letter the values sat on the header row,
                                        ' which is kept.
                                        If NoProp = Prop Then bProprioLoc = True
                                    End If
                                    GoTo PropNonTrvBougLot
                                Else
                                    bProprioLoc = True
                                End If

                            Case "drcsuba" 'revenu cad
                                ' Amounts are in hundredths, so "12345" gives 123.45; an empty
                                ' value counts as 0.
                                tbmemoParcRP(nbparc).Revcadas = IIf(TbNBatRP(j).tbVal(k) = "", 0, TbNBatRP(j).tbVal(k)) / 100
                                If GesLot = False Then
                                    If bparnoncadas = False Then RevParcImpos += IIf(TbNBatRP(j).tbVal(k) = "", 0, TbNBatRP(j).tbVal(k)) / 100
                                End If
                            Case "postel" 'parcelle non cadastre
                                If TbNBatRP(j).tbVal(k) = "X" Then bparnoncadas = True
                            Case "gnexps" 'exo speciale present
                                If TbNBatRP(j).tbVal(k) <> "" Then
                                    tbmemoParcRP(nbparc).natexo = TbNBatRP(j).tbVal(k)
                                End If
                            Case "dnupdl"
                                tbmemoParcRP(nbparc).dnupdl = TbNBatRP(j).tbVal(k)
                            Case "dnulot"
                                tbmemoParcRP(nbparc).dnulot = TbNBatRP(j).tbVal(k)
                            Case "ccoprel"
                                tbmemoParcRP(nbparc).ccoprel = TbNBatRP(j).tbVal(k)
                            Case "ccosecl"
                                tbmemoParcRP(nbparc).ccosecl = TbNBatRP(j).tbVal(k)
                            Case "dnuplal"
                                tbmemoParcRP(nbparc).dnuplal = TbNBatRP(j).tbVal(k)
                        End Select
                    Next
                    ' Opens the code 30 loop below for this subdivision.
                    bLotGes = True

                    If GesLot = False Then
                        ' Only the first code 36 record after this subdivision is read, then the
                        ' search stops; its amounts, in hundredths, feed ParcImpCom, ParcImpDep
                        ' and ParcImpReg for registered subdivisions, and BatMajo in every case.
                        For VarLot = j + 1 To UBound(TbNBatRP)
                            If TbNBatRP(VarLot).CodeEnreg = "36" Then
                                CodeEnreg = "36"
                                TypeDBF = "NBAT"
                                NumChamp = ChercherDescription(CodeEnreg, TypeDBF)
                                For k = 1 To UBound(TbNomChamps(NumChamp).TbParam)
                                    If TbNomChamps(NumChamp).TbParam(k) = "bisufadcom" Then
                                        If TbNBatRP(VarLot).tbVal(k) <> "" And bparnoncadas = False Then ParcImpCom += CDbl(TbNBatRP(VarLot).tbVal(k)) / 100
                                    Else
                                        If TbNomChamps(NumChamp).TbParam(k) = "bisufaddep" And bparnoncadas = False Then
                                            If TbNBatRP(VarLot).tbVal(k) <> "" Then ParcImpDep += CDbl(TbNBatRP(VarLot).tbVal(k)) / 100
                                        Else
                                            If TbNomChamps(NumChamp).TbParam(k) = "bisufadreg" And bparnoncadas = False Then
                                                If TbNBatRP(VarLot).tbVal(k) <> "" Then ParcImpReg += CDbl(TbNBatRP(VarLot).tbVal(k)) / 100
                                            Else
                                                If TbNomChamps(NumChamp).TbParam(k) = "majposacom" Then
                                                    If TbNBatRP(VarLot).tbVal(k) <> "" Then
                                                        ' Marks the row with "*" whenever majposacom has a
                                                        ' value.
                                                        tbmemoParcRP(nbparc).tc = "*"
                                                        BatMajo += CDbl(TbNBatRP(VarLot).tbVal(k)) / 100
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                Next
                                Exit For
                            End If
                        Next
                    End If
                    If GesLot = False Then
                        If bparnoncadas = True Then
                            ' Revcadas becomes text such as "IP &nbsp;&nbsp;&nbsp;&nbsp;123.45";
                            ' this happens only outside lot mode, so the lot step that converts
                            ' Revcadas with CDbl never sees it.
                            tbmemoParcRP(nbparc).Revcadas = "IP &nbsp;&nbsp;&nbsp;&nbsp;" & tbmemoParcRP(nbparc).Revcadas
                        End If
                    End If
                    'NATEXO
                    Do While bLotGes = True
                        ' Consumes the code 30 records that follow one by one, advancing j so the
                        ' outer loop does not meet them again; each fills the current row.
                        If TbNBatRP(j + 1).CodeEnreg = "30" Then
                            j = j + 1
                            CodeEnreg = "30"
                            TypeDBF = "NBAT"
                            NumChamp = ChercherDescription(CodeEnreg, TypeDBF)
                            For k = 1 To UBound(TbNomChamps(NumChamp).TbParam)
                                Select Case TbNomChamps(NumChamp).TbParam(k)
                                    Case "ccoloc"
                                        tbmemoParcRP(nbparc).coll = TbNBatRP(j).tbVal(k)
                                    Case "gnexts"
                                        tbmemoParcRP(nbparc).natexo = TbNBatRP(j).tbVal(k)
                                    Case "jfinex"
                                        ' "9999" leaves anret empty; any other value keeps
                                        ' everything from the third character, e.g. "2015" gives
                                        ' "15".
                                        If TbNBatRP(j).tbVal(k) <> "9999" Then
                                            tbmemoParcRP(nbparc).anret = Mid(TbNBatRP(j).tbVal(k), 3)
                                        End If
                                    Case "rcexnba"
                                        tbmemoParcRP(nbparc).fracrcexo = IIf(TbNBatRP(j).tbVal(k) = "", 0, TbNBatRP(j).tbVal(k)) / 100
                                    Case "pexn" 'pourcent exo
                                        If TbNBatRP(j).tbVal(k) = "" Then
                                            tbmemoParcRP(nbparc).pourcexo = ""
                                        Else
                                            ' Pads to five digits and keeps the first three:
                                            ' "10000" gives 100, "5000" becomes "05000" and gives
                                            ' 50.
                                            tbmemoParcRP(nbparc).pourcexo = CShort(Mid(Microsoft.VisualBasic.Right("00000" & TbNBatRP(j).tbVal(k), 5), 1, 3))
                                        End If
                                End Select
                            Next
                            ' When the row just filled and the three before it are all TA at 100
                            ' percent for collectivities D, R, C and GC in that order, and the
                            ' last three rows have no dnupla, the four collapse into the row three
                            ' back, which loses its coll and fracrcexo and keeps 100 percent.
                            If tbmemoParcRP(nbparc).natexo = "TA" AndAlso tbmemoParcRP(nbparc).pourcexo = "100" Then
                                If Not (tbmemoParcRP(nbparc).coll <> "GC" OrElse tbmemoParcRP(nbparc - 1).coll <> "C" Or _
                                        tbmemoParcRP(nbparc - 2).coll <> "R" Or tbmemoParcRP(nbparc - 3).coll <> "D") Then
                                    If Not (tbmemoParcRP(nbparc - 3).natexo <> "TA" Or tbmemoParcRP(nbparc - 2).natexo <> "TA" Or tbmemoParcRP(nbparc - 1).natexo <> "TA") Then

                                        If (tbmemoParcRP(nbparc - 1).natexo = "TA" And tbmemoParcRP(nbparc - 1).pourcexo = "100" And _
                                           tbmemoParcRP(nbparc - 2).natexo = "TA" And tbmemoParcRP(nbparc - 2).pourcexo = "100" And _
                                           tbmemoParcRP(nbparc - 3).natexo = "TA" And tbmemoParcRP(nbparc - 3).pourcexo = "100") Then
                                            If tbmemoParcRP(nbparc).dnupla = "" And tbmemoParcRP(nbparc - 1).dnupla = "" And tbmemoParcRP(nbparc - 2).dnupla = "" Then
                                                ' e.g. with nbparc 14, rows 12 to 14 are dropped and
                                                ' row 11 stays as the single TA line.
                                                nbparc = nbparc - 3
                                                tbmemoParcRP(nbparc).coll = ""
                                                tbmemoParcRP(nbparc).fracrcexo = ""
                                                tbmemoParcRP(nbparc).pourcexo = "100"
                                                ReDim Preserve tbmemoParcRP(nbparc)
                                            End If
                                        End If
                                    End If
                                End If
                            End If

                            ' Another code 30 record next gets a fresh blank row to fill;
                            ' otherwise the loop ends.
                            If j + 1 <= UBound(TbNBatRP) Then
                                If TbNBatRP(j + 1).CodeEnreg = "30" Then
                                    nbparc = nbparc + 1
                                    ReDim Preserve tbmemoParcRP(nbparc)
                                    InitTbMemo(nbparc)
                                    tbmemoParcRP(nbparc).ccosec = ""
                                    tbmemoParcRP(nbparc).dnupla = ""
                                    tbmemoParcRP(nbparc).Adr = ""
                                    tbmemoParcRP(nbparc).ccoriv = ""
                                    tbmemoParcRP(nbparc).suf = ""
                                    tbmemoParcRP(nbparc).grssgr = ""
                                    tbmemoParcRP(nbparc).classe = ""
                                    tbmemoParcRP(nbparc).natcult = ""
                                    tbmemoParcRP(nbparc).contenance = ""
                                    tbmemoParcRP(nbparc).Revcadas = ""
                                Else
                                    bLotGes = False
                                End If
                            Else
                                bLotGes = False
                            End If
                        Else
                            bLotGes = False
                        End If
                    Loop

' Reached straight from a subdivision of another owner.
PropNonTrvBougLot:
                End If
            Next
            ' Neither the parcel owner nor any subdivision matched Prop, so the last row is
            ' removed.
            If bProprioLoc = False Then
                'pas le même proprio
                nbparc = nbparc - 1
                ReDim Preserve tbmemoParcRP(nbparc)
            End If
            If GesLot Then 'Then trie par lot
                Dim ctrbasetrv As Boolean = False
                'on trie par lots
                Dim Compt2 As Integer = 0
                Dim ParcAvecNo(Compt2) As typeParcRP
                ' Every lot is compared with every row this parcel added, on prefix, section, plan
                ' number, PDL number and lot number; each match makes one ParcAvecNo entry, so a
                ' row matched by two lots yields two entries.
                For VarLot = 0 To UBound(Lots)
                    'boucle parcelle dans les parcelles deja chargées
                    For k = DebParc To nbparc
                        If Lots(VarLot).ccopre = tbmemoParcRP(k).ccoprel Then
                            If Lots(VarLot).ccosec = tbmemoParcRP(k).ccosecl Then
                                If Lots(VarLot).dnupla = tbmemoParcRP(k).dnuplal Then
                                    If Lots(VarLot).NumPDL = tbmemoParcRP(k).dnupdl Then
                                        If Lots(VarLot).NumLot = tbmemoParcRP(k).dnulot Then
                                            ctrbasetrv = True
                                            ' When DejaPresent returns True the entry is still
                                            ' listed but adds nothing to any total.
                                            Dim ajout As Boolean = Not DejaPresent(Lots(VarLot), DebParc)
                                            ReDim Preserve ParcAvecNo(Compt2)
                                            If Lots(VarLot).DatLot <> "" Then
                                                ParcAvecNo(Compt2).jdatat = Lots(VarLot).DatLot
                                            End If
                                            ParcAvecNo(Compt2).dnvoiri = "*****"
                                            ' e.g. NumPDL 5, lot 12 and share 250/1000 give "005",
                                            ' "LOT", "12" and "250 / 1000" separated by HTML
                                            ' spaces; Val keeps only the leading number of each
                                            ' share part.
                                            ParcAvecNo(Compt2).Adr = VB6.Format(Lots(VarLot).NumPDL, "00#") & "&nbsp;&nbsp;&nbsp; LOT &nbsp;&nbsp;&nbsp;&nbsp;" & Lots(VarLot).NumLot + _
                                            "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Val(Lots(VarLot).Numerateur) & "&nbsp;/&nbsp;" & Val(Lots(VarLot).Denominateur)
                                            ParcAvecNo(Compt2).star = tbmemoParcRP(k).star
                                            ParcAvecNo(Compt2).suf = tbmemoParcRP(k).suf
                                            ParcAvecNo(Compt2).grssgr = tbmemoParcRP(k).grssgr
                                            ParcAvecNo(Compt2).classe = tbmemoParcRP(k).classe
                                            ParcAvecNo(Compt2).natcult = tbmemoParcRP(k).natcult
                                            ParcAvecNo(Compt2).coll = tbmemoParcRP(k).coll
                                            ParcAvecNo(Compt2).natexo = tbmemoParcRP(k).natexo
                                            ParcAvecNo(Compt2).fracrcexo = tbmemoParcRP(k).fracrcexo
                                            ParcAvecNo(Compt2).pourcexo = tbmemoParcRP(k).pourcexo
                                            ParcAvecNo(Compt2).contenance = tbmemoParcRP(k).contenance
                                            If ParcAvecNo(Compt2).contenance <> "" And ajout Then ParcContenance += CDbl(ParcAvecNo(Compt2).contenance)
                                            ParcAvecNo(Compt2).Revcadas = tbmemoParcRP(k).Revcadas
                                            If ParcAvecNo(Compt2).Revcadas <> "" Then
                                                If ajout Then
                                                    RevParcImpos += CDbl(ParcAvecNo(Compt2).Revcadas)
                                                    ' Revenue counts for the commune unless natexo is
                                                    ' TC, and for department and region unless it is TC
                                                    ' or TA; then the level named in coll is taken off
                                                    ' again. e.g. revenue 50, no natexo, coll "D":
                                                    ' commune +50, department 50 - 50 = 0, region +50.
                                                    If tbmemoParcRP(k).natexo <> "TC" Then
                                                        ParcImpCom += tbmemoParcRP(k).Revcadas
                                                        If tbmemoParcRP(k).natexo <> "TA" Then
                                                            ParcImpDep += tbmemoParcRP(k).Revcadas
                                                            ParcImpReg += tbmemoParcRP(k).Revcadas
                                                        End If
                                                    End If
                                                End If

                                            End If
                                            If ajout Then
                                                Select Case tbmemoParcRP(k).coll
                                                    Case "C"
                                                        ParcImpCom -= tbmemoParcRP(k).Revcadas
                                                    Case "D"
                                                        ParcImpDep -= tbmemoParcRP(k).Revcadas
                                                    Case "R"
                                                        ParcImpReg -= tbmemoParcRP(k).Revcadas
                                                    Case "TC"
                                                        ParcImpCom -= tbmemoParcRP(k).Revcadas
                                                        ParcImpDep -= tbmemoParcRP(k).Revcadas
                                                        ParcImpReg -= tbmemoParcRP(k).Revcadas
                                                End Select
                                            End If
                                            Compt2 += 1
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                Next
                ' No lot matched: the whole block from DebParc on, header included, is removed and
                ' nbparc goes back to just before it.
                If ctrbasetrv = False Then 'Then pas de lot trouvé sur cette parcelle

                    ReDim Preserve tbmemoParcRP(DebParc - 1)
                    DebParc -= 1
                    nbparc = DebParc
                Else
                    ' Keeps the header row, drops the parcel's other rows and adds a fresh row at
                    ' DebParc + 1, then writes the lot entries from there; e.g. DebParc 7 with
                    ' three entries fills rows 8 to 10 and nbparc ends at 10.
                    ReDim Preserve tbmemoParcRP(DebParc)
                    ReDim Preserve tbmemoParcRP(DebParc + 1)
                    nbparc = DebParc + 1
                    For j = 0 To UBound(ParcAvecNo)
                        ReDim Preserve tbmemoParcRP(nbparc)
                        InitTbMemo(nbparc)
                        tbmemoParcRP(nbparc).dnvoiri = ParcAvecNo(j).dnvoiri
                        tbmemoParcRP(nbparc).Adr = ParcAvecNo(j).Adr
                        tbmemoParcRP(nbparc).star = ParcAvecNo(j).star
                        tbmemoParcRP(nbparc).suf = ParcAvecNo(j).suf
                        tbmemoParcRP(nbparc).grssgr = ParcAvecNo(j).grssgr
                        tbmemoParcRP(nbparc).classe = ParcAvecNo(j).classe
                        tbmemoParcRP(nbparc).natcult = ParcAvecNo(j).natcult
                        tbmemoParcRP(nbparc).contenance = ParcAvecNo(j).contenance
                        tbmemoParcRP(nbparc).Revcadas = ParcAvecNo(j).Revcadas
                        tbmemoParcRP(nbparc).coll = ParcAvecNo(j).coll
                        tbmemoParcRP(nbparc).natexo = ParcAvecNo(j).natexo
                        tbmemoParcRP(nbparc).fracrcexo = ParcAvecNo(j).fracrcexo
                        tbmemoParcRP(nbparc).pourcexo = ParcAvecNo(j).pourcexo
                        If ParcAvecNo(j).jdatat <> "" Then
                            ' A lot date overwrites jdatat on the header row; the last entry that
                            ' has a date wins.
                            tbmemoParcRP(DebParc).jdatat = ParcAvecNo(j).jdatat
                        End If
                        nbparc = nbparc + 1
                    Next
                    nbparc -= 1
                End If
            End If

SuivCata:

            rst.MoveNext()
        Loop
        rst.Close()
        'totalisation exo
        ParcExoCom = Math.Round(RevParcImpos, MidpointRounding.AwayFromZero) - Math.Round(ParcImpCom, MidpointRounding.AwayFromZero)
        ParcExoDep = Math.Round(RevParcImpos, MidpointRounding.AwayFromZero) - Math.Round(ParcImpDep, MidpointRounding.AwayFromZero)
        ParcExoReg = Math.Round(RevParcImpos, MidpointRounding.AwayFromZero) - Math.Round(ParcImpReg, MidpointRounding.AwayFromZero)


    End Sub
#End Region
End Class
