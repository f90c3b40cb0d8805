' Builds owner sections of printed statements and resets the shared memo tables and the search
' form. EcrireProprioRP reads template lines from CADProp and writes them to an open file. Each
' line containing "##" is expanded once for every owner in tbmemoPropRP. Each other line is copied
' as is. It adds every written line to the caller's nbligne counter. The three Init routines blank
' one slot of tbmemoPropRP, tbmemoBatiRP or tbmemoParcRP so the slot can be refilled without
' keeping old values. ViderChampRech clears the search criteria, choosing extra fields by TypeCD.
Option Strict Off
Option Explicit On


Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FicDest is the file number given to PrintLine. nbligne is ByRef, so the caller's line count
    ''' rises by one for each line printed here.
    ''' </summary>
    Public Sub EcrireProprioRP(ByRef FicDest As Object, ByRef nbligne As Integer, ByRef Prop As String, ByRef Direction As String, ByRef TypeRP As Short)

        '-----------------------------------------------------------
        'GESTION D'UNE NOUVELLE FICHE DE RP
        ' ON ne change pas de ligne tant qu'il y a des propriétaires à enregistrer
        '-----------------------------------------------------------

        On Error Resume Next

        Dim I, J As Integer
        Dim L As String
        Dim NOM, Prenom As String


        ' Template lines are read in order, so the printed order follows CADProp exactly.
        For I = 0 To UBound(CADProp)

            ' InStr returns a position, and any non-zero position counts as True. So any line
            ' holding "##" is treated as an owner line, not only lines with the ##1## to ##6##
            ' markers.
            If InStr(CADProp(I).txtLigne, "##") Then

                ' One printed line per owner entry. With entries 0 to 2, one marker line gives
                ' three output lines and nbligne grows by three.
                For J = 0 To UBound(tbmemoPropRP)

                    ' L is reloaded from the template on each pass, because the previous owner's
                    ' replacements removed the markers.
                    L = CADProp(I).txtLigne

                    NOM = tbmemoPropRP(J).dnomus
                    Prenom = tbmemoPropRP(J).dprnus

                    ' TypeRP 0 (owners) fills every marker; 1 to 4 (third parties and the limited
                    ' statements) leave out the birth date and place.
                    Select Case TypeRP

                        ' If TypeRP matches neither Case, no replacement happens and the line is
                        ' printed with its markers still in it.
                        Case enumSelectionEtat.DA

                            L = Replace(L, "##1##", RenvoieVal(tbmemoPropRP(J).TypeDroit))
                            L = Replace(L, "##2##", RenvoieVal(tbmemoPropRP(J).DNUPER))

                            ' Both name parts present gives "NOM/Prenom". Both empty falls back to
                            ' Denom. With only one present, the slash form is still used: NOM "X"
                            ' and Prenom "" give RenvoieVal("X") & "/" & RenvoieVal("").
                            If NOM <> "" And Prenom <> "" Then

                                L = Replace(L, "##3##", RenvoieVal(NOM) & "/" & RenvoieVal(Prenom))
                            ElseIf NOM = "" And Prenom = "" Then
                                L = Replace(L, "##3##", RenvoieVal(tbmemoPropRP(J).Denom))

                            Else
                                L = Replace(L, "##3##", RenvoieVal(NOM) & "/" & RenvoieVal(Prenom))
                            End If

                            L = Replace(L, "##4##", RenvoieVal(tbmemoPropRP(J).DateNaiss))
                            L = Replace(L, "##5##", RenvoieVal(tbmemoPropRP(J).Adr))
                            L = Replace(L, "##6##", RenvoieVal(tbmemoPropRP(J).LieuNaiss))

                        Case enumSelectionEtat.FA, enumSelectionEtat.DPC, enumSelectionEtat.BA, enumSelectionEtat.FPC

                            L = Replace(L, "##1##", RenvoieVal(tbmemoPropRP(J).TypeDroit))
                            L = Replace(L, "##2##", RenvoieVal(tbmemoPropRP(J).DNUPER))

                            If NOM <> "" And Prenom <> "" Then

                                L = Replace(L, "##3##", RenvoieVal(NOM) & "/" & RenvoieVal(Prenom))
                            ElseIf NOM = "" And Prenom = "" Then
                                L = Replace(L, "##3##", RenvoieVal(tbmemoPropRP(J).Denom))

                            Else
                                L = Replace(L, "##3##", RenvoieVal(NOM) & "/" & RenvoieVal(Prenom))
                            End If

                            ' These markers are replaced with an empty string rather than left
                            ' alone, so no "##4##" or "##6##" text reaches the output.
                            L = Replace(L, "##4##", "")
                            L = Replace(L, "##5##", RenvoieVal(tbmemoPropRP(J).Adr))
                            L = Replace(L, "##6##", "")

                    End Select

                    PrintLine(FicDest, L)
                    nbligne = nbligne + 1

                Next J


            Else
                ' Lines without markers are printed once, whatever the number of owners.
                PrintLine(FicDest, CADProp(I).txtLigne)
                nbligne = nbligne + 1


            End If


        Next I

    End Sub

    'On initialise les champs des propriétaires
    Public Sub InitTbMemoProp(ByRef nbbat As Object)

        ' nbbat is an Object used as an index under late binding. If the index is out of range,
        ' each assignment fails and is skipped, so the slot is left unchanged.
        On Error Resume Next
        ' Every field of the owner slot is reset, including Nomlp and Qual, which EcrireProprioRP
        ' does not print. A reused slot therefore starts empty.
        tbmemoPropRP(nbbat).Adr = ""
        tbmemoPropRP(nbbat).DateNaiss = ""
        tbmemoPropRP(nbbat).Denom = ""
        tbmemoPropRP(nbbat).DNUPER = ""
        tbmemoPropRP(nbbat).LieuNaiss = ""
        tbmemoPropRP(nbbat).TypeDroit = ""
        tbmemoPropRP(nbbat).Nomlp = ""
        tbmemoPropRP(nbbat).Qual = ""
        tbmemoPropRP(nbbat).dnomus = ""
        tbmemoPropRP(nbbat).dprnus = ""

    End Sub

    'On initialise les champs des bâtis
    Public Sub InitTbMemoBat(ByRef nbbat As Object)

        On Error Resume Next
        tbmemoBatiRP(nbbat).Adr = ""
        tbmemoBatiRP(nbbat).af = ""
        tbmemoBatiRP(nbbat).categ = ""
        tbmemoBatiRP(nbbat).ccoeva = ""
        tbmemoBatiRP(nbbat).ccomlc = ""
        tbmemoBatiRP(nbbat).ccoriv = ""
        tbmemoBatiRP(nbbat).ccosec = ""
        tbmemoBatiRP(nbbat).cpart = ""
        tbmemoBatiRP(nbbat).Desc = ""
        tbmemoBatiRP(nbbat).dniv = ""
        tbmemoBatiRP(nbbat).dnubat = ""
        tbmemoBatiRP(nbbat).dnupla = ""
        tbmemoBatiRP(nbbat).dnvoiri = ""
        tbmemoBatiRP(nbbat).dpor = ""
        tbmemoBatiRP(nbbat).rcexba2 = ""
        tbmemoBatiRP(nbbat).fcexba2 = ""
        tbmemoBatiRP(nbbat).gnextl = ""
        tbmemoBatiRP(nbbat).invar = ""
        tbmemoBatiRP(nbbat).cleinvar = ""
        tbmemoBatiRP(nbbat).jandeb = ""
        tbmemoBatiRP(nbbat).janimp = ""
        tbmemoBatiRP(nbbat).jat = ""
        tbmemoBatiRP(nbbat).tom = ""
        tbmemoBatiRP(nbbat).coeftom = ""
        tbmemoBatiRP(nbbat).bateom = ""
        tbmemoBatiRP(nbbat).coll = ""
        tbmemoBatiRP(nbbat).pourexo = ""
        tbmemoBatiRP(nbbat).revenuCadas = ""
        tbmemoBatiRP(nbbat).star = ""
        tbmemoBatiRP(nbbat).ccortar = ""
        ' ReDim without Preserve throws away the previous building's lots and leaves one empty
        ' element at index 0.
        ReDim tbmemoBatiRP(nbbat).LotBati(0)


    End Sub

    'On initialise les champs des lots et parcelles
    Public Sub InitTbMemo(ByRef nbparc As Object)

        ' Unlike the two routines above, this one has no error handler. An out-of-range nbparc
        ' raises an error to the caller.
        tbmemoParcRP(nbparc).Adr = ""
        tbmemoParcRP(nbparc).anret = ""
        tbmemoParcRP(nbparc).ccoriv = ""
        tbmemoParcRP(nbparc).ccosec = ""
        tbmemoParcRP(nbparc).classe = ""
        tbmemoParcRP(nbparc).coll = ""
        tbmemoParcRP(nbparc).contenance = ""
        tbmemoParcRP(nbparc).dnupla = ""
        tbmemoParcRP(nbparc).dnvoiri = ""
        tbmemoParcRP(nbparc).fpdp = ""
        tbmemoParcRP(nbparc).fracrcexo = ""
        tbmemoParcRP(nbparc).grssgr = ""
        tbmemoParcRP(nbparc).jdatat = ""
        tbmemoParcRP(nbparc).natcult = ""
        tbmemoParcRP(nbparc).natexo = ""
        tbmemoParcRP(nbparc).parcprim = ""
        tbmemoParcRP(nbparc).pourcexo = ""
        tbmemoParcRP(nbparc).Revcadas = ""
        tbmemoParcRP(nbparc).star = ""
        tbmemoParcRP(nbparc).ccortar = ""
        tbmemoParcRP(nbparc).suf = ""
        tbmemoParcRP(nbparc).tc = ""
        ' Resets the lot list to a single element, dropping the lots kept for the previous parcel.
        ReDim tbmemoParcRP(nbparc).LotNBat(0)

        tbmemoParcRP(nbparc).RefLF = ""
        tbmemoParcRP(nbparc).dnupdl = ""
        tbmemoParcRP(nbparc).dnulot = ""
        tbmemoParcRP(nbparc).ccoprel = ""
        tbmemoParcRP(nbparc).ccosecl = ""
        tbmemoParcRP(nbparc).dnuplal = ""
        ' Afficher is the only field given a non-empty default, so a freshly reset entry starts as
        ' shown.
        tbmemoParcRP(nbparc).Afficher = True

    End Sub

    Private Sub ViderChampRech()
        On Error Resume Next

        ' The four extra search buttons are hidden first. Only the CAD branch below can make
        ' button 3 visible again.
        cmdRechPlus(0).Visible = False
        cmdRechPlus(1).Visible = False
        cmdRechPlus(2).Visible = False
        cmdRechPlus(3).Visible = False

        ' The parcel, owner, building, PDL and street criteria are cleared whatever TypeCD is. The
        ' Select below clears only the group for the current TypeCD, and any other value clears
        ' nothing more.
        ParcCCOPRE.Text = ""
        ParcCCORIV.Text = ""
        ParcCCOSEC.Text = ""
        ParcDNUPLA.Text = ""
        ParcDNUPRO.Text = ""

        PropDNOMLP.Text = ""
        PropDNUPER.Text = ""
        PropDNUPRO.Text = ""


        BatiCCOPRE.Text = ""
        BatiCCOSEC.Text = ""
        BatiDNUPLA.Text = ""
        BatiDNUPRO.Text = ""
        BatiInvar.Text = ""
        BatiInseeInvar.Text = ""

        PDLCCOPRE.Text = ""
        PDLCCOSEC.Text = ""
        PDLdnupdl.Text = ""
        PDLDNUPRO.Text = ""
        PDLDNUPLA.Text = ""

        voieCCORIV.Text = ""
        VoiePrefixe.Text = ""
        voieCCOVOI.Text = ""
        VoieLibelle.Text = ""
        Voiednvoiri.Text = ""
        Voiedindic.Text = ""

        Select Case TypeCD

            Case "TF"

                TFadrtaxation.Text = ""
                TFDebiteur.Text = ""
                TFdnupro.Text = ""
                TFnumfact.Text = ""
                TFdebmajic.Text = ""
                TFccdif.Text = ""
                TFccoriv.Text = ""
                TFcsect.Text = ""
                TFNumSPI.Text = ""
                TFnumimm.Text = ""
                TFbtq.Text = ""
                BOND.Text = ""
                HCNT.Text = ""

            Case "TH"

                THccdif.Text = ""
                THinvar.Text = ""
                THnumfact.Text = ""
                THRedevable.Text = ""
                THsect.Text = ""
                THnumfip.Text = ""
                THnumimm.Text = ""
                THbtq.Text = ""
                THccoriv.Text = ""
                THadresse.Text = ""
                THNumSPI.Text = ""
                ComboRegime.Text = ""
                ComboCodRol.Text = ""

            Case "TP"

                TPactivite.Text = ""
                TPcicb.Text = ""
                TPcontribuable.Text = ""
                TPfacture.Text = ""
                TPnaf.Text = ""
                TPsatp.Text = ""
                TPsiret.Text = ""
                TPnumimm.Text = ""
                TPbtq.Text = ""
                TPccoriv.Text = ""
                TPadrtaxation.Text = ""
                TPNic.Text = ""

            Case "PUB"

                PUBRedevable.Text = ""
                PUBprenom.Text = ""
                PUBbtq.Text = ""
                PUBCodVoie.Text = ""
                PUBCommune.Text = ""
                ' The street list is emptied as well as its text, so suggestions from the previous
                ' search do not stay in the dropdown.
                PUBLibVoie.Items.Clear()
                PUBLibVoie.Text = ""
                PUBNumVoie.Text = ""
                ComboVille.Text = ""

            Case "IR"
                IRRedevable.Text = ""
                IRbtq.Text = ""
                IRCodeVoie.Text = ""
                IRCommune.Text = ""
                IRLibVoie.Items.Clear()
                IRLibVoie.Text = ""
                IRNumVoie.Text = ""
                IRnsco.Text = ""
                IRCdi.Text = ""
                IRPrenom.Text = ""

            Case "CAD"
                ' The Stats button appears only when BdService is True and DestinataireCD is
                ' "SERVICE", or BdService is False and DestinataireCD is "COMMUNE". Otherwise it
                ' stays hidden from the reset above.
                If TypeCD = "CAD" And ((BdService And DestinataireCD = "SERVICE") Or (Not BdService And DestinataireCD = "COMMUNE")) Then
                    cmdRechPlus(3).Text = "Stats"
                    ToolTip1.SetToolTip(cmdRechPlus(3), "Fiches 6034/6035")
                    cmdRechPlus(3).Visible = True
                    ' The Tag carries the same "6034/6035" text as the tooltip, so whatever
                    ' handles the button can read it from the control.
                    cmdRechPlus(3).Tag = "6034/6035"
                End If
        End Select

    End Sub

End Class
