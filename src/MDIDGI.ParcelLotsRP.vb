' Reads co-ownership lots held by one owner account from the Pdl table and either merges them into
' matching entries of the shared tbmemoParcRP array or collects them in a Lots array. RecupLotParc
' queries Pdl rows whose memo carries the owner tag and decodes each memo into records. It builds
' a parcel list from code 20 records, reads lot fields from code 30 records, and uses
' RP_RecupRefLotDansStrucParc to find the tbmemoParcRP entry to update. DejaPresent scans
' tbmemoParcRP for entries on a lot's parcel and clears Afficher on exact lot duplicates.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prop is the owner account compared with dnupro. When parcLimiteBien is not empty, only Pdl
    ''' rows whose ccosec followed by dnupla equals it are kept.
    ''' </summary>
    Private Sub RecupLotParc(ByRef Lots() As typeLotRP, ByRef Prop As String, Optional ByRef parcLimiteBien As String = "")
        On Error GoTo RFail
        Dim Tbmemo() As TypeTbMemo
        Dim i As Object
        Dim ChaineSql As String
        Dim T(1) As String
        Dim Rs As DAO.Recordset
        Dim Memo As String
        Dim IndiceLot As Integer
        Dim NumPDL As String
        Dim NumLot As String
        Dim Numerateur As String
        Dim Denominateur As String
        Dim ccopre As String
        Dim ccosec As String
        Dim dnupla As String
        Dim NatureDroit As String
        Dim DatLot As String
        Dim CodeEnregPdl As Integer
        Dim CodeEnregPRO As Integer
        Dim NumParam As Integer
        Dim PresenceLotDejaDetecteSurUnParcours As Boolean
        Dim Proprio2 As String
        Dim NomPro As String

        ' T gives MajCritere the memo column and a pattern with * around the dnupro{Prop} tag for
        ' the ? in the query. Rows come grouped by parcel, then by dnupdl.
        ChaineSql = "Select * From Pdl Where ? order by ccopre, ccosec, dnupla, dnupdl "
        T(0) = "'memo'"
        T(1) = "*dnupro{" & Prop & "}*"

        Rs = BD_AccesMsJet.MsJet_ExecReq(cnn, BD_AccesMsJet.MajCritere(ChaineSql, T))

        ' IndiceLot is incremented before each write, so the first collected lot lands in Lots(1)
        ' and element 0 is not written here.
        IndiceLot = 0

        While Not Rs.EOF

            Memo = Rs.Fields("memo").Value

            'Recup de l'index des codes 20 et 30
            CodeEnregPdl = DORROREL_Util.ChercherDescription("20", "FPDL")
            CodeEnregPRO = DORROREL_Util.ChercherDescription("30", "FPDL")

            DORROREL_Util.DORROREL_DecoderMemo(Memo, Tbmemo)

            ' LstParc is rebuilt for each Pdl row, so a code 30 record only sees the code 20
            ' parcels decoded before it in the same memo.
            Dim LstParc As New Text.StringBuilder("")

            For i = 0 To UBound(Tbmemo)

                'Init
                NumPDL = ""
                NumLot = ""
                NatureDroit = ""
                Numerateur = ""
                Denominateur = ""
                Proprio2 = ""
                DatLot = ""

                If (Tbmemo(i).CodeEnreg = "20") Then

                    'Lstparc sera à renseigner avec toutes les parc du lot
                    For NumParam = 0 To UBound(TbNomChamps(CodeEnregPdl).TbParam)
                        Select Case TbNomChamps(CodeEnregPdl).TbParam(NumParam)
                            Case "ccoprea"
                                ' A comma is placed before each ccoprea value except the first, so
                                ' the list relies on ccoprea preceding ccoseca and dnuplaa. Two
                                ' records "", "AB", "0012" and "", "AC", "0005" give
                                ' "AB0012,AC0005".
                                If LstParc.Length > 0 Then LstParc.Append(",")
                                LstParc.Append(Tbmemo(i).tbVal(NumParam))

                            Case "ccoseca"
                                LstParc.Append(Tbmemo(i).tbVal(NumParam))

                            Case "dnuplaa"
                                LstParc.Append(Tbmemo(i).tbVal(NumParam))

                        End Select
                    Next

                ElseIf (Tbmemo(i).CodeEnreg = "30") Then

                    For NumParam = 0 To UBound(TbNomChamps(CodeEnregPRO).TbParam)
                        Select Case TbNomChamps(CodeEnregPRO).TbParam(NumParam)
                            Case "dnulot"
                                NumLot = Tbmemo(i).tbVal(NumParam)
                            Case "cconlo"
                                NatureDroit = Tbmemo(i).tbVal(NumParam)
                            Case "dnumql"
                                Numerateur = Tbmemo(i).tbVal(NumParam)
                            Case "ddenql"
                                Denominateur = Tbmemo(i).tbVal(NumParam)
                            Case "dnupro"
                                Proprio2 = Tbmemo(i).tbVal(NumParam)
                            Case "dcntlo"
                                NomPro = Tbmemo(i).tbVal(NumParam)
                            Case "datact"
                                DatLot = Tbmemo(i).tbVal(NumParam)
                                If DatLot <> "" Then
                                    ' The value is padded to eight digits, characters 5 to 8 are
                                    ' taken as a number, one is added, and the 3rd and 4th
                                    ' characters are kept. For example, "15032019" gives 2019,
                                    ' then 2020, then "20".
                                    DatLot = Mid(CDbl(Mid(VB6.Format(DatLot, "00000000"), 5, 4)) + 1, 3, 2)
                                End If
                        End Select
                    Next

                    PresenceLotDejaDetecteSurUnParcours = False

                    'test pour verifier si lot est de la bonne parcelle.
                    If Replace(Replace(Proprio2, "dnupro{", ""), "}", "") = Prop Then

                        If (NatureDroit = 2) Then
                        End If
                        ' NatureDroit is a string compared with numbers. Under Option Strict Off
                        ' it is converted first, and a non-numeric value (including empty) raises
                        ' an error that sends control to RFail.
                        If (NatureDroit = 1) Or (NatureDroit = 3) Then

                            If parcLimiteBien <> "" Then
                                ' With ccosec "AB" and dnupla "0012", the row is kept only when
                                ' parcLimiteBien is "AB0012".
                                PresenceLotDejaDetecteSurUnParcours = (Rs.Fields("ccosec").Value & Rs.Fields("dnupla").Value = parcLimiteBien)
                            Else
                                PresenceLotDejaDetecteSurUnParcours = True

                            End If

                            If PresenceLotDejaDetecteSurUnParcours = True Then

                                'Maj
                                ccopre = CStr(IIf(IsDBNull(Rs.Fields("ccopre").Value), "", Rs.Fields("ccopre").Value))
                                ccosec = Rs.Fields("ccosec").Value
                                dnupla = Rs.Fields("dnupla").Value
                                ' A matching entry must agree on prefix, section, plan, dnupdl and
                                ' lot number.
                                Dim IndPart As Integer = RP_RecupRefLotDansStrucParc(ccopre, ccosec, dnupla, _
                                                                                     CStr(IIf(IsDBNull(Rs.Fields("dnupdl").Value), "", Rs.Fields("dnupdl").Value)), NumLot)
                                If IndPart <> -1 Then
                                    ' When the entry already has address text, the lot line is
                                    ' appended after a <br> and dnvoiri gains a separator.
                                    ' Otherwise both fields start fresh. "00#" pads dnupdl "7" to
                                    ' "007", and Val turns "0000150" into 150.
                                    If tbmemoParcRP(IndPart).Adr <> "" Then
                                        If DatLot <> "" Then tbmemoParcRP(IndPart).jdatat = DatLot
                                        tbmemoParcRP(IndPart).dnvoiri = tbmemoParcRP(IndPart).dnvoiri & "<br>*****"
                                        tbmemoParcRP(IndPart).Adr = tbmemoParcRP(IndPart).Adr & "<br>" & VB6.Format(IIf(IsDBNull(Rs.Fields("dnupdl").Value), "", Rs.Fields("dnupdl").Value), "00#") & "&nbsp;&nbsp;&nbsp; LOT &nbsp;&nbsp;&nbsp;&nbsp;" & NumLot _
                                                                                        & "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Val(Numerateur) & "&nbsp;/&nbsp;" & Val(Denominateur)
                                    Else
                                        If DatLot <> "" Then tbmemoParcRP(IndPart).jdatat = DatLot
                                        tbmemoParcRP(IndPart).dnvoiri = "*****"
                                        tbmemoParcRP(IndPart).Adr = VB6.Format(IIf(IsDBNull(Rs.Fields("dnupdl").Value), "", Rs.Fields("dnupdl").Value), "00#") & "&nbsp;&nbsp;&nbsp; LOT &nbsp;&nbsp;&nbsp;&nbsp;" & NumLot _
                                                                    & "&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;&nbsp;" & Val(Numerateur) & "&nbsp;/&nbsp;" & Val(Denominateur)

                                    End If
                                Else

                                    ' Lots with no matching parcel entry are collected in Lots
                                    ' along with the parcel list built so far.
                                    IndiceLot += 1
                                    ReDim Preserve Lots(IndiceLot)
                                    Lots(IndiceLot).NumPDL = IIf(IsDBNull(Rs.Fields("dnupdl").Value), "", Rs.Fields("dnupdl").Value)
                                    Lots(IndiceLot).NumLot = NumLot
                                    Lots(IndiceLot).Numerateur = Numerateur
                                    Lots(IndiceLot).Denominateur = Denominateur
                                    Lots(IndiceLot).ccopre = IIf(IsDBNull(Rs.Fields("ccopre").Value), "", Rs.Fields("ccopre").Value)
                                    Lots(IndiceLot).ccosec = Rs.Fields("ccosec").Value
                                    Lots(IndiceLot).dnupla = Rs.Fields("dnupla").Value
                                    Lots(IndiceLot).DatLot = DatLot
                                    Lots(IndiceLot).LstParcPdl = LstParc.ToString()

                                End If
                            End If
                        End If
                    End If
                End If

            Next
            Rs.MoveNext()
        End While
        Rs.Close()
        Exit Sub
RFail:
        ' On any error the recordset is closed if it was opened, and Lots keeps whatever was
        ' collected before the failure.
        If Not Rs Is Nothing Then Rs.Close()
    End Sub

    ''' <summary>
    ''' Verifie si un lot est deja detecte pour ne pas le dupliquer.
    ''' </summary>
    Private Function DejaPresent(ByRef LotEnCours As typeLotRP, ByRef MaxParcours As Integer) As Boolean
        Dim i As Integer
        On Error GoTo RPb
        DejaPresent = False

        ' Only the first MaxParcours entries are checked, and the loop does not stop at a match.
        ' Every exact duplicate is hidden, and True is returned if any entry lies on the same
        ' parcel, even when its lot differs.
        For i = 0 To MaxParcours - 1
            If tbmemoParcRP(i).ccoprel = LotEnCours.ccopre And _
                tbmemoParcRP(i).ccosecl = LotEnCours.ccosec And _
                 tbmemoParcRP(i).dnuplal = LotEnCours.dnupla Then
                If tbmemoParcRP(i).dnupdl = LotEnCours.NumPDL And _
                    tbmemoParcRP(i).dnulot = LotEnCours.NumLot Then
                    tbmemoParcRP(i).Afficher = False
                End If
                DejaPresent = True
            End If
        Next
        Exit Function
RPb:
        ' After an error the function returns whatever DejaPresent held at that point.
        Exit Function
    End Function

    Private Function RP_RecupRefLotDansStrucParc(ByRef Pre As String, ByRef Sec As String, ByRef Pla As String, ByRef Pdl As String, ByRef Lot As String) As Integer
        Dim i As Integer
        On Error GoTo F
        RP_RecupRefLotDansStrucParc = -1
        ' Returns the index of the first matching entry, or -1. If tbmemoParcRP is empty or
        ' Nothing, UBound fails, control goes to F, and the preset -1 is kept.
        For i = 0 To UBound(tbmemoParcRP)
            If tbmemoParcRP(i).ccoprel = Pre And tbmemoParcRP(i).ccosecl = Sec And tbmemoParcRP(i).dnuplal = Pla _
                 And tbmemoParcRP(i).dnupdl = Pdl And tbmemoParcRP(i).dnulot = Lot Then
                Return i
            End If
        Next
        Exit Function
F:
    End Function

End Class
