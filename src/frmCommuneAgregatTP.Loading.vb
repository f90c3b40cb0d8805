' Shows TP and CFE aggregates for a commune on tab pages that come in pairs, each page's Tag
' holding one record code. Load prepares the controls for codes A1 to A9. PostTraitement loads
' several code pairs from the current aggregate record's decoded memo and removes optional tab
' pairs depending on cicuz. It then runs the tab click handler, which loads the pair for the
' selected tab and the A1 commune record, then blanks fields by recipient type. The removed*Done
' flags, reset on Load, make sure each optional pair is removed only once per form instance.
Partial Friend Class frmCommuneAgregatTP
    Inherits System.Windows.Forms.Form

    Public WithEvents _Label1_85 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label

    ''' <summary>
    ''' Prepares the controls for all nine codes with the fourth argument False, while
    ''' ChargerCommuneAgregatsTP later passes True for just the two codes it loads.
    ''' </summary>
    Private Sub frmCommuneAgregatTP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Mantis #0000246
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A1", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A2", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A3", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A4", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A5", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A6", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A7", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A8", False, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", "A9", False, redimFait, False)

        ' These flags are set by PostTraitement once it removes a tab pair, so calling it again
        ' does not try to remove the same pages twice.
        removedODone = False
        removedZDone = False
        removedHDone = False

    End Sub

    'Post traitement appelé lors de la création d'une nouvelle fiche
    Public Sub PostTraitement()

        ' Selecting the first page makes the later direct call to tbInfo_ClickEvent take the even
        ' branch and load the Tags of pages 0 and 1.
        Me.tbInfo.SelectedIndex = 0
        Me.libcom.BackColor = lblTitre.BackColor
        Me.nrtp.BackColor = lblTitre.BackColor
        Me.libcom.Text = MDIDGI.ComboVille.Text
        ' From here on a runtime error skips the failing statement, so a failed load or an already
        ' removed page does not stop the remaining setup.
        On Error Resume Next
        ChargerCommuneAgregatsTP(Me, "A2", "A3")
        ' This test reads bx001d after the A2/A3 load, so it sees any value that load put in the
        ' control.
        If Me.bx001d.Text = "R" Then
            Me.TabAgregatsCFE.Text = "Agrégats CFE tous régimes"
            Me.TabAgregatsIFER.Text = "Agrégats IFER tous régimes"
        Else
            Me.TabAgregatsCFE.Text = "Agrégats CFE"
            Me.TabAgregatsIFER.Text = "Agrégats IFER"
        End If
        ChargerCommuneAgregatsTP(Me, "A8", "A9")
        ' Only the pair matching cicuz ("O", "Z" or "H") is kept, and any other value removes all
        ' three. Pages always leave two at a time, so the remaining tabs keep the even/odd pairing
        ' that tbInfo_ClickEvent relies on.
        If Me.cicuz.Text <> "O" And Not removedODone Then
            'Les onglets Eolien ne sont pas toujours présents (Mantis #0004550)
            Me.tbInfo.TabPages.Remove(TabAgregatsIFEREolien)
            Me.tbInfo.TabPages.Remove(TabAgregatsCommuneEolien)
            removedODone = True
        End If
        ChargerCommuneAgregatsTP(Me, "A6", "A7")
        If Me.cicuz.Text <> "Z" And Not removedZDone Then
            Me.tbInfo.TabPages.Remove(TabAgregatsIFERZAE)
            Me.tbInfo.TabPages.Remove(TabAgregatsCommuneZAE)
            removedZDone = True
        End If
        ChargerCommuneAgregatsTP(Me, "A4", "A5")
        If Me.cicuz.Text <> "H" And Not removedHDone Then
            Me.tbInfo.TabPages.Remove(TabAgregatsIFERHR)
            Me.tbInfo.TabPages.Remove(TabAgregatsCommuneHR)
            removedHDone = True
        End If
        ' Calling the handler directly gives the same loading and blanking as a user click on the
        ' first page.
        tbInfo_ClickEvent(Me.tbInfo, New System.EventArgs())
        Call DORROREL_Util.GestionTPCFE(Me)

    End Sub
    'Mantis #0000246
    Private Sub ChargerCommuneTP(ByRef frm As Form)

        On Error GoTo Erreur_Handler

        Dim i, j As Integer
        Dim k As Short
        Dim laCtrl As Control
        Dim leEnreg() As mdlDeclare.TypeTbMemo
        Dim lesFormats As String
        Dim natureVar As String
        Dim rst As DAO.Recordset = MDIDGI.entiteTPCommune.lstEnreg
        Dim GetI As Integer
        Dim memoTmp As String

        ' En retenant la position de l'enregistrement courant
        GetI = rst.AbsolutePosition

        'Décodage du MEMO et stockage dans un tableau
        memoTmp = rst.Fields("memo").Value
        ' The decoder splits the memo text into leEnreg, one element per record, each with a code
        ' and its values. The position is saved before and restored after because reading the memo
        ' may move the recordset.
        Call DORROREL_Util.DORROREL_DecoderMemo(memoTmp, leEnreg)

        'Repositionnement sur l'enregistrement courant
        rst.AbsolutePosition = GetI

        'Parcours les enregistrements à la recherche des codes enregistrement
        For j = 0 To UBound(leEnreg)
            Select Case leEnreg(j).CodeEnreg
                Case "A1", ""
                    'Recherche de la position des enregistrements
                    i = DORROREL_Util.ChercherDescription("A1", "TP")

                    'Parcours les champs de l'enregistrement
                    On Error Resume Next
                    ' TbNomChamps, TbFormatChamps and TbNatureChamps are indexed by the same
                    ' description i and field k, so the three tables must stay in step with the
                    ' order of tbVal. Resume Next makes a missing control or value skip only that
                    ' field.
                    For k = 0 To UBound(TbNomChamps(i).TbParam)

                        laCtrl = Nothing
                        laCtrl = DORROREL_Util.FindControl(frm, TbNomChamps(i).TbParam(k))

                        'Remplissage du contrôle
                        lesFormats = TbFormatChamps(i).TbParam(k)
                        natureVar = TbNatureChamps(i).TbParam(k)
                        DORROREL_Util.ChargerTypeCtrl(laCtrl, leEnreg(j).tbVal(k), natureVar, lesFormats, TbNomChamps(i).CodeEnreg, TbNomChamps(i).CodeFic)
                    Next k
            End Select
        Next j
        ' Leaving here keeps normal completion out of the error label.
        Exit Sub

Erreur_Handler:

    End Sub
    'Chargement des agrégats au niveau des réalisations communales et du département
    Private Sub ChargerCommuneAgregatsTP(ByRef frm As Form, ByRef agregat1 As String, ByRef agregat2 As String)

        On Error GoTo Erreur_Handler

        Dim i, j As Integer
        Dim k As Short
        Dim laCtrl As Control
        Dim leEnreg() As mdlDeclare.TypeTbMemo
        Dim lesFormats As String
        Dim natureVar As String
        Dim rst As DAO.Recordset = MDIDGI.entiteTPCommuneAgregat.lstEnreg
        Dim GetI As Integer
        Dim memoTmp As String

        ' En retenant la position de l'enregistrement courant
        GetI = rst.AbsolutePosition

        'Décodage du MEMO et stockage dans un tableau
        memoTmp = rst.Fields("memo").Value
        Call DORROREL_Util.DORROREL_DecoderMemo(memoTmp, leEnreg)

        'Repositionnement sur l'enregistrement courant
        rst.AbsolutePosition = GetI

        ' Both codes' controls are prepared with the True flag before any values are written into
        ' them.
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", agregat1, True, redimFait, False)
        Call DORROREL_Util.MajCtrlTexte(Me, "TP", agregat2, True, redimFait, False)

        'Parcours les enregistrements à la recherche des codes enregistrement
        For j = 0 To UBound(leEnreg)
            ' For example, with "A2" and "A3" requested, an entry coded "A5" is skipped, while
            ' "A2" and "A3" are each mapped through their own description index.
            If leEnreg(j).CodeEnreg = agregat1 Or leEnreg(j).CodeEnreg = agregat2 Then
                'Recherche de la position des enregistrements
                i = DORROREL_Util.ChercherDescription(leEnreg(j).CodeEnreg, "TP")

                'Parcours les champs de l'enregistrement
                On Error Resume Next
                For k = 0 To UBound(TbNomChamps(i).TbParam)

                    laCtrl = Nothing
                    laCtrl = DORROREL_Util.FindControl(frm, TbNomChamps(i).TbParam(k))

                    'Remplissage du contrôle
                    If Not laCtrl Is Nothing Then
                        lesFormats = TbFormatChamps(i).TbParam(k)
                        natureVar = TbNatureChamps(i).TbParam(k)
                        DORROREL_Util.ChargerTypeCtrl(laCtrl, leEnreg(j).tbVal(k), natureVar, lesFormats, TbNomChamps(i).CodeEnreg, TbNomChamps(i).CodeFic)
                    End If
                Next k
            End If
        Next j

Erreur_Handler:

        'Gestion du TP/CFE
        DORROREL_Util.GestionTPCFE(Me)

    End Sub
    ''' <summary>
    ''' Blanks fields that do not apply to Var_globales.DestinataireCD. DEPARTEMENT, REGION and
    ''' AUTRE clear a shared set, then bn10ae to morglf (not for REGION), modp* (not for
    ''' DEPARTEMENT) and morgoe (except REGION). Every other value goes through the copy steps
    ''' below, and COMMUNE and CGRP clear more fields.
    ''' </summary>
    Public Sub privGestionTPCFE()
        If Var_globales.DestinataireCD = "DEPARTEMENT" Or Var_globales.DestinataireCD = "REGION" Or Var_globales.DestinataireCD = "AUTRE" Then
            mnbsco.Text = ""
            mobssy.Text = ""
            mnbsgp.Text = ""
            mnbsts.Text = ""
            mnbsci.Text = ""
            mnbscm.Text = ""
            mocnct.Text = ""
            mocncs.Text = ""
            mocncg.Text = ""
            mocnce.Text = ""
            mnchci.Text = ""
            mochcm.Text = ""
            nbchdf.Text = ""
            nbchpa.Text = ""
            nbchf1.Text = ""
            vbetfr.Text = ""
            mocnlt.Text = ""
            mocnls.Text = ""
            mocnlg.Text = ""
            mocnle.Text = ""
            mnchli.Text = ""
            mochlm.Text = ""
            mocule.Text = ""
            vbetf.Text = ""
            moetrc.Text = ""
            moetra.Text = ""
            motpcd.Text = ""
            mocnd1.Text = ""
            mocnd2.Text = ""
            mocne1.Text = ""
            mocnf1.Text = ""
            mocnf2.Text = ""
            mocnte.Text = ""
            mocnh1.Text = ""
            mocng2.Text = ""
            mocnoe.Text = ""
            mocud1.Text = ""
            mocud2.Text = ""
            mocue1.Text = ""
            mocuf1.Text = ""
            mocuf2.Text = ""
            mocute.Text = ""
            mocuh1.Text = ""
            mocug2.Text = ""
            If Var_globales.DestinataireCD = "DEPARTEMENT" Or Var_globales.DestinataireCD = "AUTRE" Then
                bn10ae.Text = ""
                mnbsif.Text = ""
                morgif.Text = ""
                morglf.Text = ""
            End If
            If Var_globales.DestinataireCD = "REGION" Or Var_globales.DestinataireCD = "AUTRE" Then
                modpd1.Text = ""
                modpd2.Text = ""
                modpe1.Text = ""
                modpf1.Text = ""
                modpf2.Text = ""
                modph1.Text = ""
                modpg2.Text = ""
            End If
            mnbsge.Text = ""
            mocuge.Text = ""
            mocnfp.Text = ""
            mocufp.Text = ""
            If Var_globales.DestinataireCD <> "REGION" Then
                morgoe.Text = ""
            End If
        Else
            ' Example: mocnfp "12" and mocue1 "5" leave mocufp at "12". With mocue1 empty, the
            ' next lines clear mocufp again, so the copy only survives when mocue1 has text.
            If mocnfp.Text <> "" Then mocufp.Text = mocnfp.Text
            If mocne1.Text = "" Then mocnfp.Text = ""
            If mocue1.Text = "" Then mocufp.Text = ""
            If Var_globales.DestinataireCD = "COMMUNE" Or Var_globales.DestinataireCD = "CGRP" Then
                modpd1.Text = ""
                modpd2.Text = ""
                modpe1.Text = ""
                modpf1.Text = ""
                modpf2.Text = ""
                modph1.Text = ""
                modpg2.Text = ""
                bn10ae.Text = ""
                mnbsif.Text = ""
                morgif.Text = ""
                morglf.Text = ""
                If Var_globales.DestinataireCD = "COMMUNE" Then
                    'Mantis 4233 CAS : commune siège 
                    mocufp.Text = ""
                    mocud1.Text = ""
                    mocud2.Text = ""
                    mocue1.Text = ""
                    mocuf1.Text = ""
                    mocuf2.Text = ""
                    mocute.Text = ""
                    mocuh1.Text = ""
                    mocug2.Text = ""
                    If mocne1.Text = "" Then mocnfp.Text = ""
                ElseIf Var_globales.DestinataireCD = "CGRP" Then 'Cas cgrp
                    If mocue1.Text = "" Then mocufp.Text = ""
                    mocnfp.Text = ""
                    mocnd1.Text = ""
                    mocnd2.Text = ""
                    mocne1.Text = ""
                    mocnf1.Text = ""
                    mocnf2.Text = ""
                    mocnte.Text = ""
                    mocnh1.Text = ""
                    mocng2.Text = ""
                    mocnoe.Text = ""
                End If
                morgoe.Text = ""
            End If
        End If
    End Sub

    Private Sub tbInfo_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tbInfo.Click

        ' Both panels are hidden first, so after a valid selection only the one chosen below is
        ' visible. With no tab selected, both stay hidden and nothing loads.
        frmGenCFE.Visible = False
        frmDegrevCFE.Visible = False
        If tbInfo.SelectedTab Is Nothing Then Exit Sub

        ' Tabs work in pairs, one general page and one relief page. An even SelectedIndex gives 1 and
        ' shows the general panel. It loads this page's Tag and the Tag of the page at collection
        ' position SelectedIndex + 1. An odd SelectedIndex gives 0 and shows the relief panel, loading
        ' positions SelectedIndex - 1 and SelectedIndex. For example, SelectedIndex 3 gives (3 + 1) Mod 2 = 0, so
        ' it loads the Tags at positions 2 and 3.
        Select Case ((Me.tbInfo.SelectedIndex + 1) Mod 2)
            Case 1
                frmGenCFE.Visible = True
                ' The selected page is found by name here and by index in the other branch, and
                ' both refer to the same page.
                ChargerCommuneAgregatsTP(Me, CStr(tbInfo.TabPages.Item(Me.tbInfo.SelectedTab.Name).Tag), CStr(tbInfo.TabPages.Item(Me.tbInfo.SelectedIndex + 1).Tag))
            Case 0
                frmDegrevCFE.Visible = True
                ChargerCommuneAgregatsTP(Me, CStr(Me.tbInfo.TabPages.Item(Me.tbInfo.SelectedIndex - 1).Tag), CStr(Me.tbInfo.TabPages.Item(Me.tbInfo.SelectedIndex).Tag))
        End Select
        ' The commune record and the recipient blanking run after every pair load, so the blanking
        ' has the last word over values just loaded.
        ChargerCommuneTP(Me)
        privGestionTPCFE()
    End Sub

    ''' <summary>
    ''' Keeps lblnumrol's colour in line with the title label, just as PostTraitement copies that
    ''' colour to libcom and nrtp.
    ''' </summary>
    Private Sub lblTitre_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTitre.BackColorChanged
        lblnumrol.BackColor = lblTitre.BackColor
    End Sub

End Class
