' Builds the Relevé de propriété for one property account. EditerVueRP collects the role numbers,
' the owners, the non-built parcels and the built premises into module-level arrays and running
' totals. CreerVueRP then turns that state into one or more HTML files from model lines, filling
' each line through RemplirLigneRP. The property comes from RechProp, and TypeRP decides which
' parcels and premises are read. Memo columns are decoded into record arrays whose values are
' matched by position to field names in TbNomChamps. When the premises lines reach 50000, an
' intermediate part is written and the user chooses whether to go on; the totals keep running
' across parts and only the last part prints them.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MDIDGI
	Inherits System.Windows.Forms.Form

#Region "Comptes rendus RP et cadastraux"

	' ------------------------------ EditerVueRP ------------------------------------
    Public Sub EditerVueRP(ByRef TypeRP As Short)

        ' TbParc holds the lots found by RecupLotParc, and TbIntParc holds the current run of
        ' entries sharing one parcel key. nn counts the lines of tbmemoBatiRP in the current part,
        ' and k numbers the parts. LotParc, Ch, MonoLot, LotParcAff and RPrApC are set from each
        ' premises' 10 record and decide where its amounts go.
        Dim Sql, SqlParc, SqlBati, CleInvariant, CcoSecNumPlan, DnuPlaNumPlan, NumPlan, CleInvar As String
        Dim TbParc(), TbIntParc() As typeLotRP
        ' OrdreApp carries two strings, a column and a LIKE pattern, handed to MajCritere together
        ' with a query that holds a ? in its WHERE clause.
        Dim OrdreApp(1), SqlLot, SqlTriLot As String
        Dim DnuPro, CcoDiR, Param, CcoSec, DnuPla, ChParcelle, ChBati, TriLot, Loyer48 As String
        Dim pp, i, nn, iiParc, kbat, iTypeProp, iTypeBat, idxp, ti As Integer
        Dim LotProp, FlagVoie, RPrApC, Ch, LotParc, LotParcAff, MonoLot, CcoEva As Boolean
        Dim rs, rsParc, rsBati, rsVoie, rsProp As DAO.Recordset
        Dim Adr, TypDom, LibUX As String
        Dim TbParcNumPdl() As typeLotRP
        Dim InvarTmp As String
        ' on initialise les variables pour le RP :
        On Error GoTo errInitVueRP
        ' numrolerp is cleared first so that, unless a role is chosen below, the premises loop
        ' keeps every row whatever its CCPPER.
        numrolerp = ""
        Cursor.Current = Windows.Forms.Cursors.WaitCursor
        lblInfo.Text = "Edition en cours"
        System.Windows.Forms.Application.DoEvents()
        InitFicheRPCAD(TypeRP)
        LotProp = False
        nn = 0
        ' Every total restarts at zero here and nowhere else in the method, so across intermediate
        ' parts the sums keep growing and the last part's footers show the whole property.
        RevBatiImpos = 0#
        RevParcImpos = 0#
        ParcContenance = 0#
        ParcExoCom = 0#
        ParcImpCom = 0#
        ParcExoDep = 0#
        ParcImpDep = 0#
        ParcExoReg = 0#
        ParcImpReg = 0#
        BatExoCom = 0#
        BatImpCom = 0#
        BatExoDep = 0#
        BatImpDep = 0#
        BatExoReg = 0#
        BatImpReg = 0#
        BatMajo = 0#
        ' The line arrays are used from index 1: slot 0 stays empty and UBound gives the line
        ' count, so 0 means there is nothing to print.
        ReDim tbmemoParcRP(0)
        ReDim tbmemoBatiRP(0)
        DnuPro = RechProp()
        ' Without a property number the method goes straight to errInitVueRP; BatiOuvert is still
        ' False there, so nothing is closed.
        If DnuPro = "" Then GoTo errInitVueRP
        'RECHERCHE DU NUMERO ROLE
        Dim propRole As New Collection
        ' Role numbers are gathered from three sources into propRole, each keyed by its own value
        ' so that a role appears only once.
        Sql = "Select distinct CCPPER From bati where dnupro = '" & Replace(DnuPro, "'", "''") & "'"
        rs = MsJet_ExecReq(cnn, Sql)
        ' From here until the handler is re-armed, a failing statement is skipped. Collection.Add
        ' raises an error on a duplicate key, so a role already collected is simply not added
        ' again.
        On Error Resume Next
        If Not (rs Is Nothing) Then
            Do While rs.EOF = False
                propRole.Add(rs.Fields(0).Value, rs.Fields(0).Value)

                rs.MoveNext()
            Loop
            rs.Close()
        End If
        Sql = "Select distinct CCPPER From Parcelle Where dnupro = '" & Replace(DnuPro, "'", "''") & "'"
        rs = MsJet_ExecReq(cnn, Sql)
        If Not (rs Is Nothing) Then
            Do While rs.EOF = False
                ' Parcel roles are read through LectEnreg.DORROREL_PrendreValeur and checked with
                ' Contains before being added. The two other sources rely on the skipped
                ' duplicate-key error instead.
                Dim valRole = LectEnreg.DORROREL_PrendreValeur(rs.Fields(0))
                If Not propRole.Contains(valRole) Then
                    propRole.Add(valRole, valRole)
                End If

                rs.MoveNext()
            Loop
            rs.Close()
        End If

        ' The third source is parcels linked to a pdl row whose memo holds the pattern dnupro{…}
        ' for this property. A parcel with a null ccopre matches the pdl row on ccosec and dnupla
        ' alone. Jet's LIKE uses * as its wildcard.
        Sql = "Select distinct CCPPER From Parcelle, pdl Where (parcelle.ccopre = pdl.ccopre or parcelle.ccopre is null) and parcelle.ccosec = pdl.ccosec and parcelle.dnupla = pdl.dnupla and pdl.memo like ""*dnupro{" & AnalyseChaine(DnuPro) & "}*"""
        rs = MsJet_ExecReq(cnn, Sql)
        If Not (rs Is Nothing) Then
            Do While rs.EOF = False
                propRole.Add(rs.Fields(0).Value, rs.Fields(0).Value)

                rs.MoveNext()
            Loop
            rs.Close()
        End If
        ' With several roles the user picks one in frmChoixRole. If suiteEditionRP is False after
        ' the dialog, the edition stops and the cursor is set back to the default.
        If propRole.Count > 1 Then
            ' The dialog is only hidden when closed, so the roles of the last statement go first.
            frmChoixRole.cmbRole.Items.Clear()
            For idxp = 0 To propRole.Count
                frmChoixRole.cmbRole.Items.Add(propRole(idxp))
            Next
            frmChoixRole.cmbRole.SelectedIndex = 0
            Cursor.Current = Windows.Forms.Cursors.Arrow
            frmChoixRole.ShowDialog()
            If suiteEditionRP = False Then
                Cursor.Current = Windows.Forms.Cursors.Default
                Exit Sub
            End If
        Else
            ' With exactly one role, that role becomes the filter. With none, propRole(1) fails,
            ' Resume Next skips the assignment and numrolerp stays empty, so no premises row is
            ' filtered out.
            numrolerp = propRole(1)
        End If
        Cursor.Current = Windows.Forms.Cursors.WaitCursor

        ' From here on, any error ends the edition through errInitVueRP.
        On Error GoTo errInitVueRP
        'REQUPETE PROPRIETAIRE
        Sql = "Select * from prop Where dnupro = '" & Replace(DnuPro, "'", "''") & "' Order by dnulp"
        ' Owners are read in dnulp order, so tbmemoPropRP(1) to tbmemoPropRP(pp) follow that
        ' order.
        rsProp = MsJet_ExecReq(cnn, Sql)
        pp = 0
        If rsProp.EOF = False Then
            ' ccodir is taken from the first owner row. Without any owner row, the last character
            ' of DptCD is used instead; for example, "123" gives "3".
            CcoDiR = rsProp.Fields("ccodir").Value
        Else
            CcoDiR = Microsoft.VisualBasic.Right(DptCD, 1)
        End If
        Do While rsProp.EOF = False
            pp = pp + 1
            ' ReDim Preserve grows the owner array by one slot per row and keeps earlier owners.
            ' InitTbMemoProp(pp) is called on the new slot before its fields are set.
            ReDim Preserve tbmemoPropRP(pp)
            InitTbMemoProp(pp)
            tbmemoPropRP(pp).DNUPER = rsProp.Fields("dnuper").Value
            Dim txtContenu As String = LectEnreg.DORROREL_PrendreValeur(rsProp.Fields("memo"))
            ' The memo is decoded into TbPropRP. ChercherDescription, called here with an empty
            ' txtContenu and "PROP", gives the TbNomChamps entry whose TbParam lists the field
            ' names. ChercherEnregPropRP gives the TbPropRP record whose tbVal holds the values,
            ' and the two are paired by the same index i.
            DORROREL_DecoderMemo(txtContenu, TbPropRP)
            txtContenu = ""
            Dim iChampMemoPROP As Integer = ChercherDescription(txtContenu, "PROP")
            txtContenu = ""
            Dim iEnregPrp As Integer = ChercherEnregPropRP(txtContenu)
            tbmemoPropRP(pp).Denom = rsProp.Fields("ddenom").Value
            ' A DBNull column becomes an empty string for dnomus, DPrnUs and dnomlp.
            Dim dnomus = Microsoft.VisualBasic.IIf(IsDBNull(rsProp.Fields("dnomus").Value), "", rsProp.Fields("dnomus").Value)
            tbmemoPropRP(pp).dnomus = dnomus
            tbmemoPropRP(pp).dprnus = Microsoft.VisualBasic.IIf(IsDBNull(rsProp.Fields("DPrnUs").Value), "", rsProp.Fields("DPrnUs").Value)
            tbmemoPropRP(pp).Nomlp = Microsoft.VisualBasic.IIf(IsDBNull(rsProp.Fields("dnomlp").Value), "", rsProp.Fields("dnomlp").Value)

            ' Names past the decoded record's last value are skipped by the bound check, so a
            ' short memo leaves the remaining owner fields as InitTbMemoProp set them.
            For i = 1 To UBound(TbNomChamps(iChampMemoPROP).TbParam, 1)
                If (i <= UBound(TbPropRP(iEnregPrp).tbVal, 1)) Then
                    Select Case TbNomChamps(iChampMemoPROP).TbParam(i)
                        Case ("ccodro")
                            tbmemoPropRP(pp).TypeDroit = RecupEquivListe(TbPropRP(iEnregPrp).tbVal(i), "PROPCCODRO" & TbPropRP(iEnregPrp).tbVal(i))
                        ' The ccodem label is appended to the ccodro label with a slash, so "X"
                        ' and "Y" give "X/Y"; an empty lookup adds nothing. This works only when
                        ' ccodro precedes ccodem in TbParam, because a later ccodro overwrites
                        ' TypeDroit.
                        Case ("ccodem")
                            Dim TypeDroit = RecupEquivListe(TbPropRP(iEnregPrp).tbVal(i), "PROPCCODEM" & TbPropRP(iEnregPrp).tbVal(i))
                            If TypeDroit <> "" Then
                                tbmemoPropRP(pp).TypeDroit = tbmemoPropRP(pp).TypeDroit & "/" & TypeDroit
                            End If
                        ' dforme matches a case with no statement, so its value is read and
                        ' ignored.
                        Case ("dforme")
                        Case ("dformjur")
                            ' The legal form goes in front of the name unless the name already
                            ' starts with it followed by a space. With form "X", the name "X Y"
                            ' stays "X Y", while the name "Y" becomes "X Y".
                            If TbPropRP(iEnregPrp).tbVal(i) <> "" Then
                                If InStr(tbmemoPropRP(pp).Denom, TbPropRP(iEnregPrp).tbVal(i) & " ") = 1 Then
                                    ' On ne concatène pas
                                Else
                                    tbmemoPropRP(pp).Denom = TbPropRP(iEnregPrp).tbVal(i) & " " & tbmemoPropRP(pp).Denom
                                End If
                            End If
                        Case ("dqualp")
                            If TbPropRP(iEnregPrp).tbVal(i) <> "" Then
                                tbmemoPropRP(pp).Qual = TbPropRP(iEnregPrp).tbVal(i)
                            End If
                        Case ("jdatnss")
                            If TbPropRP(iEnregPrp).tbVal(i) <> "" Then
                                tbmemoPropRP(pp).DateNaiss = "Né(e) le " & TbPropRP(iEnregPrp).tbVal(i)
                            End If
                        Case ("dldnss")
                            If TbPropRP(iEnregPrp).tbVal(i) <> "" Then
                                tbmemoPropRP(pp).LieuNaiss = "à " & TbPropRP(iEnregPrp).tbVal(i)
                            End If
                        Case ("gtyp4")
                            ' gtyp4 Code de présentation du nom en liste 
                            ' 1 Décédé 
                            ' 2 Modifié 
                            ' 3 Nouvel arrivant 
                            ' 8 Continu 
                            If TbPropRP(iEnregPrp).tbVal(i) = "1" Or TbPropRP(iEnregPrp).tbVal(i) = "3" Or TbPropRP(iEnregPrp).tbVal(i) = "2" Then
                                ' LotProp is set from gtyp4 but is not reset between owners, so an
                                ' owner record without gtyp4 keeps the previous owner's value. It
                                ' only changes how dlign4 is formatted.
                                LotProp = True
                            Else
                                LotProp = False
                            End If
                        Case ("dlign3")
                            ' dlign3 starts the address. dlign4 to dlign6 are appended after a gap
                            ' of HTML non-breaking spaces, and dlign4 goes through FormaterAdrProp
                            ' when LotProp is set.
                            tbmemoPropRP(pp).Adr = TbPropRP(iEnregPrp).tbVal(i)
                        Case ("dlign4")
                            If LotProp Then
                                tbmemoPropRP(pp).Adr = tbmemoPropRP(pp).Adr & " &nbsp;&nbsp;&nbsp;&nbsp;   " & FormaterAdrProp(TbPropRP(iEnregPrp).tbVal(i))
                            Else
                                tbmemoPropRP(pp).Adr = tbmemoPropRP(pp).Adr & " &nbsp;&nbsp;&nbsp;&nbsp;   " & TbPropRP(iEnregPrp).tbVal(i)
                            End If
                        Case ("dlign5")
                            tbmemoPropRP(pp).Adr = tbmemoPropRP(pp).Adr & " &nbsp;&nbsp;&nbsp;&nbsp;   " & TbPropRP(iEnregPrp).tbVal(i)
                        Case ("dlign6")
                            tbmemoPropRP(pp).Adr = tbmemoPropRP(pp).Adr & " &nbsp;&nbsp;&nbsp;&nbsp;   " & TbPropRP(iEnregPrp).tbVal(i)
                    End Select
                End If
                On Error GoTo errInitVueRP
            Next
            rsProp.MoveNext()
        Loop
        rsProp.Close()
        ' When the property number is Y99999 and no owner row exists, one owner line with a fixed
        ' name is added so the owner section is not empty.
        If (pp = 0 AndAlso DnuPro = "Y99999") Then
            ReDim Preserve tbmemoPropRP(pp + 1)
            InitTbMemoProp(pp + 1)
            tbmemoPropRP(pp + 1).Denom = "PROPRIETAIRE NON DESIGNE"
            tbmemoPropRP(pp + 1).dnomus = "PROPRIETAIRE NON DESIGNE"
            tbmemoPropRP(pp + 1).dprnus = ""
        End If
        'FIN PROPRIETAIRE
        iiParc = 0
        NumPlan = ""
        ' TypeRP decides the parcel query. DA and FA take every parcel of the property or whose
        ' memo names it, DPC and FPC restrict it to the selected parcel, and BA takes none.
        If (TypeRP = enumSelectionEtat.DA Or TypeRP = enumSelectionEtat.FA) Then
            Sql = "Select ccopre,ccosec, dnupla, dnvoiri, dindic, parcelle.memo, parcelle.ccoriv , parcelle.CCPPER, Voie.libelle, Voie.Typvoie , Voie.Memo, Parcelle.dnupro From Parcelle LEFT JOIN Voie ON parcelle.ccoriv = voie.ccoriv Where (dnupro = '" & Replace(DnuPro, "'", "''") & "' or ?) order by ccopre,ccosec, dnupla"
            ' MajCritere receives the memo column and the pattern *dnupro{…}* in OrdreApp for the
            ' ? placeholder of the WHERE clause.
            OrdreApp(0) = "'parcelle.memo'"
            OrdreApp(1) = "*dnupro{" & DnuPro & "}*"
            Sql = MajCritere(Sql, OrdreApp)

        ElseIf (TypeRP = enumSelectionEtat.DPC Or TypeRP = enumSelectionEtat.FPC) Then
            ' The selected parcel is the current row of entiteParc.lstEnreg. NumPlan, the section
            ' followed by the plan number ("AB" and "12" give "AB12"), is later passed to
            ' RecupLotParc to limit the lots.
            rsParc = entiteParc.lstEnreg
            If rsParc.EOF = True Then
                MsgBox("Pas de parcelle sélectionnée", MsgBoxStyle.Information, "VisuDGFiP")
                GoTo errInitVueRP
            End If
            CcoSecNumPlan = rsParc.Fields("ccosec").Value
            DnuPlaNumPlan = rsParc.Fields("dnupla").Value
            NumPlan = CcoSecNumPlan & DnuPlaNumPlan
            CleInvariant = rsParc.Fields("memo").Value
            ' dnupla is written without quotes, so the selected value must be numeric for Jet to
            ' parse the query.
            Sql = "Select ccopre,ccosec, dnupla, dnvoiri, dindic, parcelle.memo, parcelle.ccoriv , parcelle.CCPPER, Voie.libelle, Voie.Typvoie , Voie.Memo, Parcelle.dnupro From Parcelle LEFT JOIN Voie ON parcelle.ccoriv = voie.ccoriv Where (dnupro = '" & Replace(DnuPro, "'", "''") & "' or ?) and ccosec = '" & Replace(CcoSecNumPlan, "'", "''") & "' and dnupla = " & DnuPlaNumPlan & " order by ccopre,ccosec, dnupla"
            OrdreApp(0) = "'parcelle.memo'"
            OrdreApp(1) = "*dnupro{" & DnuPro & "}*"
            Sql = MajCritere(Sql, OrdreApp)
        ElseIf TypeRP = enumSelectionEtat.BA Then
            ' For a premises statement, the selected row of entiteBati.lstEnreg gives the invar
            ' used later to keep only that premises.
            rsBati = entiteBati.lstEnreg
            If rsBati.EOF = True Then
                MsgBox("Pas de local sélectionné", MsgBoxStyle.Information, "VisuDGFiP")
                GoTo errInitVueRP
            End If
            CleInvar = rsBati.Fields("invar").Value
            CleInvariant = rsBati.Fields("memo").Value
            ' 1 = 2 is always false, so this query returns no parcel for a premises statement
            ' while the same loading call below still runs.
            Sql = "Select * From Parcelle Where 1 = 2 and dnupro = '" & Replace(DnuPro, "'", "''") & "' "
        End If
        Dim TbParc1(0) As typeLotRP
        ' First pass over the chosen parcel query, with the False flag; TbParc1 receives what
        ' ChargerParcelleRP returns for it.
        ChargerParcelleRP(DnuPro, Sql, iiParc, False, TbParc1)

        Dim ParcelleAAfficher = False

        If UBound(TbParc1) > 0 Then

            ParcelleAAfficher = True
        End If

        ReDim TbParc(0)
        ReDim TbIntParc(0)
        'TbParc est le tableau de références parc.
        ' On récup. dans TbLot tous les lots de la propriété
        RecupLotParc(TbParc, DnuPro, NumPlan) ' Provisoire tant que TbParc n'est pas supprimé
        Dim iParc As Integer
        Dim iiIntParc As Integer
        iiIntParc = 0

        ' Whether anything will be printed is first decided by the lots found. Premises and parcel
        ' lines are added to this test after the premises loop.
        ParcelleAAfficher = UBound(TbParc) > 0

        ' SqlParc and SqlTriLot frame each per-parcel query. The middle part selects one parcel
        ' key plus, through genSelectOrEgal, the keys in the lot's LstParcPdl compared on
        ' ccopre&ccosec&dnupla.
        SqlParc = "Select ccopre, ccosec, dnupla, dnvoiri, dindic, parcelle.memo, parcelle.ccoriv , parcelle.CCPPER, libelle, Voie.TypVoie, Voie.Memo, Parcelle.dnupro From Parcelle LEFT JOIN Voie ON parcelle.ccoriv = voie.ccoriv Where "
        SqlTriLot = " order by ccopre,ccosec, dnupla"
        ' TbParc is walked in order, and consecutive entries with the same ccopre, ccosec and
        ' dnupla are gathered in TbIntParc. ChargerParcelleRP is called once per group. Example
        ' with keys A1, A1, B2: entries 1 and 2 fill TbIntParc(0) and TbIntParc(1). At entry 3,
        ' the last one, the key changes, so A1 is loaded with both entries; TbIntParc is then
        ' reset to B2 alone and B2 is loaded.
        For iParc = 1 To UBound(TbParc)
            Dim Question As String
            ' A single lot is loaded directly with its own key.
            If 1 = UBound(TbParc) Then
                ReDim Preserve TbIntParc(0)
                TbIntParc(iiIntParc) = TbParc(iParc)

                ' A parcel without ccopre is matched with "ccopre is null" rather than a
                ' comparison with an empty string.
                Question = " (" & IIf(TbIntParc(iiIntParc).ccopre = "", "ccopre is null ", "ccopre='" & Replace(TbIntParc(iiIntParc).ccopre, "'", "''") & "' ") & " And ccosec='" & Replace(TbIntParc(iiIntParc).ccosec, "'", "''") & "' " & " And dnupla=" & TbIntParc(iiIntParc).dnupla & ")"
                Sql = SqlParc & Question & genSelectOrEgal(TbIntParc(iiIntParc).LstParcPdl, "ccopre&ccosec&dnupla", ",") & SqlTriLot
                ChargerParcelleRP(DnuPro, Sql, iiParc, True, TbIntParc)
            Else
                If iParc >= 1 Then
                    ' On the last entry the pending group is flushed here, since no later
                    ' iteration will see a key change.
                    If iParc = UBound(TbParc) Then ' Derniere ligne
                        ' Appending "" turns a Nothing key part into an empty string before the
                        ' comparison.
                        If (TbParc(iParc).ccopre & "" = TbParc(iParc - 1).ccopre & "" And TbParc(iParc).ccosec & "" = TbParc(iParc - 1).ccosec & "" And TbParc(iParc).dnupla & "" = TbParc(iParc - 1).dnupla & "") Then
                            ReDim Preserve TbIntParc(iiIntParc)
                            TbIntParc(iiIntParc) = TbParc(iParc)
                            iiIntParc = iiIntParc + 1
                            Question = " (" & IIf(TbParc(iParc - 1).ccopre = "", "ccopre is null ", "ccopre='" & Replace(TbParc(iParc - 1).ccopre, "'", "''") & "' ") & " And ccosec='" & Replace(TbParc(iParc - 1).ccosec, "'", "''") & "' " & " And dnupla=" & TbParc(iParc - 1).dnupla & ")"
                            Sql = SqlParc & Question & genSelectOrEgal(TbParc(iParc).LstParcPdl, "ccopre&ccosec&dnupla", ",") & SqlTriLot
                            ChargerParcelleRP(DnuPro, Sql, iiParc, True, TbIntParc)
                        Else
                            Question = " (" & IIf(TbParc(iParc - 1).ccopre = "", "ccopre is null ", "ccopre='" & Replace(TbParc(iParc - 1).ccopre, "'", "''") & "' ") & " And ccosec='" & Replace(TbParc(iParc - 1).ccosec, "'", "''") & "' " & " And dnupla=" & TbParc(iParc - 1).dnupla & ")"
                            Sql = SqlParc & Question & genSelectOrEgal(TbParc(iParc - 1).LstParcPdl, "ccopre&ccosec&dnupla", ",") & SqlTriLot
                            ChargerParcelleRP(DnuPro, Sql, iiParc, True, TbIntParc)
                            ReDim TbIntParc(0)
                            iiIntParc = 0
                            TbIntParc(iiIntParc) = TbParc(iParc)
                            Question = " (" & IIf(TbParc(iParc).ccopre = "", "ccopre is null ", "ccopre='" & Replace(TbParc(iParc).ccopre, "'", "''") & "' ") & " And ccosec='" & Replace(TbParc(iParc).ccosec, "'", "''") & "' " & " And dnupla=" & TbParc(iParc).dnupla & ")"
                            Sql = SqlParc & Question & genSelectOrEgal(TbParc(iParc).LstParcPdl, "ccopre&ccosec&dnupla", ",") & SqlTriLot
                            ChargerParcelleRP(DnuPro, Sql, iiParc, True, TbIntParc)
                        End If
                    Else
                        ' Or iParc = 1 lets the first entry open a group. TbParc(0) is still read
                        ' by the comparison, because And and Or evaluate both sides; it exists
                        ' since TbParc was dimensioned from 0.
                        If (TbParc(iParc).ccopre & "" = TbParc(iParc - 1).ccopre & "" And TbParc(iParc).ccosec & "" = TbParc(iParc - 1).ccosec & "" And TbParc(iParc).dnupla & "" = TbParc(iParc - 1).dnupla & "") Or iParc = 1 Then
                            ReDim Preserve TbIntParc(iiIntParc)
                            TbIntParc(iiIntParc) = TbParc(iParc)
                            iiIntParc = iiIntParc + 1
                        Else 'Changement de lot
                            ' On a key change, the finished group is loaded with the previous
                            ' entry's key and TbIntParc restarts with the current entry.
                            Question = " (" & IIf(TbParc(iParc - 1).ccopre = "", "ccopre is null ", "ccopre='" & Replace(TbParc(iParc - 1).ccopre, "'", "''") & "' ") & " And ccosec='" & Replace(TbParc(iParc - 1).ccosec, "'", "''") & "' " & " And dnupla=" & TbParc(iParc - 1).dnupla & ")"
                            Sql = SqlParc & Question & genSelectOrEgal(TbParc(iParc - 1).LstParcPdl, "ccopre&ccosec&dnupla", ",") & SqlTriLot
                            ChargerParcelleRP(DnuPro, Sql, iiParc, True, TbIntParc)
                            ReDim Preserve TbIntParc(0)
                            iiIntParc = 0
                            TbIntParc(iiIntParc) = TbParc(iParc)
                            iiIntParc = iiIntParc + 1
                        End If
                    End If
                End If
            End If


        Next iParc

        ' Pas de parcelle sur les BI donc pas de risque d'erreur . . .
        Dim k As Integer = 1
        ' The premises query follows TypeRP: DA and FA take all premises of the property, DPC
        ' none, BA only the selected invar, and FPC those on the selected parcel. The ORDER BY, by
        ' location then dnubat, desc, dniv and dpor, is the order of the printed lines.
        If (TypeRP = enumSelectionEtat.DA Or TypeRP = enumSelectionEtat.FA) Then
            Sql = "Select * From Bati Where dnupro = '" & Replace(DnuPro, "'", "''") & "' order by ccopre,ccosec, dnupla, dnubat, bati.desc, dniv, dpor"
        ElseIf (TypeRP = enumSelectionEtat.DPC) Then
            Sql = "Select * From Bati Where dnupro = '" & Replace(DnuPro, "'", "''") & "' and 1 = 2 order by ccopre,ccosec, dnupla, dnubat, bati.desc, dniv, dpor"
        ElseIf (TypeRP = enumSelectionEtat.BA) Then
            Sql = "Select * From Bati Where dnupro = '" & Replace(DnuPro, "'", "''") & "' and invar = '" & Replace(CleInvar, "'", "''") & "' order by ccopre,ccosec, dnupla, dnubat, bati.desc, dniv, dpor"
        ElseIf (TypeRP = enumSelectionEtat.FPC) Then
            Sql = "Select * From Bati Where dnupro = '" & Replace(DnuPro, "'", "''") & "' and ccosec = '" & Replace(CcoSecNumPlan, "'", "''") & "' and dnupla = " & DnuPlaNumPlan & " order by ccopre,ccosec, dnupla, dnubat, bati.desc, dniv, dpor"
        End If

        Dim TbLot() As typeLotRP
        Dim BatiOuvert As Boolean
        rsBati = MsJet_ExecReq(cnn, Sql)
        ' BatiOuvert marks that rsBati now holds a recordset opened by this query. Before this
        ' point rsBati may be entiteBati.lstEnreg, which the handler then leaves open.
        BatiOuvert = True

        Do While rsBati.EOF = False
            ' When a role was chosen, premises of other roles jump straight to suivbat and add no
            ' line.
            If numrolerp <> "" Then
                If rsBati.Fields("CCPPER").Value <> numrolerp Then
                    GoTo suivbat
                End If
            End If
            ' TbLot is emptied for each premises, so lots are not carried over from the previous
            ' one.
            ReDim TbLot(0)
            ' Once the current part holds 50000 lines, CreerVueRP writes part k and asks whether
            ' to continue. On yes, the line array restarts and k grows. The test runs only before
            ' each premises, and one premises can add several lines (30 records, lots), so a part
            ' can end above 50000; for example, a part at 49999 that gains 4 lines is written with
            ' 50003.
            If nn >= 50000 Then
                CreerVueRP(DnuPro, CcoDiR, TypeRP, k, False)
                If suiteEditionRP = False Then
                    rsBati.Close()
                    Cursor.Current = Windows.Forms.Cursors.Default
                    Exit Sub
                Else
                    Cursor.Current = Windows.Forms.Cursors.WaitCursor
                End If
                nn = 0
                k = k + 1
                ReDim Preserve tbmemoBatiRP(0)
            End If
            nn = nn + 1
            ' Each premises opens a new line nn, and its location fields are copied from the row
            ' with nulls turned into empty strings.
            ReDim Preserve tbmemoBatiRP(nn)
            InitTbMemoBat(nn)
            ' When ccopre is present it prefixes the section with a space, so "012" and "AB" give
            ' "012 AB".
            tbmemoBatiRP(nn).ccosec = IIf(IsDBNull(rsBati.Fields("ccopre").Value), "", rsBati.Fields("ccopre").Value & " ") & rsBati.Fields("ccosec").Value
            tbmemoBatiRP(nn).dnupla = rsBati.Fields("dnupla").Value
            tbmemoBatiRP(nn).invar = rsBati.Fields("invar").Value
            tbmemoBatiRP(nn).ccoriv = rsBati.Fields("ccoriv").Value 'Code Voie issu du MAJ
            ' Street number and index are joined by a space and trimmed, so "12" with an empty
            ' index gives "12".
            tbmemoBatiRP(nn).dnvoiri = Trim(rsBati.Fields("dnvoiri").Value & " " & rsBati.Fields("dindic").Value)
            tbmemoBatiRP(nn).dnubat = IIf(IsDBNull(rsBati.Fields("dnubat").Value), "", rsBati.Fields("dnubat").Value)
            tbmemoBatiRP(nn).Desc = IIf(IsDBNull(rsBati.Fields("Desc").Value), "", rsBati.Fields("Desc").Value)
            ' A null level becomes "0", and VB6.Format pads to two digits, so 3 gives "03".
            tbmemoBatiRP(nn).dniv = VB6.Format(IIf(IsDBNull(rsBati.Fields("dniv").Value), "0", rsBati.Fields("dniv").Value), "00")
            tbmemoBatiRP(nn).dpor = IIf(IsDBNull(rsBati.Fields("dpor").Value), "", rsBati.Fields("dpor").Value)
            tbmemoBatiRP(nn).toprev = IIf(IsDBNull(rsBati.Fields("toprev").Value), "", rsBati.Fields("toprev").Value)
            ' Only premises flagged gpdl = "1" get lots through RecupLotBati; those lots are
            ' printed as extra lines after the premises' own lines.
            If rsBati.Fields("gpdl").Value.ToString = "1" Then
                RecupLotBati(TbLot, rsBati.Fields("invar").Value.ToString())
            End If
            '-----------------------------------------------------------------------------------
            ' A partir de cette partie, les variables de Bat prennent une
            ' amplitude imposante. . .
            '-----------------------------------------------------------------------------------
            ReDim tbmemoBati(1)
            ' The premises memo is decoded into TbBatRP, one entry per record with its CodeEnreg.
            ' The "00" record supplies cleinvar and the default street label.
            tbmemoBati(1) = rsBati.Fields("memo").Value
            DORROREL_DecoderMemo(tbmemoBati(1), TbBatRP)
            Dim iChampMemoBAT As Integer = ChercherDescription("00", "BATI")
            Dim iEnregBatRP = ChercherEnregBatRP("00")
            For i = 1 To UBound(TbNomChamps(iChampMemoBAT).TbParam, 1)
                Select Case TbNomChamps(iChampMemoBAT).TbParam(i)
                    Case ("cleinvar")
                        ' The check here is strict, so the value at the last index is not read,
                        ' and the field loop stops at the first name past it.
                        If i < UBound(TbBatRP(iEnregBatRP).tbVal, 1) Then
                            tbmemoBatiRP(nn).cleinvar = TbBatRP(iEnregBatRP).tbVal(i)
                        Else
                            Exit For
                        End If
                    Case ("dvoilib")
                        If i < UBound(TbBatRP(iEnregBatRP).tbVal, 1) Then
                            tbmemoBatiRP(nn).Adr = TbBatRP(iEnregBatRP).tbVal(i)
                        Else
                            Exit For
                        End If
                End Select
            Next
            ' A matching Voie row replaces the memo street label with the way type and label; a
            ' null type leaves a leading space. Without a match, the memo label stays.
            Sql = "Select * From Voie Where ccoriv = '" & Replace(tbmemoBatiRP(nn).ccoriv, "'", "''") & "'"
            rsVoie = MsJet_ExecReq(cnn, Sql)
            If rsVoie.EOF = False Then
                TypDom = ""
                TypDom = IIf(IsDBNull(rsVoie.Fields("typvoie").Value), "", rsVoie.Fields("typvoie").Value)
                tbmemoBatiRP(nn).Adr = TypDom & " " & rsVoie.Fields("libelle").Value
            End If
            rsVoie.Close()
            Dim p As Integer
            p = 0
            ' Records are visited in memo order. A 10 record resets the per-premises flags, fills
            ' the premises line and moves p onto the next record, while a 21 met directly opens an
            ' extra line. Either way, the rest of the body reads the record at p with the 21 field
            ' names and then looks at the records after it. p is moved inside the body and Next p
            ' continues from there, so consumed records are not visited again.
            For p = 0 To UBound(TbBatRP)
                If TbBatRP(p).CodeEnreg = "10" Or TbBatRP(p).CodeEnreg = "21" Then

                    If TbBatRP(p).CodeEnreg = "10" Then
                        ' These flags belong to one premises and are cleared before its 10 record
                        ' is read. RPrApC is not cleared here; it is set only by ccoeva.
                        LotParc = False : Ch = False : LotParcAff = False : MonoLot = False : Loyer48 = "" : TriLot = ""
                        Dim txtContenu As String = "10"
                        Dim iChampMemoBAT10 As Integer = ChercherDescription(txtContenu, "BATI")
                        For i = 1 To UBound(TbNomChamps(iChampMemoBAT10).TbParam, 1)

                            If i > UBound(TbBatRP(p).tbVal, 1) Then
                                Exit For
                            End If
                            Select Case TbNomChamps(iChampMemoBAT10).TbParam(i)
                                Case ("ccoeva")
                                    tbmemoBatiRP(nn).ccoeva = TbBatRP(p).tbVal(i)
                                    ' RPrApC is True only for ccoeva "A", in either letter case.
                                    ' It selects which of the two distributions of rcexba2 is used
                                    ' in the 30 records.
                                    If UCase(tbmemoBatiRP(nn).ccoeva) = "A" Then
                                        RPrApC = True
                                    Else
                                        RPrApC = False
                                    End If
                                Case ("cconlc")
                                    tbmemoBatiRP(nn).ccomlc = TbBatRP(p).tbVal(i)
                                    ' Only cconlc "DE" sets LotParc, which later makes the method
                                    ' look for a 60 record.
                                    If TbBatRP(p).tbVal(i) = "DE" Then
                                        LotParc = True
                                    Else
                                        LotParc = False
                                    End If

                                Case ("gimtom")
                                    ' A non-blank gimtom replaces tom and clears coeftom; gtauom
                                    ' and dcomrd overwrite them if they come later in the field
                                    ' order.
                                    If Trim(TbBatRP(p).tbVal(i)) <> "" Then
                                        tbmemoBatiRP(nn).tom = TbBatRP(p).tbVal(i)
                                        tbmemoBatiRP(nn).coeftom = ""
                                    End If
                                Case ("gtauom")
                                    tbmemoBatiRP(nn).tom = TbBatRP(p).tbVal(i)
                                Case ("dcomrd")
                                    tbmemoBatiRP(nn).coeftom = TbBatRP(p).tbVal(i)
                                Case ("dnatcg")
                                    ' dnatcg is kept in TriLot only to be tested for "CN" in
                                    ' jdatcgl, so it counts only when it precedes jdatcgl in the
                                    ' field order.
                                    TriLot = TbBatRP(p).tbVal(i)
                                Case ("jdatat")
                                    If TbBatRP(p).tbVal(i) <> "" Then
                                        ' The value is padded to eight digits, its last four are
                                        ' taken and 1 is added; with Option Strict Off, + adds the
                                        ' string as a number. For example, "1032015" becomes
                                        ' "01032015", then "2015", then 2016, stored as "2016".
                                        tbmemoBatiRP(nn).jat = Microsoft.VisualBasic.Right((Microsoft.VisualBasic.Mid(VB6.Format(TbBatRP(p).tbVal(i), "00000000"), 5)) + 1, 4)
                                    End If
                                Case ("jdatcgl")
                                    ' When jat is set, the last four digits of jdatcgl exceed it
                                    ' as text, and TriLot is "CN", jat becomes the last two digits
                                    ' of jdatcgl. Otherwise jat is cut to its last two characters.
                                    ' With jat "2016" and jdatcgl "01062017", "CN" gives "17" and
                                    ' an empty TriLot gives "16". Without jdatcgl, jat keeps four
                                    ' characters.
                                    If (tbmemoBatiRP(nn).jat <> "" And (Microsoft.VisualBasic.Mid(VB6.Format(TbBatRP(p).tbVal(i), "00000000"), 5) > tbmemoBatiRP(nn).jat) And TriLot = "CN") Then
                                        tbmemoBatiRP(nn).jat = Microsoft.VisualBasic.Mid(VB6.Format(TbBatRP(p).tbVal(i), "00000000"), 7)
                                    Else
                                        tbmemoBatiRP(nn).jat = Microsoft.VisualBasic.Right(tbmemoBatiRP(nn).jat, 2)
                                    End If
                                Case ("ccoplc")
                                    tbmemoBatiRP(nn).cpart = TbBatRP(p).tbVal(i)
                                Case ("cc48lc")
                                    ' When MonoLot and LotParcAff are both True, the first branch
                                    ' of the revenue placement in the 36 and 38 records is chosen.
                                    ' LotParcAff also puts the star prefix on the line's revenue.
                                    If TbBatRP(p).tbVal(i) <> "" Then
                                        MonoLot = True
                                    Else
                                        MonoLot = False
                                    End If
                                Case ("top48a")
                                    If TbBatRP(p).tbVal(i) = "1" Then
                                        LotParcAff = True
                                    Else
                                        LotParcAff = False
                                    End If
                                Case ("dloy48a")
                                    Loyer48 = TbBatRP(p).tbVal(i)
                                Case ("postel")
                                    ' Ch is set True only here and is cleared for each 10 record.
                                    ' When True, the 36/38 search is skipped and the revenue gets
                                    ' the "IP" prefix.
                                    If TbBatRP(p).tbVal(i) = "X" Then
                                        Ch = True
                                    End If
                                Case ("gnexcf")
                                    If TbBatRP(p).tbVal(i) <> "" Then
                                        ' gnexcf is copied to gnextl unless it is empty or one of
                                        ' the listed codes; a later 21 or 30 record may set gnextl
                                        ' again.
                                        If TbBatRP(p).tbVal(i) <> "A" And TbBatRP(p).tbVal(i) <> "B" And TbBatRP(p).tbVal(i) <> "C" And TbBatRP(p).tbVal(i) <> "1" And TbBatRP(p).tbVal(i) <> "2" And TbBatRP(p).tbVal(i) <> "3" And TbBatRP(p).tbVal(i) <> "4" And TbBatRP(p).tbVal(i) <> "W" And TbBatRP(p).tbVal(i) <> "E" And TbBatRP(p).tbVal(i) <> "F" Then
                                            tbmemoBatiRP(nn).gnextl = TbBatRP(p).tbVal(i)
                                        End If
                                    End If
                                Case ("toprev")
                                    tbmemoBatiRP(nn).toprev = TbBatRP(p).tbVal(i)
                            End Select
                        Next
                        ' Moves onto the record after the 10, which the code below reads with the
                        ' 21 field names.
                        p = p + 1
                    Else
                        ' A 21 met by the loop itself becomes a further line of the same premises,
                        ' added without copying its location fields.
                        nn = nn + 1
                        ReDim Preserve tbmemoBatiRP(nn)
                        InitTbMemoBat(nn)
                    End If
                    Dim IChampMemoBAT21 As Integer = ChercherDescription("21", "BATI")
                    If TbBatRP(p).CodeEnreg = "20" Then
                        p = p + 1
                    End If
                    ' On cherche la 15 pour s'acheminer vers les 60 ou 38
                    Dim TypeZone = ""
                    Dim Enreg15Present As Boolean = False
                    ' For cconlc "DE", cconad from the first 60 record after p replaces ccomlc on
                    ' the current line, and the search stops at that record.
                    If LotParc = True Then
                        For idxp = p + 1 To UBound(TbBatRP)
                            If TbBatRP(idxp).CodeEnreg = "60" Then
                                Dim ichampMemobat60 As Integer = ChercherDescription("60", "BATI")
                                For idxc As Integer = 1 To UBound(TbNomChamps(ichampMemobat60).TbParam, 1)
                                    If TbNomChamps(ichampMemobat60).TbParam(idxc) = "cconad" Then
                                        tbmemoBatiRP(nn).ccomlc = TbBatRP(idxp).tbVal(idxc)
                                        Enreg15Present = True
                                        Exit For
                                    End If
                                Next
                            End If
                            If Enreg15Present Then
                                Exit For
                            End If
                        Next
                    End If
                    ' The 21 fields fill star, ccortar, af and categ on the current line. A
                    ' non-empty ccocac overrides dcapec, and a non-empty gnextl overrides the
                    ' value from gnexcf.
                    For i = 1 To UBound(TbNomChamps(IChampMemoBAT21).TbParam, 1)
                        If i > UBound(TbBatRP(p).tbVal, 1) Then
                            Exit For
                        End If
                        Select Case TbNomChamps(IChampMemoBAT21).TbParam(i)
                            Case "ccostb"
                                tbmemoBatiRP(nn).star = TbBatRP(p).tbVal(i)
                            Case "ccortar"
                                tbmemoBatiRP(nn).ccortar = TbBatRP(p).tbVal(i)
                            Case "ccoaff"
                                tbmemoBatiRP(nn).af = TbBatRP(p).tbVal(i)
                            Case "dcapec"
                                tbmemoBatiRP(nn).categ = TbBatRP(p).tbVal(i)
                            Case "ccocac"
                                If TbBatRP(p).tbVal(i) <> "" Then
                                    tbmemoBatiRP(nn).categ = TbBatRP(p).tbVal(i)
                                End If
                            Case "gnextl" ' Code de nature de l'exon local
                                If TbBatRP(p).tbVal(i) <> "" Then
                                    tbmemoBatiRP(nn).gnextl = TbBatRP(p).tbVal(i)
                                End If
                            ' dvlpera matches a case with no statement, so it is not taken from
                            ' the 21 record.
                            Case "dvlpera" ' Revenu cadastral
                        End Select
                    Next
                    ' Without postel "X", the records after p are searched. A 36 gives the amounts
                    ' for BatImpCom and BatImpDep; when toprev is "1" the search goes on, and
                    ' bipevacom38 of the next 38 is used instead. The first 38 ends the search.
                    If Ch = False Then
                        CcoEva = True
                        For idxp = (p + 1) To UBound(TbBatRP)
                            If TbBatRP(idxp).CodeEnreg = "38" Then
                                Dim ichampMemobat38 As Integer = ChercherDescription("38", "BATI")
                                For idxc As Integer = 1 To UBound(TbNomChamps(ichampMemobat38).TbParam, 1)
                                    If idxc > UBound(TbBatRP(idxp).tbVal) Then
                                        Exit For
                                    End If
                                    Select Case TbNomChamps(ichampMemobat38).TbParam(idxc)
                                        Case "bipevacom38"
                                            ' CcoEva is True throughout this search and Ch is
                                            ' False, so the amount, or 0 when empty, is always
                                            ' added to BatImpCom. revenuCadas gets the value in
                                            ' every case except an empty value when ccoeva is "A"
                                            ' and MonoLot and LotParcAff are not both set.
                                            If (tbmemoBatiRP(nn).toprev = "1") Then 'frauduleuse
                                                If MonoLot = True And LotParcAff = True Then
                                                    ' The memo value is text. With Option Strict Off,
                                                    ' adding it to the Double total converts it, so
                                                    ' "1250" adds 1250; an empty value is replaced by 0
                                                    ' first.
                                                    tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                    If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                ElseIf CcoEva = True And RPrApC = False Then
                                                    tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                    If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                Else
                                                    If CcoEva = False Then
                                                        tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                        If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))

                                                    ElseIf CcoEva = True Then
                                                        If TbBatRP(idxp).tbVal(idxc) <> "" Then
                                                            tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                            If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                        Else
                                                            If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                        End If
                                                    End If
                                                End If
                                            End If

                                    End Select
                                Next
                                Exit For
                            ElseIf TbBatRP(idxp).CodeEnreg = "36" Then

                                Dim ichampMemo36 As Integer = ChercherDescription("36", "BATI")
                                For idxc As Integer = 1 To UBound(TbNomChamps(ichampMemo36).TbParam, 1)
                                    If idxc > UBound(TbBatRP(idxp).tbVal) Then
                                        Exit For
                                    End If
                                    Select Case TbNomChamps(ichampMemo36).TbParam(idxc)
                                        Case "vlbaicom"
                                        Case "bipevlacom"
                                            ' Same placement as for bipevacom38, applied only when
                                            ' toprev is not "1".
                                            If tbmemoBatiRP(nn).toprev <> "1" Then 'FRAUDU
                                                If MonoLot = True And LotParcAff = True Then
                                                    tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                    If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                ElseIf CcoEva = True And RPrApC = False Then
                                                    tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                    If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                Else
                                                    If CcoEva = False Then
                                                        tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                        If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))

                                                    ElseIf CcoEva = True Then
                                                        If TbBatRP(idxp).tbVal(idxc) <> "" Then
                                                            tbmemoBatiRP(nn).revenuCadas = IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                            If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                        Else
                                                            If Ch = False Then BatImpCom = BatImpCom + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        Case "vlbaiacom"
                                        Case "vlbaidep"
                                        Case "bipevladep"
                                            ' bipevladep is added to BatImpDep unless MonoLot and
                                            ' LotParcAff are both set, and an empty value adds 0;
                                            ' it never sets revenuCadas.
                                            If MonoLot = True And LotParcAff = True Then
                                            ElseIf CcoEva = True And RPrApC = False Then
                                                If Ch = False Then BatImpDep = BatImpDep + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                            Else
                                                If CcoEva = False Then

                                                ElseIf CcoEva = True Then
                                                    If TbBatRP(idxp).tbVal(idxc) <> "" Then
                                                        If Ch = False Then BatImpDep = BatImpDep + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                    Else
                                                        If Ch = False Then BatImpDep = BatImpDep + IIf(TbBatRP(idxp).tbVal(idxc) = "", 0, TbBatRP(idxp).tbVal(idxc))
                                                    End If
                                                End If

                                            End If
                                        Case "vlbaiadep"
                                        Case "vlbaiareg"
                                        Case "bateom"
                                            ' bateom is stored as text on the current line and is
                                            ' not added to any total.
                                            tbmemoBatiRP(nn).bateom = TbBatRP(idxp).tbVal(idxc)
                                    End Select
                                Next
                                ' A 36 ends the search unless toprev is "1", so for those premises
                                ' a later 38 supplies the revenue.
                                If tbmemoBatiRP(nn).toprev <> "1" Then
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                    Dim Cont As Boolean
                    Dim CptEnreg30 As Boolean
                    Cont = True
                    CptEnreg30 = True
                    ' 24 and 25 records after the 21 are skipped: p advances until the next record
                    ' is a 30 or a 36, and the p - 1 / p + 1 pair leaves p just before it. For
                    ' example, a 21 at 5, 24 at 6, 25 at 7 and 30 at 8 gives p = 7. A run with
                    ' neither after it reads past the upper bound and raises an error, handled by
                    ' errInitVueRP.
                    If TbBatRP(p + 1).CodeEnreg = "24" Or TbBatRP(p + 1).CodeEnreg = "25" Then
                        Do While (CptEnreg30)
                            If TbBatRP(p + 1).CodeEnreg = "30" Or TbBatRP(p + 1).CodeEnreg = "36" Then
                                CptEnreg30 = False
                                p = p - 1
                            End If
                            p = p + 1
                        Loop
                    End If
                    CptEnreg30 = True
                    ' Each consecutive 30 record is read into a line. The loop stops at the first
                    ' record that is not a 30 (after skipping 24 and 25) or at the end of the
                    ' array.
                    Do While (Cont)
                        If TbBatRP(p + 1).CodeEnreg = "30" Then
                            ' When the current line already has gnextl, from the 10, the 21 or an
                            ' earlier 30, this 30 goes on a new line; otherwise it completes the
                            ' current one.
                            If tbmemoBatiRP(nn).gnextl <> "" Then
                                nn = nn + 1
                                ReDim Preserve tbmemoBatiRP(nn)
                                InitTbMemoBat(nn)
                            End If
                            p = p + 1
                            Dim Enreg30 = ChercherDescription("30", "BATI")
                            For i = 1 To UBound(TbNomChamps(Enreg30).TbParam, 1)
                                If i > UBound(TbBatRP(p).tbVal, 1) Then
                                    Exit For
                                End If
                                Select Case TbNomChamps(Enreg30).TbParam(i)
                                    Case "ccolloc"
                                        tbmemoBatiRP(nn).coll = TbBatRP(p).tbVal(i)

                                    Case "gnextl"
                                        tbmemoBatiRP(nn).gnextl = TbBatRP(p).tbVal(i)
                                    Case "janimp"
                                        ' janimp and jandeb keep four characters from the third,
                                        ' so "002015" gives "2015".
                                        tbmemoBatiRP(nn).janimp = Microsoft.VisualBasic.Mid(TbBatRP(p).tbVal(i), 3, 4)
                                    Case "jandeb"
                                        tbmemoBatiRP(nn).jandeb = Microsoft.VisualBasic.Mid(TbBatRP(p).tbVal(i), 3, 4)
                                    Case "rcexba2"
                                        ' rcexba2 becomes 0 when empty. Until the handler is
                                        ' re-armed after the distribution, a failing statement is
                                        ' skipped, so a non-numeric amount leaves the totals
                                        ' unchanged.
                                        tbmemoBatiRP(nn).rcexba2 = IIf(TbBatRP(p).tbVal(i) = "", 0, TbBatRP(p).tbVal(i))
                                        On Error Resume Next
                                        ' The amount is spread by coll: "C" goes to BatExoCom
                                        ' unless gnextl is "MU", "GC" to BatExoCGRP, "D" to
                                        ' BatExoDep, "R" to BatExoReg, and "TC" to all four. For
                                        ' "C" and "TC" with toprev other than "1", it is also
                                        ' added to revenuCadas. When ccoeva is "A", "D" is also
                                        ' taken off BatImpDep; otherwise a "C" with toprev "1" is
                                        ' taken off BatImpCom.
                                        If RPrApC = True Then ' AC
                                            Select Case tbmemoBatiRP(nn).coll
                                                Case "C"
                                                    If tbmemoBatiRP(nn).gnextl <> "MU" Then
                                                        BatExoCom = BatExoCom + tbmemoBatiRP(nn).rcexba2
                                                    End If
                                                    If tbmemoBatiRP(nn).toprev <> "1" Then
                                                        If tbmemoBatiRP(nn).revenuCadas = "" Then
                                                            ' CInt turns the text into an integer, rounding any
                                                            ' decimals. An empty revenuCadas with rcexba2 "150"
                                                            ' gives 150, and an existing "200" plus "150" gives
                                                            ' 350.
                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).rcexba2)
                                                        Else
                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).revenuCadas) + tbmemoBatiRP(nn).rcexba2
                                                        End If

                                                    End If
                                                Case "GC"
                                                    BatExoCGRP = BatExoCGRP + tbmemoBatiRP(nn).rcexba2

                                                Case "D"
                                                    BatImpDep = BatImpDep - tbmemoBatiRP(nn).rcexba2
                                                    BatExoDep = BatExoDep + tbmemoBatiRP(nn).rcexba2
                                                Case "R"
                                                    BatExoReg = BatExoReg + tbmemoBatiRP(nn).rcexba2
                                                Case "TC"
                                                    If tbmemoBatiRP(nn).gnextl <> "MU" Then
                                                        BatExoCom = BatExoCom + tbmemoBatiRP(nn).rcexba2
                                                    End If
                                                    BatExoDep = BatExoDep + tbmemoBatiRP(nn).rcexba2
                                                    BatExoReg = BatExoReg + tbmemoBatiRP(nn).rcexba2
                                                    BatExoCGRP = BatExoCGRP + tbmemoBatiRP(nn).rcexba2
                                                    If tbmemoBatiRP(nn).toprev <> "1" Then
                                                        ' SI on est dans le frauduleux
                                                        If tbmemoBatiRP(nn).revenuCadas = "" Then

                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).rcexba2)
                                                        Else
                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).revenuCadas) + tbmemoBatiRP(nn).rcexba2
                                                        End If
                                                    End If
                                            End Select
                                        Else
                                            Select Case tbmemoBatiRP(nn).coll
                                                Case "C"
                                                    If tbmemoBatiRP(nn).gnextl <> "MU" Then
                                                        BatExoCom = BatExoCom + tbmemoBatiRP(nn).rcexba2
                                                    End If
                                                    If tbmemoBatiRP(nn).toprev <> "1" Then

                                                        If tbmemoBatiRP(nn).revenuCadas = "" Then
                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).rcexba2)
                                                        Else
                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).revenuCadas) + tbmemoBatiRP(nn).rcexba2
                                                        End If

                                                    ElseIf tbmemoBatiRP(nn).toprev = "1" Then
                                                        If tbmemoBatiRP(nn).revenuCadas = "" Then
                                                            BatImpCom = BatImpCom - tbmemoBatiRP(nn).rcexba2
                                                        Else
                                                            BatImpCom = BatImpCom - tbmemoBatiRP(nn).rcexba2
                                                        End If
                                                    End If
                                                Case "GC"
                                                    BatExoCGRP = BatExoCGRP + tbmemoBatiRP(nn).rcexba2

                                                Case "D"
                                                    BatExoDep = BatExoDep + tbmemoBatiRP(nn).rcexba2
                                                Case "R"
                                                    BatExoReg = BatExoReg + tbmemoBatiRP(nn).rcexba2
                                                Case "TC"
                                                    If tbmemoBatiRP(nn).gnextl <> "MU" Then
                                                        BatExoCom = BatExoCom + tbmemoBatiRP(nn).rcexba2
                                                    End If
                                                    BatExoDep = BatExoDep + tbmemoBatiRP(nn).rcexba2
                                                    BatExoReg = BatExoReg + tbmemoBatiRP(nn).rcexba2
                                                    BatExoCGRP = BatExoCGRP + tbmemoBatiRP(nn).rcexba2
                                                    ' Si on est en frauduleux
                                                    If tbmemoBatiRP(nn).toprev <> "1" Then
                                                        If tbmemoBatiRP(nn).revenuCadas = "" Then

                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).rcexba2)
                                                        Else
                                                            tbmemoBatiRP(nn).revenuCadas = CInt(tbmemoBatiRP(nn).revenuCadas) + tbmemoBatiRP(nn).rcexba2
                                                        End If
                                                    End If

                                            End Select
                                        End If

                                        On Error GoTo errInitVueRP
                                    Case "pexb"
                                        ' pexb becomes a percentage with a comma. When its first
                                        ' three characters equal 100 as a number, they form the
                                        ' whole part, so "10000" gives "100,00"; otherwise two
                                        ' characters do, so "02550" gives "02,55".
                                        If IsDBNull(TbBatRP(p).tbVal(i)) OrElse TbBatRP(p).tbVal(i) = "" Then
                                            tbmemoBatiRP(nn).pourexo = ""
                                        ElseIf Microsoft.VisualBasic.Mid(TbBatRP(p).tbVal(i), 1, 3) = 100 Then
                                            tbmemoBatiRP(nn).pourexo = Microsoft.VisualBasic.Mid(TbBatRP(p).tbVal(i), 1, 3) & "," & Microsoft.VisualBasic.Mid(TbBatRP(p).tbVal(i), 4, 2)
                                        Else
                                            tbmemoBatiRP(nn).pourexo = Microsoft.VisualBasic.Mid(TbBatRP(p).tbVal(i), 1, 2) & "," & Microsoft.VisualBasic.Mid(TbBatRP(p).tbVal(i), 3, 2)
                                        End If
                                End Select
                            Next

                            ' Les groupes financier ne sont pas saisis avec les tarifs MASSES
                            ' donc on les saisit séparemment 
                            If tbmemoBatiRP(nn).af = "B" Or tbmemoBatiRP(nn).af = "T" Then
                                ' For af "B" or "T", a line with an empty invar is merged into the
                                ' previous one when both match on ccoeva, ccomlc, af, gnextl,
                                ' coll, janimp and jandeb. Revenue and rcexba2 are summed and the
                                ' array shrinks by one. The star prefix is removed from the
                                ' previous revenue first so it parses. For example, a previous
                                ' "*…120" and a current "80" give 200, which the LotParcAff step
                                ' below marks again.
                                If nn > 1 Then
                                    If (tbmemoBatiRP(nn).invar = "" And tbmemoBatiRP(nn).ccoeva = tbmemoBatiRP(nn - 1).ccoeva) And tbmemoBatiRP(nn).ccomlc = tbmemoBatiRP(nn - 1).ccomlc And tbmemoBatiRP(nn).af = tbmemoBatiRP(nn - 1).af And tbmemoBatiRP(nn).gnextl = tbmemoBatiRP(nn - 1).gnextl And tbmemoBatiRP(nn).coll = tbmemoBatiRP(nn - 1).coll And tbmemoBatiRP(nn).janimp = tbmemoBatiRP(nn - 1).janimp And tbmemoBatiRP(nn).jandeb = tbmemoBatiRP(nn - 1).jandeb Then
                                        tbmemoBatiRP(nn - 1).revenuCadas = CDbl(IIf(tbmemoBatiRP(nn - 1).revenuCadas = "", 0, Replace(tbmemoBatiRP(nn - 1).revenuCadas, "*&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;", ""))) + CDbl(IIf(tbmemoBatiRP(nn).revenuCadas = "", 0, tbmemoBatiRP(nn).revenuCadas))
                                        tbmemoBatiRP(nn - 1).rcexba2 = CDbl(IIf(tbmemoBatiRP(nn - 1).rcexba2 = "", 0, tbmemoBatiRP(nn - 1).rcexba2)) + CDbl(IIf(tbmemoBatiRP(nn).rcexba2 = "", 0, tbmemoBatiRP(nn).rcexba2))
                                        ReDim Preserve tbmemoBatiRP(nn - 1)
                                        nn = nn - 1
                                    End If
                                End If
                            End If

                            If LotParcAff = True Then
                                If tbmemoBatiRP(nn).revenuCadas <> "" Then
                                    tbmemoBatiRP(nn).revenuCadas = "*&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & tbmemoBatiRP(nn).revenuCadas
                                End If
                            End If

                            If (p + 1 <= UBound(TbBatRP)) Then
                                CptEnreg30 = True
                                If TbBatRP(p + 1).CodeEnreg = "24" Or TbBatRP(p + 1).CodeEnreg = "25" Then
                                    Do While (CptEnreg30)
                                        If TbBatRP(p + 1).CodeEnreg = "30" Or TbBatRP(p + 1).CodeEnreg = "36" Then
                                            CptEnreg30 = False
                                            p = p - 1
                                        End If
                                        p = p + 1
                                    Loop
                                End If

                                ' When another 30 follows, a continuation line is opened with
                                ' empty location and amounts. ccoeva, af and ccomlc are copied
                                ' from the previous line so the B/T merge can compare them, and
                                ' LotBati is reset to an empty array.
                                If TbBatRP(p + 1).CodeEnreg = "30" Then
                                    nn = nn + 1
                                    ReDim Preserve tbmemoBatiRP(nn)
                                    tbmemoBatiRP(nn).ccosec = ""
                                    tbmemoBatiRP(nn).dnupla = ""
                                    tbmemoBatiRP(nn).Adr = ""
                                    tbmemoBatiRP(nn).ccoriv = ""
                                    tbmemoBatiRP(nn).star = ""
                                    tbmemoBatiRP(nn).ccoeva = tbmemoBatiRP(nn - 1).ccoeva
                                    tbmemoBatiRP(nn).af = tbmemoBatiRP(nn - 1).af
                                    tbmemoBatiRP(nn).ccomlc = tbmemoBatiRP(nn - 1).ccomlc
                                    tbmemoBatiRP(nn).categ = ""
                                    tbmemoBatiRP(nn).tom = ""
                                    tbmemoBatiRP(nn).coeftom = ""
                                    tbmemoBatiRP(nn).bateom = ""
                                    tbmemoBatiRP(nn).revenuCadas = ""
                                    ReDim tbmemoBatiRP(nn).LotBati(0)
                                Else
                                    Cont = False
                                End If
                            Else
                                Cont = False
                            End If
                        Else
                            ' With no 30 after the 21, the line is closed here with the same star
                            ' prefix, and with "IP" in front when postel was "X". The "IP" prefix
                            ' is added only on this path.
                            If LotParcAff = True Then
                                If tbmemoBatiRP(nn).revenuCadas <> "" Then
                                    tbmemoBatiRP(nn).revenuCadas = "*&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & tbmemoBatiRP(nn).revenuCadas
                                End If
                            End If
                            If Ch = True Then
                                If tbmemoBatiRP(nn).revenuCadas <> "" Then
                                    tbmemoBatiRP(nn).revenuCadas = "IP" & " &nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & tbmemoBatiRP(nn).revenuCadas
                                End If
                            End If
                            Cont = False
                        End If

                    Loop

                End If
            Next p
            ' Lots from RecupLotBati follow the premises as lines carrying only an address text:
            ' the plan number padded with "00#", the lot number, and numerator over denominator
            ' through Val. For example, NumPDL 5, lot 12, and "0000150" over "0010000" give "005 …
            ' LOT … 12 … 150 / 10000".
            For i = 1 To UBound(TbLot, 1)
                nn = nn + 1
                ReDim Preserve tbmemoBatiRP(nn)
                tbmemoBatiRP(nn).Adr = VB6.Format(TbLot(i).NumPDL, "00#") & "&nbsp;&nbsp;&nbsp; LOT &nbsp;&nbsp;&nbsp;&nbsp;" & TbLot(i).NumLot & "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Val(TbLot(i).Numerateur) & "&nbsp;/&nbsp;" & Val(TbLot(i).Denominateur)
            Next
' Rows of another role jump here and only move the recordset forward.
suivbat:
            rsBati.MoveNext()
        Loop

        rsBati.Close()
        BatiOuvert = False
        ' RevBatiImpos is computed once, at the end, from totals that ran over all parts.
        RevBatiImpos = BatImpCom + BatExoCom
        ' Something is printed if lots, premises lines or parcel lines exist. The final part is
        ' written with lastPart True, so the footers and the parcel section appear only once.
        ParcelleAAfficher = ParcelleAAfficher Or UBound(tbmemoBatiRP) > 0 Or UBound(tbmemoParcRP) > 0
        If ParcelleAAfficher = True Then
            CreerVueRP(DnuPro, CcoDiR, TypeRP, k, True)
        Else
            MsgBox("Edition du RP impossible : pas de bien rattaché.")
        End If
        Cursor.Current = Windows.Forms.Cursors.Arrow
        Exit Sub
        Resume Next

' Every error lands here and ends the statement with the cursor restored, any open premises
' recordset closed, and no message.
errInitVueRP:
        Cursor.Current = Windows.Forms.Cursors.Arrow
        If BatiOuvert AndAlso Not (rsBati Is Nothing) Then rsBati.Close()

    End Sub

#End Region

    ''' <summary>
    ''' Writes part k of the Relevé de propriété from the state that EditerVueRP fills; the last
    ''' part (lastPart) closes the statement.
    ''' </summary>
    Private Sub CreerVueRP(ByVal DnuPro As String, ByVal CcoDiR As String, ByVal TypeRP As Short, ByVal k As Integer, ByVal lastPart As Boolean)
        ' Any error goes to CreerVueRP_Err, which also stops further parts.
        On Error GoTo CreerVueRP_Err
        Dim NomDossier, NomFichier As String
        Dim IDFIC As Object
        Dim nbligne, i As Integer
        Dim Valeurs() As Object

        NomDossier = GetTempPath()
        ' Each part has its own file in the temporary folder (VueRP1.html, VueRP2.html and so on),
        ' and OpenMode.Output replaces a file of the same name left by an earlier edition.
        NomFichier = "VueRP" & k & ".html"
        ' FreeFile supplies a file number not in use, and IDFIC carries it through every PrintLine
        ' and FileClose.
        IDFIC = FreeFile()
        FileOpen(IDFIC, NomDossier & NomFichier, OpenMode.Output)

        'entete, référence et propriétaires
        PrintLine(IDFIC, CADEntete(0).txtLigne)
        EcrireTitreRP(IDFIC, nbligne, DnuPro, CcoDiR)
        EcrireProprioRP(IDFIC, nbligne, DnuPro, CcoDiR, TypeRP)

        'propriétés bâties : les valeurs suivent les colonnes de CADEnteteBati (les lots sont des
        'lignes de tbmemoBatiRP)
        EcrireEnteteBati(IDFIC, nbligne)
        ' Valeurs follows the order of the ##n## marks in CADBati(0): .jat fills ##1##, .ccosec
        ' ##2## and so on, up to .bateom as ##28##. Every line of the current part is printed,
        ' including continuation and lot lines.
        For i = 1 To UBound(tbmemoBatiRP)
            With tbmemoBatiRP(i)
                Valeurs = New Object() {.jat, .ccosec, .dnupla, .cpart, .dnvoiri, .Adr, .ccoriv, .dnubat, .Desc, .dniv, .dpor, .invar, .cleinvar, .star, .ccoeva, .af, .ccomlc, .categ, .revenuCadas, .coll, .gnextl, .janimp, .jandeb, .rcexba2, .pourexo, .tom, .coeftom, .bateom}
            End With
            PrintLine(IDFIC, RemplirLigneRP(CADBati(0).txtLigne, Valeurs))
        Next

        ' Only the last part prints the premises totals and the parcel section; by then the totals
        ' hold the sums over all parts.
        If lastPart Then
            'pied bâti avec les totaux (DA, FA)
            Valeurs = New Object() {BatExoCom, BatExoDep, BatExoReg, RevBatiImpos, BatImpCom, BatImpDep, BatImpReg}
            For i = 0 To UBound(CADPiedBati)
                PrintLine(IDFIC, RemplirLigneRP(CADPiedBati(i).txtLigne, Valeurs))
            Next

            'propriétés non bâties : les valeurs suivent les colonnes de CADEnteteNBat
            EcrireEnteteNBat(IDFIC, nbligne)
            For i = 1 To UBound(tbmemoParcRP)
                ' Parcel lines with Afficher False are not printed.
                If tbmemoParcRP(i).Afficher Then
                    With tbmemoParcRP(i)
                        Valeurs = New Object() {.jdatat, .ccosec, .dnupla, .dnvoiri, .Adr, .ccoriv, .parcprim, .fpdp, .star, .suf, .grssgr, .classe, .natcult, .contenance, .Revcadas, .coll, .natexo, .anret, .fracrcexo, .pourcexo, .tc, .RefLF}
                    End With
                    PrintLine(IDFIC, RemplirLigneRP(CADNBat(0).txtLigne, Valeurs))
                End If
            Next

            'pied non bâti avec les totaux (DA, FA)
            Valeurs = New Object() {ParcExoCom, ParcExoDep, ParcExoReg, RevParcImpos, ParcContenance, ParcImpCom, ParcImpDep, ParcImpReg, BatMajo}
            For i = 0 To UBound(CADPiedNBat)
                PrintLine(IDFIC, RemplirLigneRP(CADPiedNBat(i).txtLigne, Valeurs))
            Next
        Else
            ' Une partie intermédiaire ferme seulement la table des bâtis.
            PrintLine(IDFIC, CADPiedBati(0).txtLigne)
        End If
        ' The document end is written for both kinds of part.
        PrintLine(IDFIC, "</BODY></HTML>")
        FileClose(IDFIC)

        ' The file is opened for display before control returns to EditerVueRP and the next part
        ' is built.
        HTML_OuvreDoc(NomDossier, NomFichier, "")
        lblInfo.Text = ""
        ' Après une partie intermédiaire, l'utilisateur choisit d'éditer la suite ou d'arrêter.
        If Not lastPart Then
            ' The answer is kept in suiteEditionRP, which EditerVueRP checks right after the call;
            ' the last part leaves suiteEditionRP unchanged.
            suiteEditionRP = (MsgBox("Partie " & k & " du relevé de propriété éditée. Editer la suite ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "VisuDGFiP") = MsgBoxResult.Yes)
        End If
        Exit Sub

CreerVueRP_Err:
        ' An error also sets suiteEditionRP to False, so a failed intermediate part ends the
        ' edition. FileClose runs under Resume Next in case the file was never opened.
        suiteEditionRP = False
        On Error Resume Next : FileClose(IDFIC)
    End Sub

    ' Replaces each ##n## mark of a model line with the n-th value (##1## with Valeurs(0)).
    Private Function RemplirLigneRP(ByVal Ligne As String, ByVal Valeurs() As Object) As String
        ' Marks are replaced from ##1## upward, and ##1## does not match inside ##10## because the
        ' following character differs, so ten or more values do not collide. Each value goes
        ' through RenvoieVal first, and marks without a value are left as they are. For example,
        ' "<td>##1##</td><td>##2##</td>" with RenvoieVal giving "A" and "3" becomes
        ' "<td>A</td><td>3</td>".
        Dim j As Integer
        For j = 0 To UBound(Valeurs)
            Ligne = Replace(Ligne, "##" & j + 1 & "##", RenvoieVal(Valeurs(j)))
        Next
        Return Ligne
    End Function

End Class
