' Loads TP contribution data from the entity held by MDIDGI into this form and then adjusts which
' fields stay filled, depending on the destination and service mode. On load, the form's texts are
' prepared once for each record code. PostTraitement must run after that: it selects the synthesis
' tab, loads rates and copies the memo array. It then fills the form for C1 and copies the P3 and
' P4 record values field by field into controls found by name. Tab changes and PostTraitement both
' end in the same destination-based blanking rules.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Class frmCotisTP
    Inherits System.Windows.Forms.Form

#Region "Declarations des variables"
#End Region

#Region "Initialisation du formulaire"
    Private Sub frmCotisTP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Each call uses the same form, file code "TP" and flags, and only the record code
        ' changes, giving one call each for P1 to P4, C1 and C2.
        Call MajCtrlTexte(Me, "TP", "P1", False, redimFait, False)
        Call MajCtrlTexte(Me, "TP", "P2", False, redimFait, False)
        Call MajCtrlTexte(Me, "TP", "P3", False, redimFait, False)
        Call MajCtrlTexte(Me, "TP", "P4", False, redimFait, False)
        Call MajCtrlTexte(Me, "TP", "C1", False, redimFait, False)
        Call MajCtrlTexte(Me, "TP", "C2", False, redimFait, False)
    End Sub
#End Region

#Region "Post traitement du formulaire"
    Public Sub PostTraitement()

        'Afficher que la syntheseCotis
        On Error Resume Next
        ' Writes the current tab index to the console as a trace before it is changed.
        Console.WriteLine(tbInfo.SelectedIndex)
        ' Tab pages are matched by their TabIndex, the same comparison that
        ' tbInfo_SelectedIndexChanged uses to choose the visible frame.
        tbInfo.SelectedIndex = TabSyntheseCotis.TabIndex

        'Afficher les données
        Dim tbMemo() As TypeTbMemo
        Dim indTab As Short
        Dim indMemo As Integer
        Dim i As Integer
        Dim ctrl As Control
        Dim formatCtrl As String
        Dim natureCtrl As String
        'Charger les taux TP
        Call ChargerTauxTP(Me)

        'Copier entite
        tbMemo = VB6.CopyArray(MDIDGI.entiteTPCotis.memo)
        ' The C1 description index drives ChargerForm over the whole copied memo.
        indTab = ChercherDescription("C1", "TP")
        Call ChargerForm(indTab, False, Me, tbMemo, Nothing)

        ' Any error while locating P3 skips the whole P3 block and jumps to the P4 block.
        On Error GoTo L0
        indTab = ChercherDescription("P3", "TP")
        indMemo = 0
        ' The loop keeps the last matching record, and with no P3 record indMemo stays 0. For
        ' example, codes C1, P3, P4 give indMemo = 1.
        For i = 0 To UBound(tbMemo)
            If tbMemo(i).CodeEnreg = "P3" Then
                indMemo = i
            End If
        Next

        'Charger les zones
        On Error Resume Next

        ' The i-th name, format and nature in the description line up with the i-th value in
        ' tbVal, and errors on a field are ignored so the loop moves on to the next one.
        For i = 0 To UBound(TbNomChamps(indTab).TbParam)
            ' Reset so that a failed lookup cannot leave the previous field's control in ctrl.
            ctrl = Nothing
            ctrl = FindControl(Me, TbNomChamps(indTab).TbParam(i))
            formatCtrl = TbFormatChamps(indTab).TbParam(i)
            natureCtrl = TbNatureChamps(indTab).TbParam(i)
            Call ChargerTypeCtrl(ctrl, tbMemo(indMemo).tbVal(i), natureCtrl, formatCtrl, TbNomChamps(indTab).CodeEnreg, TbNomChamps(indTab).CodeFic)
        Next

L0:     'charger le tableau 2 
        ' Clears the error state left by a jump from the P3 block, so the new handler at L1 can
        ' trap errors again.
        On Error GoTo -1
        On Error GoTo L1
        ' Same lookup and field mapping as for P3, applied to the P4 record, and failures here go
        ' to L1.
        indTab = ChercherDescription("P4", "TP")
        indMemo = 0
        For i = 0 To UBound(tbMemo)
            If tbMemo(i).CodeEnreg = "P4" Then
                indMemo = i
            End If
        Next
        'Charger les zones
        On Error Resume Next

        For i = 0 To UBound(TbNomChamps(indTab).TbParam)
            ctrl = Nothing
            ctrl = FindControl(Me, TbNomChamps(indTab).TbParam(i))
            formatCtrl = TbFormatChamps(indTab).TbParam(i)
            natureCtrl = TbNatureChamps(indTab).TbParam(i)
            Call ChargerTypeCtrl(ctrl, tbMemo(indMemo).tbVal(i), natureCtrl, formatCtrl, TbNomChamps(indTab).CodeEnreg, TbNomChamps(indTab).CodeFic)
        Next

' L1 is reached either after the P4 fields are loaded or when the P4 block fails.
L1:     'Mnchpap2 et mntpnchf1p2 à blanc si on n'a pas martinique et guyanne
        If mnchdp1.Text = "" Then
            mnchpap2.Text = ""
            mnchf1p2.Text = ""
        End If

        Call tbInfo_ClickEvent(tbInfo, New System.EventArgs())
        ' on nulifie la valeur "vide" si on est en service

        If BdService = True Then
            'Nombre payé
            If bn10aap2.Text = "" Then bn10aap2.Text = "0"

            'Nombre total
            If bn10aap3.Text = "" Then bn10aap3.Text = "0"

            'Total de contrôle du tableau 2
            If mntpif.Text = "" Then
                ' In service mode each of these fields is set to "0" only when empty, and any
                ' value already loaded is kept.
                mntpif.Text = "0"
            End If

            'Formes juridiques et statuts fiscaux
            If bn10n.Text = "" Then
                bn10n.Text = "0"
            End If

            'Loyers
            If motpc9.Text = "" Then
                motpc9.Text = "0"
            End If

            'Revenu net
            If mntpct.Text = "" Then
                mntpct.Text = "0"
            End If

            'Loyers occupés par le président
            If motpp9.Text = "" Then
                motpp9.Text = "0"
            End If

            'Déclaration provisionnelle
            If bn02n.Text = "" Then
                bn02n.Text = "0"
            End If
        End If

        'Activer les cadres selon les blocs CFE et TP

        If bn10abc1.Text = "" Then
            ' bx001b is blanked when bn10abc1 is empty, and the next line does the same for bx001c
            ' when mttppl is empty.
            bx001b.Text = ""

        End If
        If mttppl.Text = "" Then bx001c.Text = ""
        ' Runs after all values have been set, so GestionTPCFE works on the final field texts.
        Call GestionTPCFE(Me)
        On Error Resume Next
    End Sub
#End Region

#Region "Affichage et Masquage des controles selon l'onglet selectionne"
    ''' <summary>
    ''' Public entry that lets other code, such as PostTraitement, rerun the tab logic without a
    ''' real tab event.
    ''' </summary>
    Public Sub tbInfo_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Call tbInfo_SelectedIndexChanged(eventSender, eventArgs)
    End Sub
    Private Sub tbInfo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbInfo.SelectedIndexChanged
        ' Both frames are hidden first, so an index that matches neither tab leaves both hidden.
        frmCotisationsCFE.Visible = False
        frmSynthCotis.Visible = False
        Select Case tbInfo.SelectedIndex

            Case Is = TabSyntheseCotis.TabIndex
                frmSynthCotis.Visible = True
                frmCotisationsCFE.Visible = False

            Case Is = TabCotisCFETCCITCMA.TabIndex
                frmCotisationsCFE.Visible = True
                frmSynthCotis.Visible = False

        End Select
        ' The blanking rules run on every tab switch, so a cleared field is blanked again each
        ' time the tab changes.
        Call privGestionTPCFE()
    End Sub
    Public Sub privGestionTPCFE()
        ' The totals frame is hidden for every destination except SERVICE and is never shown again
        ' here.
        If DestinataireCD <> "SERVICE" Then
            cadre_totaux.Visible = False
        End If
        Dim i As Integer
        Dim nomCtrl As String

        ' DEPARTEMENT, REGION and AUTRE share this common blanking list, and narrower rules follow
        ' below.
        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" _
            Or DestinataireCD = "AUTRE" Then
            motp30.Text = ""
            motp31.Text = ""
            motp32.Text = ""
            motp35.Text = ""
            motp45.Text = ""
            motp50.Text = ""
            mntpxm.Text = ""
            mntpxi.Text = ""
            mocnlt.Text = ""
            mocnls.Text = ""
            mocnlg.Text = ""
            mocnle.Text = ""
            mocule.Text = ""
            mntpxl.Text = ""
            mctpav.Text = ""
            motp39.Text = ""
            mntpfg.Text = ""
            motpct.Text = ""
            mctpbm.Text = ""
            mntpx.Text = ""
            motpx.Text = ""
            mnchdp1.Text = ""
            mochcm.Text = ""
            mnchpap2.Text = ""
            mnchf1p2.Text = ""
            motp37.Text = ""
            mnchfm.Text = ""
            motp42.Text = ""
            motp38.Text = ""
            mnchfi.Text = ""
            motp41.Text = ""
            bn10n.Text = ""
            motpc9.Text = ""
            motpp9.Text = ""
            mochlm.Text = ""
            mntplm.Text = ""
            mntpli.Text = ""
            mnchli.Text = ""
            bn10acp4.Text = ""
            ' motp55 keeps its value only for REGION.
            If DestinataireCD <> "REGION" Then motp55.Text = ""
            If DestinataireCD <> "DEPARTEMENT" Then
                On Error Resume Next
                ' Controls are named by prefix plus number, cotpsr1 through cotpsr19 and so on,
                ' and a name that cannot be resolved is skipped.
                For i = 1 To 19
                    nomCtrl = "cotpsr" & i
                    FindControl(Me, nomCtrl).Text = ""
                    nomCtrl = "qurpsr" & i
                    FindControl(Me, nomCtrl).Text = ""
                    nomCtrl = "qutpsr" & i
                    FindControl(Me, nomCtrl).Text = ""
                    nomCtrl = "mntpsj" & i
                    FindControl(Me, nomCtrl).Text = ""
                Next i
                ' Restores normal error handling so that later failures are raised.
                On Error GoTo 0
                bn10a.Text = ""
                nbtpsn.Text = ""
                bn10aap3.Text = ""
                mntpmr.Text = ""
                bn10aep4.Text = ""
                bn10aap2.Text = ""
                bn10aap3.Text = ""
                'Conditions pour le tableau 6
                bn10ab.Text = ""
            Else
                If DestinataireCD = "DEPARTEMENT" Then
                End If
            End If

            ' For AUTRE these fields were already blanked above, so in practice this adds REGION.
            If DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
                bn10aap2.Text = ""
                bn10aap3.Text = ""
            End If
            ' Inside this branch, DEPARTEMENT and AUTRE blank the seven nbsn0 and mntpm pairs, for
            ' example nbsn01 and mntpm1.
            If DestinataireCD <> "REGION" Then
                On Error Resume Next
                For i = 1 To 7
                    nomCtrl = "nbsn0" & i
                    FindControl(Me, nomCtrl).Text = ""
                    nomCtrl = "mntpm" & i
                    FindControl(Me, nomCtrl).Text = ""
                Next i
                On Error GoTo 0
                mntpmr.Text = ""
                mntpmr.Text = ""
                If DestinataireCD = "DEPARTEMENT" Then
                End If
                bn10ab.Text = ""
            End If

        ElseIf DestinataireCD = "COMMUNE" Or DestinataireCD = "CGRP" Then
            ' COMMUNE and CGRP blank only the seven nbsn0 and mntpm pairs, mntpmr and motp55.
            On Error Resume Next
            For i = 1 To 7
                nomCtrl = "nbsn0" & i
                FindControl(Me, nomCtrl).Text = ""
                nomCtrl = "mntpm" & i
                FindControl(Me, nomCtrl).Text = ""
            Next i
            On Error GoTo 0
            mntpmr.Text = ""
            motp55.Text = ""       'taux glob mayotte
        End If
        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "AUTRE" _
            Or DestinataireCD = "REGION" Then
            ' DEPARTEMENT and AUTRE always blank cnex01 and cnex02, while REGION blanks them only
            ' when mntpxtif is empty.
            If DestinataireCD <> "REGION" Then
                cnex01.Text = ""
                cnex02.Text = ""
            Else
                If mntpxtif.Text = "" Then
                    cnex01.Text = ""
                    cnex02.Text = ""
                End If
            End If
            ' cnexcc and cnexcm are blanked for all three destinations.
            cnexcc.Text = ""
            cnexcm.Text = ""

        End If

    End Sub
#End Region

#Region "Autres fonctions"
    ''' <summary>
    ''' Searches a copy of MDIDGI.entiteTHCommune.memo for the first record whose CodeEnreg equals
    ''' Cenr and returns its index, or -1 if none matches or any error occurs. For example, codes A,
    ''' B, B with Cenr "B" give 1.
    ''' </summary>
    Private Function ChercherTbEntite(ByRef Cenr As String) _
    As Short
        Dim indML As Short
        Dim trouve As Boolean
        Dim tbMemo() As TypeTbMemo
        On Error GoTo Fin
        tbMemo = VB6.CopyArray(MDIDGI.entiteTHCommune.memo)
        trouve = False
        For indML = 0 To UBound(tbMemo)
            If tbMemo(indML).CodeEnreg = Cenr Then
                trouve = True
                Exit For
            End If
        Next
        ' The flag is needed because indML ends at UBound + 1 when the loop runs to completion.
        If trouve = True Then
            ChercherTbEntite = indML
        Else
            ChercherTbEntite = -1
        End If
        Exit Function
' Any failure, such as an unallocated memo array, returns -1.
Fin:
        ChercherTbEntite = -1

    End Function
#End Region

End Class
