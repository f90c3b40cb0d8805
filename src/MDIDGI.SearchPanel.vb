' Scales search panels and navigator controls by 1.28 when MODE_1024 is set. It switches the
' visible search frame and the window caption when a search tab is chosen, then resets the
' navigator for the new entity. It also makes Enter in the search fields run the first CommandBar
' item, and runs an inactivity timer that brings up the connection dialog. A tab change flows
' through tbRech_SelectedIndexChanged: hide all frames, show one, clear the fields, set
' Navigateur.EntiteEntree, then call initNavigateur. The order matters because initNavigateur
' reads EntiteEntree. The key handlers depend on the shared TypeCD value, and the timer depends on
' BdService, NumCD and compteurTimer.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

#Region "Redimensionnement des controles par rapport à la résolution de l'écran"

    ''' <summary>
    ''' Scales a search container and, recursively, its leaf controls horizontally by 1.28. The
    ''' container's own Left and Width are scaled before MODE_1024 is tested, so the outer control
    ''' is widened even when MODE_1024 is False. Only the children are skipped in that case. Nested
    ''' containers are scaled once each, at the top of their own recursive call, and their leaves
    ''' are scaled inside it.
    ''' </summary>
    Public Sub MajCtrlRecherche(ByRef frm As System.Windows.Forms.Control)

        ' Any failing assignment, such as a control that rejects a new Left, is skipped, and the
        ' loop goes on with the next statement.
        On Error Resume Next
        '---- Redimensionnement Fenetre Recherche
        With frm
            ' Left and Width are integers, so the Double product is converted back implicitly and
            ' rounded, for example 10 * 1.28 = 12.8 becomes 13, and 250 * 1.28 = 320.
            .Left = .Left * 1.28
            .Width = .Width * 1.28
        End With

        ' Only the direct children of frm are visited here; deeper levels are reached through the
        ' recursive call below.
        For Each liste As Control In frm.Controls

            ' When MODE_1024 is False every child is skipped, so no child control changes size or
            ' position.
            If MODE_1024 = False Then Continue For

            'Récursiveté
            If liste.Controls IsNot Nothing AndAlso liste.Controls.Count > 0 Then
                ' A control that has children is treated as a container: it goes through the same
                ' routine, which scales it and then its own children.
                MajCtrlRecherche(liste)
            Else
                ' Only leaves that expose an X property have it scaled, so the late-bound write
                ' below is attempted only where the property exists.
                If ObjHasProperty(liste, "X") Then
                    ' CObj gives late binding, which Option Strict Off allows, so X can be reached
                    ' on any control type without a cast.
                    With CObj(liste)
                        .X *= 1.28
                    End With
                End If

                ' Every leaf is moved and widened by the same factor as its container, so relative
                ' spacing is kept.
                liste.Left = liste.Left * 1.28
                liste.Width = liste.Width * 1.28
            End If

        Next

    End Sub

    ''' <summary>
    ''' Scales the navigator panel by 1.28, then scales only those child controls whose TypeCD
    ''' equals Var_globales.TypeCD. Those children get X, Left, Width and the width of their inner
    ''' pctEntite scaled. Unlike MajCtrlRecherche, it does not recurse, and children of any other
    ''' TypeCD keep their size. The panel itself is scaled whether or not MODE_1024 is set.
    ''' </summary>
    Public Sub MajCtrlNavigateur(ByRef frm As System.Windows.Forms.Panel)

        ' Errors from the late-bound reads and the cast below are skipped, so one unusual child
        ' does not stop the loop.
        On Error Resume Next

        'Redimensionnement du panel
        frm.Left = frm.Left * 1.28
        frm.Width = frm.Width * 1.28

        ' Or does not short-circuit, so the late-bound TypeCD read is made even when MODE_1024 is
        ' False.
        For Each liste As Control In frm.Controls

            'Redimensionnement des contrôles
            If (MODE_1024 = False) Or _
               (CObj(liste).TypeCD <> Var_globales.TypeCD) Then Continue For

            ' X is read and written late-bound on the child; with a value of 50 it becomes 64.
            CObj(liste).X = CObj(liste).X * 1.28
            liste.Left = liste.Left * 1.28
            ' Children that reach this line are treated as ctlEntite so that their inner picture
            ' pctEntite can be widened along with the control.
            CType(liste, ctlEntite).pctEntite.Width = CType(liste, ctlEntite).pctEntite.Width * 1.28

            ' The outer width is scaled after the inner picture, by the same factor.
            liste.Width = liste.Width * 1.28

        Next

    End Sub

#End Region

#Region "Gestion du zoom sur le texte dans les ZONES DE RECHERCHE"

    ''' <summary>
    ''' Routes a click on the tab strip to the same logic as a selection change, so both paths give
    ''' the same frame, caption and navigator reset.
    ''' </summary>
    Sub TbRech_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        tbRech_SelectedIndexChanged(eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' Shows the search frame that matches the selected tab and sets the window caption. It then
    ''' clears the search fields, records the entity name for the navigator and resets the
    ''' navigator.
    ''' </summary>
    Private Sub tbRech_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRech.SelectedIndexChanged

        ' All search frames are hidden first, so exactly one of them is shown once a matching case
        ' is found.
        CacherfrmRecherche()

        ' Both the tab name and each case literal are uppercased, so the match ignores case; for
        ' example "tabentiteparc" still selects the parcel frame.
        Select Case tbRech.SelectedTab.Name.ToUpper

            Case "TabEntiteProp".ToUpper
                frmRechentiteProp.Visible = True
                UpdateCaption("VisuDGFiP - CADASTRE           <<------- RECHERCHE PAR PROPRIETAIRE ------->>")

            Case "TabEntiteBati".ToUpper
                frmRechentiteBati.Visible = True
                UpdateCaption("VisuDGFiP - CADASTRE           <<------- RECHERCHE PAR LOCAL ------->>")

            Case "TabEntiteParc".ToUpper
                frmRechentiteParc.Visible = True
                UpdateCaption("VisuDGFiP - CADASTRE           <<------- RECHERCHE PAR PARCELLE ------->>")

            Case "TabEntitePDL".ToUpper
                frmRechentitePDL.Visible = True
                UpdateCaption("VisuDGFiP - CADASTRE           <<------- RECHERCHE PAR PDL ------->>")

            Case "TabEntiteVoie".ToUpper
                frmRechentiteVoie.Visible = True
                UpdateCaption("VisuDGFiP - CADASTRE           <<------- RECHERCHE PAR VOIE ------->>")

            Case "TabEntiteTFRedevable".ToUpper
                frmRechentiteTF.Visible = True
                UpdateCaption("VisuDGFiP - TAXE FONCIERE")

            Case "TabEntiteTHRedevable".ToUpper
                frmRechentiteTH.Visible = True
                UpdateCaption("VisuDGFiP - TAXE D'HABITATION")

            Case "TabEntiteTPContribuable".ToUpper
                frmRechentiteTP.Visible = True
                UpdateCaption("VisuDGFiP - COTISATION FONCIERE DES ENTREPRISES / IFER")

            Case "TabEntitePUBRedevable".ToUpper
                frmRechentitePub.Visible = True
                UpdateCaption("VisuDGFiP - PUBLICITE DE L'IMPOT")

            Case "TabEntiteIRRedevable".ToUpper
                frmRechentiteIR.Visible = True
                UpdateCaption("VisuDGFiP - IMPOT SUR LE REVENU")

            ' An unknown tab name leaves every frame hidden and returns before the fields are
            ' cleared or the navigator is touched.
            Case Else
                Exit Sub

        End Select

        'Mettre les champs de recherche VIDES
        ViderChampRech()

        ' Turns the tab name into the key that initNavigateur selects on, for example
        ' "TabEntiteParc" becomes "entiteParc". Replace is case-sensitive, so only names that
        ' start exactly with "TabEntite" are changed.
        Navigateur.EntiteEntree = tbRech.SelectedTab.Name.Replace("TabEntite", "entite")

        ' Focus goes to the town box first, so the user can type the search straight away after
        ' the tab change.
        ComboVille.Focus()
        ' This runs after EntiteEntree is set, because initNavigateur uses it to choose which
        ' entity's record list to drop.
        initNavigateur()

    End Sub
#End Region

#Region "RESET du navigateur"

    ''' <summary>
    ''' Drops the record list of the entity now entered and hides every detail page of the
    ''' navigator. It then closes the active MDI child and lets the navigator reposition itself. The
    ''' result is that a new search starts from an empty navigator.
    ''' </summary>
    Sub initNavigateur()

        ' Each step is independent, so a failing line, for example one on a page that is not
        ' loaded, does not stop the rest of the reset.
        On Error Resume Next
        'Variable BookMarQue des objets des collections lorsque l'on change
        'de page de recherche
        Select Case Navigateur.EntiteEntree
            ' Only the list of the entity named in EntiteEntree is cleared; lists of other
            ' entities are kept, and an unknown name clears nothing.
            Case "entiteParc" : entiteParc.lstEnreg = Nothing
            Case "entiteProp" : entiteProp.lstEnreg = Nothing
            Case "entiteBati" : entiteBati.lstEnreg = Nothing
            Case "entitePDL" : entitePDL.lstEnreg = Nothing
            Case "entiteVoie" : entiteVoie.lstEnreg = Nothing
            Case "entiteTFRedevable" : entiteTFRedevable.lstEnreg = Nothing
            Case "entiteTHRedevable" : entiteTHRedevable.lstEnreg = Nothing
            Case "entiteTPContribuable" : entiteTPContribuable.lstEnreg = Nothing
            Case "entitePUBRedevable" : entitePUBRedevable.lstEnreg = Nothing
            Case "entiteIRRedevable" : entiteIRRedevable.lstEnreg = Nothing
            Case Else
        End Select

        'Déchargement de toutes les pages du navigateur
        'de l'entite affichee
        '--- SUF (on l'assimile à l'entité Local)
        entiteSUF.Visible = False
        ' Every SUF, PEV and related page is hidden unconditionally, whatever entity is being
        ' entered.
        entiteExoSUF.Visible = False
        entiteImpSUF.Visible = False
        '--- PEV (on l'assimile à l'entité Local)
        entitePEV.Visible = False
        entiteExoPEV.Visible = False
        entiteImpPEV.Visible = False
        '--- DORROREL
        entiteDHA.Visible = False
        ' The trailing remarks group each page with the search it belongs to; all of them are
        ' hidden here regardless of that grouping.
        entiteDNH.Visible = False
        entiteDep.Visible = False                                   ' Parcelle
        entiteLot.Visible = False                                   ' Voie
        entiteTFBati.Visible = False                                ' TF
        entiteTFNonbati.Visible = False                             ' TF
        entiteTHDetail.Visible = False                              ' TH
        entiteTHDetailTHLV.Visible = False                          ' TH
        entiteTHoccupants.Visible = False                           ' TH
        entiteTPBases.Visible = False                               ' TP
        entiteTPCotis.Visible = False                               ' TP
        entiteTPCotisIFER.Visible = False                           ' TP
        entiteTPCotisIFERH.Visible = False                          ' TP
        '--- DGCPCO
        If BdService = False Then
            ' The PDL page is hidden only when BdService is False; otherwise its visibility is
            ' left as it was.
            entitePDL.Visible = False
        End If

        '--- IR
        entiteIRPage1.Visible = False
        ' All nine IR pages are hidden, so none of them stays on screen from an earlier income-tax
        ' search.
        entiteIRPage2.Visible = False
        entiteIRPage3.Visible = False
        entiteIRPage4.Visible = False
        entiteIRPage5.Visible = False
        entiteIRPage6.Visible = False
        entiteIRPage7.Visible = False
        entiteIRPage8.Visible = False
        entiteIRPage9.Visible = False

        '---------------------
        'FERME FICHE LOCALE si existe
        '---------------------
        If Me.ActiveMdiChild IsNot Nothing Then
            ' Only the active child form is closed; any other open MDI children stay open.
            Me.ActiveMdiChild.Close()
        End If


        'Mettre à joueur la fenetre Navigateur qui scrolle vers la
        'page cliquée par l'utilisateur
        Navigateur.GesPosition()

    End Sub

#End Region

#Region "ACTION DES TOUCHES DANS RECHERCHE"

    ''' <summary>
    ''' Enter (code 13) runs the first CommandBar item as if it had been clicked, so the search
    ''' starts from the field. KeyAscii is never changed, so the character is written back as typed,
    ''' and Handled is set only for a NUL character. Enter therefore still reaches the control.
    ''' </summary>
    Private Sub TFccdif_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFccdif.KeyPress
        ' Asc returns the character code in the current code page, so accented letters give values
        ' above 127 and are passed through untouched.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-to-search pattern as TFccdif_KeyPress, for this field.
    ''' </summary>
    Private Sub TFccoriv_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFccoriv.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TFcsect_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFcsect.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TFdebmajic_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFdebmajic.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-to-search pattern; Enter in the owner number field starts the search.
    ''' </summary>
    Private Sub TFdnupro_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFdnupro.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter here does not start the search. When TypeCD is "TF" it fills this combo with the
    ''' streets of the commune, passing "libvoie{" and "}" as the two delimiters. The search itself
    ''' runs from the selection change handler below.
    ''' </summary>
    Private Sub TFAdrTaxation_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFadrtaxation.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            If TypeCD = "TF" Then
                Depart.ChargeListeVoieCommuneTF(TFadrtaxation, "libvoie{", "}")
            End If
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Any change of the selected street runs the first command, so picking an item from the filled
    ''' list starts the search at once.
    ''' </summary>
    Private Sub TFAdrTaxation_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TFadrtaxation.SelectedIndexChanged
        CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Takes the key code directly instead of event arguments and has no Handles clause, so it acts
    ''' only when another routine calls it with a code. Enter then runs the first command.
    ''' </summary>
    Private Sub TFncco_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If

    End Sub

    ''' <summary>
    ''' Same Enter-to-search pattern as the other TF fields.
    ''' </summary>
    Private Sub TFnumfact_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFnumfact.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TFDebiteur_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFDebiteur.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TFNumSPI_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TFNumSPI.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Street lookup for the TH search: Enter fills the combo only when TypeCD is "TH". Unlike the
    ''' TF version, no delimiters are passed.
    ''' </summary>
    Private Sub THAdresse_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THadresse.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            If TypeCD = "TH" Then
                Depart.ChargeListeVoieCommuneTH(THadresse)
            End If
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' As with the TF address, selecting a street from the filled list triggers the search.
    ''' </summary>
    Private Sub THAdresse_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles THadresse.SelectedIndexChanged
        CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same Enter-to-search pattern; each TH field below behaves identically.
    ''' </summary>
    Private Sub THnumimm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THnumimm.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THbtq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THbtq.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THccdif_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THccdif.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THNumSPI_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THNumSPI.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THccoriv_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THccoriv.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THinvar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THinvar.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THnumfact_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THnumfact.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THnumfip_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THnumfip.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter in the taxpayer name field starts the TH search like the other TH fields.
    ''' </summary>
    Private Sub THRedevable_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THRedevable.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub THsect_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles THsect.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


#End Region

#Region "Gestion du Time-out"
    '------------------------------------------------------------------------------
    '- Procedure qui sert de timer pour dire qu'au bout de quelques minutes sans toucher
    '- au clavier cela va le deconnecter (le retour a fenetre de connexion se fait 
    '- au click du bouton où quand l'utilisateur quitte)
    '------------------------------------------------------------------------------

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        ' i holds the idle limit in minutes, which is compared against the counter in milliseconds
        ' below.
        Dim i As Integer

        ' The counter grows by Interval milliseconds on every tick, and this handler never lowers
        ' it. For example, with Interval 1000 and a 15 minute limit, it reaches 900000 after 900
        ' ticks.
        compteurTimer = _
        compteurTimer + Timer1.Interval

        ' Without BdService the limit is always 15 minutes.
        If BdService = False Then
            i = 15
        Else
            ' With BdService the limit is 59 minutes, unless NumCD contains "IR_" or "PUB_". InStr
            ' returns 0 when the text is absent, so a NumCD of "IR_01" gives 15 minutes.
            If (InStr(NumCD, "IR_") = 0 And InStr(NumCD, "PUB_") = 0) Then
                i = 59
            Else
                i = 15
            End If
        End If

        '----------------------------------
        '- 60 000 = 1 minute                           '==============> Nb minutes d'inactivité
        '- 120 000 = 2 minutes
        '- 720 000 = 12 minutes
        '---------------------------------
        If compteurTimer >= i * 60000 Then
            ' The timer is stopped before the modal dialog opens, so no further tick can reopen it
            ' while it is on screen.
            Timer1.Enabled = False
            ' The main window is set back to Normal before the connection dialog is shown over it.
            Me.WindowState = System.Windows.Forms.FormWindowState.Normal
            ' ShowDialog blocks this handler until the connection dialog closes.
            FormConnexion.ShowDialog()
            ' Ticking resumes only at run time, never inside the designer.
            If Me.DesignMode = False Then Timer1.Enabled = True
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Street lookup for the TP search: Enter fills the combo only when TypeCD is "TP", with no
    ''' delimiters, and the search runs from the selection change handler.
    ''' </summary>
    Private Sub TPAdrTaxation_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPadrtaxation.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 13 Then
            If TypeCD = "TP" Then
                Depart.ChargeListeVoieCommuneTP(TPadrtaxation)
            End If
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Choosing a street in the TP address combo starts the search right away.
    ''' </summary>
    Private Sub TPAdrTaxation_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TPadrtaxation.SelectedIndexChanged
        CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Same Enter-to-search pattern; each TP field below behaves identically.
    ''' </summary>
    Private Sub TPactivite_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPactivite.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPccoriv_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPccoriv.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPcicb_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPcicb.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPnumimm_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPnumimm.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPbtq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPbtq.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPcontribuable_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPcontribuable.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPfacture_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPfacture.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPnaf_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPnaf.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPNic_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPNic.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub TPsatp_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPsatp.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter in the SIRET field starts the TP search in the same way.
    ''' </summary>
    Private Sub TPsiret_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TPsiret.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-to-search pattern for the street search fields.
    ''' </summary>
    Private Sub VoieCCORIV_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles voieCCORIV.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub VoieCCOVOI_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles voieCCOVOI.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter first runs the field's Leave handler directly, so its work is done as if focus had
    ''' left the field. Only then does the search command run, which matters because focus is still
    ''' in the field at that point.
    ''' </summary>
    Private Sub Voiedindic_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Voiedindic.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            ' Called before CommandBar_Click so that the search sees the field as Leave leaves it.
            Voiedindic_Leave(Voiedindic, New System.EventArgs())
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

End Class
