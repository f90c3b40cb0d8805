Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Friend Class frmDetailTHLV
	Inherits System.Windows.Forms.Form
	
	Private redimFait As Boolean = False
	Private concerneTH As Boolean
	Private concerneTHLV As Boolean
	Public TSEautresTHLV As Boolean
	
	Private Sub frmDetailTHLV_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles MyBase.GotFocus
		
		majAffichageTHLV(AfficherTHLV)
		
	End Sub
	
	Private Sub frmDetailTHLV_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        
        MajCtrlTexte(Me, "TH", "P1", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "P5", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "C1", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A4", False, redimFait, False)
        MajCtrlTexte(Me, "TH", "A1", False, redimFait, False)
		
        majAffichageTHLV(AfficherTHLV)
		
	End Sub
	
	Public Sub PostTraitement()
		
        'Charge les infos actuelles dans la structure de table
        
        Dim TbMemo() As TypeTbMemo
        Dim iTb As Integer
        Dim idxTb As Short
		
        TbMemo = CopyArray(MDIDGI.entiteTHCommune.memo)
		
        idxTb = ChercherDescription("A1", "TH")
		
        ChargerForm(idxTb, 0, Me, TbMemo, Nothing)
        ChargerInfosTHLV(Me)
		
        ' Any error from here on jumps to SuiteTHLVNonConcerne, including errors in the recompute
        ' below, because this handler is never replaced before Return.
        On Error GoTo SuiteTHLVNonConcerne
        TbMemo = CopyArray(MDIDGI.entiteTHDetailTHLV.memo)
        concerneTHLV = False
        concerneTH = True
        ' A P5 record in the THLV aggregate means this record is a THLV case. Without it,
        ' execution falls through to the non-concerned branch with concerneTH left True.
        If MDIDGI.ChercherTbEntiteTHLV("P5") <> -1 Then
            ' Imprimer THLV = oui : la TH Loc Vide n'est pas concerné.
            concerneTHLV = True
            concerneTH = False
            GoTo SuiteTHLVAgregat
        End If
SuiteTHLVNonConcerne:
        ' The form closes when the GEMAPI origin matches the recipient: "C" for COMMUNE, "I" for
        ' CGRP.
        If libgemapi.Text = "C" And DestinataireCD = "COMMUNE" Then
            Me.Visible = False
            Close()
        ElseIf libgemapi.Text = "I" And DestinataireCD = "CGRP" Then
            Me.Visible = False
            Close()
        End If
        Return
        On Error Resume Next
SuiteTHLVAgregat:
        ' Remettre à 0 les bases et les cotisations déjà affichés
        basecom.Text = ""
        basesynd.Text = ""
        basegrp.Text = ""
		
        ' Afficher les zones de synthèse dans le détail de la THLV pour les redevables de la TH
		
        ' Rechercher le taux du syndicat rempli a partir des redevables si il est renseigné
        ' car le taux éventuel du syndicat inter-co est déjà affiché avec la décision
        ChargerTauxTH(Me)
		
        TbMemo = CopyArray(MDIDGI.entiteTHCommuneAgregat.memo)
        idxTb = ChercherDescription("A4", "TH")
        iTb = ChercherTbEntiteTHLV("A4")
        ChargerForm(idxTb, iTb, Me, TbMemo, Nothing)
        ' The caller's AfficherTHLV is passed ByRef and overwritten here. The test just below
        ' reads the updated value.
        majAffichageTHLV(AfficherTHLV)
		
        If Not AfficherTHLV Then Exit Sub
		
        ' A non-numeric value in vllocprin or vllocsec makes CInt raise an error, which lands at
        ' SuiteTHLVNonConcerne.
        Dim baseLoc As Integer
		
        baseLoc = 0
        ' The base is the sum of the principal and secondary rental values, e.g. 1200 + 300 =
        ' 1500, shown as "1 500" with "# ###".
        If vllocprin.Text <> "" Then baseLoc = baseLoc + CInt(vllocprin.Text)
        If vllocsec.Text <> "" Then baseLoc = baseLoc + CInt(vllocsec.Text)
		
        ' Recalculer les bases en fonction de la synthèse
        If txcom.Text <> "" Then
            basecom.Text = VB6.Format(baseLoc, "# ###")
        End If
        If txsynd.Text <> "" Then
            basesynd.Text = VB6.Format(baseLoc, "# ###")
        End If
        If txgrp.Text <> "" Then
            basegrp.Text = VB6.Format(baseLoc, "# ###")
        End If
		
        If ttse.Text <> "" Then
            vltse.Text = VB6.Format(baseLoc, "# ###")
        End If
        If thtse.Text <> "" Then
            vltse2.Text = VB6.Format(baseLoc, "# ###")
        End If
        If txgemapithlv.Text <> "" Then
            ' vllocsec is overwritten only after being added into baseLoc, so this must stay after
            ' the sum.
            vllocsec.Text = VB6.Format(baseLoc, "# ###")
        End If
		
        ' Effacer les TSE sans équipement
        If InStr(esttsenouv.Text, "E") = 1 Then
            txgemapithlv.Text = ""
            vllocsec.Text = ""
            cotisgemapi.Text = ""
        Else
            ' Supprimer les informations de GEMAPI PLUS si vlloc sec vide
            If libgemapi.Text = "" Then vllocsec.Text = ""
        End If
		
		
        ' C1 and P5 are loaded after the recompute.
        TbMemo = CopyArray(MDIDGI.entiteTHRedevable.memo)
        idxTb = ChercherDescription("C1", "TH")
        iTb = ChercherTbEntite("C1")
        ChargerForm(idxTb, iTb, Me, TbMemo, Nothing)
		
        TbMemo = CopyArray(MDIDGI.entiteTHRedevable.memo)
        idxTb = ChercherDescription("P5", "TH")
        iTb = MDIDGI.ChercherTbEntiteTHLV("P5")
        ChargerForm(idxTb, iTb, Me, TbMemo, Nothing)
		
	End Sub
	
	''' <summary>
	''' Returns the index of the first C1-style record whose CodeEnreg matches. Returns -1 when
	''' there is no match or on any error, such as an unallocated array.
	''' </summary>
	Private Function ChercherTbEntite(ByRef Cenr As String) As Short
		
        On Error GoTo Fin
        Dim TbMemo() As TypeTbMemo
        Dim trouve As Boolean
        Dim i As Short
		
        TbMemo = CopyArray(MDIDGI.entiteTHRedevable.memo)
		
        trouve = False
		
        For i = 0 To UBound(TbMemo)
            If TbMemo(i).CodeEnreg = Cenr Then
                trouve = True
                Exit For
            End If
        Next i
		
        If trouve = True Then
            ChercherTbEntite = i
        Else
            ChercherTbEntite = -1
        End If
		
        Exit Function
Fin: 
        ChercherTbEntite = -1
	End Function
	
	
	''' <summary>
	''' Same search over the commune memo.
	''' </summary>
	Private Function ChercherTbEntiteCommune(ByRef Cenr As String) As Short
		
        On Error GoTo Fin
        Dim TbMemo() As TypeTbMemo
        Dim trouve As Boolean
        Dim i As Short
		
        TbMemo = CopyArray(MDIDGI.entiteTHCommune.memo)
		
        trouve = False
		
        For i = 0 To UBound(TbMemo)
            If TbMemo(i).CodeEnreg = Cenr Then
                trouve = True
                Exit For
            End If
        Next i
		
        If trouve = True Then
            ChercherTbEntiteCommune = i
        Else
            ChercherTbEntiteCommune = -1
        End If
		
        Exit Function
Fin: 
        ChercherTbEntiteCommune = -1
	End Function
	
	''' <summary>
	''' Same search over the commune aggregate memo.
	''' </summary>
	Private Function ChercherTbEntiteTHLV(ByRef Cenr As String) As Short
		
		On Error GoTo Fin
        Dim TbMemo() As TypeTbMemo
        Dim trouve As Boolean
        Dim i As Short
		
        TbMemo = CopyArray(MDIDGI.entiteTHCommuneAgregat.memo)
		
        trouve = False
		
        For i = 0 To UBound(TbMemo)
            If TbMemo(i).CodeEnreg = Cenr Then
                trouve = True
                Exit For
            End If
        Next i
		
        If trouve = True Then
            ChercherTbEntiteTHLV = i
        Else
            ChercherTbEntiteTHLV = -1
        End If
		
        Exit Function
Fin: 
        ChercherTbEntiteTHLV = -1
	End Function
	
	Public Sub privGestionTHLV()
		
        ' Department, region and other recipients never see the THLV detail. SERVICE is not
        ' handled here.
        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
            majAffichageTHLV(False)
        ElseIf DestinataireCD = "CGRP" Then
            majAffichageTHLV(AfficherTHLV)
        ElseIf DestinataireCD = "COMMUNE" Then
            majAffichageTHLV(AfficherTHLV)
        End If
		
	End Sub
    ''' <summary>
    ''' Applies the per-recipient display rules and returns the final flag. Afficher is overwritten
    ''' in every recipient branch, so the caller's value usually changes.
    ''' </summary>
    Public Function majAffichageTHLV(ByRef [Afficher] As Boolean) As Boolean
        Dim n As Integer
		
        ' The copy runs before the resets below.
        If TSEautresTHLV Then vltse2.Text = vltse.Text
		
        'Remettre à 0 les champs des TH
        If concerneTH Then
            txcom.Text = ""
            basecom.Text = ""
            cotiscom.Text = ""
            txsynd.Text = ""
            basesynd.Text = ""
            cotissynd.Text = ""
            txgrp.Text = ""
            basegrp.Text = ""
            cotisgrp.Text = ""
            ttse.Text = ""
            vltse.Text = ""
            cotistse.Text = ""
            thtse.Text = ""
            vltse2.Text = ""
            cotistsegp.Text = ""
            txgemapithlv.Text = ""
            vllocsec.Text = ""
            cotisgemapi.Text = ""
            totcotisbrute.Text = ""
            mtfrais.Text = ""
            totrecouv.Text = ""
        End If
        ' SUppression des taux communes et syndicat
        If codorigthlv.Text = "I" Then
            txcom.Text = ""
            basecom.Text = ""
            cotiscom.Text = ""
            txsynd.Text = ""
            basesynd.Text = ""
            cotissynd.Text = ""
        Else
            txgrp.Text = ""
            basegrp.Text = ""
            cotisgrp.Text = ""
        End If
		
        ' Agrege (maj zones) :
        If DestinataireCD = "DEPARTEMENT" Or DestinataireCD = "REGION" Or DestinataireCD = "AUTRE" Then
            ' 1/ cas du CD, REGION ou AUTRE, FC, FCSNE ou autre local vide professionelle
            '		n'affiche pas le détail de la THLV
            If codorigthlv.Text = "I" Or codorigthlv.Text = "" Then
                ' Both branches hide the detail for these recipients.
                Afficher = False
            Else
                Afficher = False
            End If
            ' Aucun taux renseigné pour le CD, REGION ou AUTRE
            txgrp.Text = ""
            basegrp.Text = ""
            cotisgrp.Text = ""
        ElseIf DestinataireCD = "CGRP" Then
            ' 2/ cas du CGRP : affiche le détail de la THLV des FC, FCSNE ou autre local vide professionelle
            If codorigthlv.Text = "C" Then
                ' Locaux commune
                ' Pas affiché pas de taux renseigné pour le CGRP par contre TSE affichée
                txgrp.Text = ""
                basegrp.Text = ""
                cotisgrp.Text = ""
                ' For commune premises, a CGRP only sees the block when GEMAPI is inter-co.
                If libgemapi.Text = "I" Then
                    ' Gemapi inter-co présent on affiche le bloc
                    Afficher = True
                Else
                    Afficher = False
                    txcom.Text = ""
                    basecom.Text = ""
                    cotiscom.Text = ""
                    txsynd.Text = ""
                    basesynd.Text = ""
                    cotissynd.Text = ""
                End If
            ElseIf codorigthlv.Text = "I" Then
                ' Locaux inter-co : pas de taux renseigné pour le CGRP
                txcom.Text = ""
                basecom.Text = ""
                cotiscom.Text = ""
                txsynd.Text = ""
                basesynd.Text = ""
                cotissynd.Text = ""
                Afficher = True
            Else
                ' n'affiche pas le détail de la THLV
                Afficher = False
                txcom.Text = ""
                basecom.Text = ""
                cotiscom.Text = ""
                txsynd.Text = ""
                basesynd.Text = ""
                cotissynd.Text = ""
            End If
			
        ElseIf DestinataireCD = "COMMUNE" Then
            ' 4/ cas de la commune : affiche le détail de la THLV des FC, FCSNE ou autre local vide professionelle
            If codorigthlv.Text = "I" Then 
                ' Locaux inter-co
                ' Ne paut pas saisir de renseignement pour la commune
                txcom.Text = ""
                basecom.Text = ""
                cotiscom.Text = ""
                txsynd.Text = ""
                basesynd.Text = ""
                cotissynd.Text = ""
                ' On affiche les renseignement dans la commune si GemapiCom présente
                If libgemapi.Text = "C" Then
                    Afficher = True
                Else
                    Afficher = False
                    ' Supprimer les taux de l'Intercommunalité présente dans les locaux communes
                    txgrp.Text = ""
                    basegrp.Text = ""
                    cotisgrp.Text = ""
                End If
            ElseIf codorigthlv.Text = "C" Then 
                ' Locaux commune
                ' On affiche les renseignement dans la commune
                ' Supprimer les taux Intercommunalité présents dans les locaux communes
                txgrp.Text = ""
                basegrp.Text = ""
                cotisgrp.Text = ""
                Afficher = True
            Else
                ' n'affiche pas le détail de la THLV
                Afficher = False
                ' Supprimer les taux Intercommunalité présents dans les locaux communes
                txgrp.Text = ""
                basegrp.Text = ""
                cotisgrp.Text = ""
            End If
        ElseIf DestinataireCD = "SERVICE" Then
            ' 3/ cas du SERVICE : affiche toujours le détail de la THLV ajout 08/02/2012
            Afficher = True
            If codorigthlv.Text = "I" Then
                ' Saisie exclusive 1/2 Commune 1/2 syndicat
                txcom.Text = ""
                basecom.Text = ""
                cotiscom.Text = ""
                txsynd.Text = ""
                basesynd.Text = ""
                cotissynd.Text = ""
            Else
                txgrp.Text = ""
                basegrp.Text = ""
                cotisgrp.Text = ""
            End If
        End If
		
        ' Ne pas afficher dans le tableau des THLV
        If [Afficher] Then
            ' When shown, the cover panel and its message are hidden.
            frm_thlv.Visible = False
            lbl_CGRP.Visible = False
        Else
            ' When hidden, the panel is stretched over the whole form with the access message, and
            ' the figures are erased.
            Me.Visible = False
            Me.Hide()
            frm_thlv.Visible = True
            frm_thlv.BringToFront()
            frm_thlv.Top = 0
            frm_thlv.Left = 0
            frm_thlv.Width = Me.Width
            frm_thlv.Height = Me.Height
            frm_thlv.BringToFront()
            lbl_CGRP.Visible = True
            ' A 30-twip margin is 2 pixels at 96 dpi (15 twips per pixel).
            lbl_CGRP.Top = CInt(VB6.TwipsToPixelsY(30))
            lbl_CGRP.Left = CInt(VB6.TwipsToPixelsX(30))
            lbl_CGRP.Width = CInt(VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) - 30))
            lbl_CGRP.Height = CInt(VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) - 30))
            lbl_CGRP.BringToFront()
			
            ' Supprimer toutes les exonérations sur le détail des THLV
            For n = 1 To 10
                ' The lookup is by name, so controls invarocc1..10, natureocc1..10 and
                ' valbruteocc1..10 must all exist.
                FindControl(Me, "invarocc" & n).Text = ""
                FindControl(Me, "natureocc" & n).Text = ""
                FindControl(Me, "valbruteocc" & n).Text = ""
            Next n
            nblocthlv.Text = ""
            mtfrais.Text = ""
            totcotisbrute.Text = ""
            totrecouv.Text = ""
        End If
        Return [Afficher]
    End Function
End Class
