' Runs the search panel of the main MDI form and keeps its commune selection in step with the open
' database. Pressing Enter in a search field, or a button that copies identifiers from the active
' child window into a search tab, ends by running CommandBar item 0. The previous and next buttons
' move idRech through TbHistoRech, and RechHisto replays the chosen entry. ComboVille and
' ComboInsee are kept at the same index, and choosing a commune can switch the connection, update
' DernCommune and NumCommune, and reload lists before CommandBar item 1 runs. The last routines
' write header and title lines to an output file and add each line written to a caller-held
' counter.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter (code 13) runs CommandBar item 0 as if it were clicked, and every other key passes
    ''' through unchanged.
    ''' </summary>
    Private Sub BatiCCOPRE_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BatiCCOPRE.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
            'Touche chara_cER
        End If
        ' Writing the code back and marking a zero code as handled keeps the convention that a
        ' handler setting KeyAscii to 0 swallows the key.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling as BatiCCOPRE_KeyPress.
    ''' </summary>
    Private Sub BatiCCOSEC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BatiCCOSEC.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
            'Touche chara_cER
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling as BatiCCOPRE_KeyPress.
    ''' </summary>
    Private Sub BatiDNUPLA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BatiDNUPLA.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
            'Touche chara_cER
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub BatiDNUPRO_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BatiDNUPRO.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            ' Enter does not fire Leave, so the validation runs first and the search uses the
            ' formatted owner number.
            BatiDNUPRO_Leave(BatiDNUPRO, New System.EventArgs())
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Text longer than 6 characters only triggers the message and is kept as typed, unlike the
    ''' INSEE and invariant fields, which are cleared.
    ''' </summary>
    Private Sub BatiDNUPRO_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BatiDNUPRO.Leave

        If Len(BatiDNUPRO.Text) > 6 Then
            MsgBox("Vous ne pouvez pas saisir plus de 6 caractères")
        Else
            ' The extra parentheses make the argument an expression, so a ByRef parameter in
            ' FormaterDNUPRO cannot write back into the Text property.
            BatiDNUPRO.Text = FormaterDNUPRO((BatiDNUPRO.Text))
        End If
    End Sub

    Private Sub BatiInseeInvar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BatiInseeInvar.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            ' As with BatiDNUPRO, the field is padded before the search runs.
            BatiInseeInvar_Leave(BatiInseeInvar, New System.EventArgs())
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub BatiInseeInvar_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BatiInseeInvar.Leave

        ' Errors are ignored, so a failing Format leaves the field as it was.
        On Error Resume Next
        If BatiInseeInvar.Text <> "" Then
            ' Empty text is left alone. Text over 3 characters is cleared after the message, so no
            ' bad value stays in the field.
            If Len(BatiInseeInvar.Text) > 3 Then
                MsgBox("Vous ne pouvez pas saisir plus de 3 caractères")
                BatiInseeInvar.Text = ""
            Else
                ' Numeric text is padded with leading zeros, so "5" becomes "005".
                BatiInseeInvar.Text = VB6.Format(BatiInseeInvar.Text, "000")
            End If
        End If
    End Sub

    Private Sub BatiInvar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BatiInvar.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            BatiInvar_Leave(BatiInvar, New System.EventArgs())
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub BatiInvar_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BatiInvar.Leave

        On Error Resume Next
        If BatiInvar.Text <> "" Then
            ' Works like the INSEE field, but with a 7-character limit.
            If Len(BatiInvar.Text) > 7 Then
                MsgBox("Vous ne pouvez pas saisir plus de 7 caractères")
                BatiInvar.Text = ""
            Else
                ' For example, "1234" becomes "0001234".
                BatiInvar.Text = VB6.Format(BatiInvar.Text, "0000000")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Enter handling as BatiCCOPRE_KeyPress.
    ''' </summary>
    Private Sub BOND_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles BOND.KeyPress

        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        If KeyAscii = 13 Then
            'UPGRADE_WARNING: Couldn't resolve default property of object CommandBar(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6DF9FE22-37FC-4C4B-A12D-1BEAA9DB0D4A"'
            CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
            'Touche chara_cER
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cmdRechPlus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRechPlus.Click
        ' cmdRechPlus is a control array, and Index picks the button that raised the click.
        Dim Index As Short = cmdRechPlus.GetIndex(eventSender)

        ' Each branch below compares the part of the button's Tag after its first underscore:
        ' "x_Parc" gives "Parc". With no underscore, InStr returns 0 and the whole tag is
        ' compared.
        Dim sCCOPRE As String
        Dim sCCOSEC As String
        Dim sDNUPLA As String
        Dim sRequete As String


        'UPGRADE_WARNING: Couldn't resolve default property of object cmdRechPlus(). Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6DF9FE22-37FC-4C4B-A12D-1BEAA9DB0D4A"'
        If Mid(cmdRechPlus(Index).Tag, InStr(cmdRechPlus(Index).Tag, "_") + 1) = "Prop" Then
            ' Both branches read the same dnupro control, so the child form's name does not change
            ' the result.
            If ActiveMdiChild.Name = "frmBati" Then
                sDNUPLA = (FindControl(ActiveMdiChild, "dnupro").Text)
            Else
                sDNUPLA = (FindControl(ActiveMdiChild, "dnupro").Text)
            End If

            ' Only the tab and the field are set here. The search itself runs through the shared
            ' CommandBar call at the end.
            tbRech.SelectedTab = tbRech.TabPages("TabEntiteProp")
            PropDNUPRO.Text = sDNUPLA


        ElseIf Mid(cmdRechPlus(Index).Tag, InStr(cmdRechPlus(Index).Tag, "_") + 1) = "Parc" Then
            Dim ctlCCOPRE As System.Windows.Forms.Control = FindControl(ActiveMdiChild, "ccopre")
            Dim ctlCCOSEC As System.Windows.Forms.Control = FindControl(ActiveMdiChild, "ccosec")
            Dim ctlDNUPLA As System.Windows.Forms.Control = FindControl(ActiveMdiChild, "dnupla")

            ' And, not AndAlso, evaluates all three tests. If any control is missing, nothing is
            ' copied, but the search at the end still runs with whatever the fields hold.
            If ctlCCOPRE IsNot Nothing And ctlCCOSEC IsNot Nothing And ctlDNUPLA IsNot Nothing Then
                sCCOPRE = ctlCCOPRE.Text
                sCCOSEC = ctlCCOSEC.Text
                sDNUPLA = ctlDNUPLA.Text

                tbRech.SelectedTab = tbRech.TabPages("TabEntiteParc")
                ParcCCOPRE.Text = sCCOPRE
                ParcCCOSEC.Text = sCCOSEC
                ParcDNUPLA.Text = sDNUPLA
            End If

        ElseIf Mid(cmdRechPlus(Index).Tag, InStr(cmdRechPlus(Index).Tag, "_") + 1) = "PDL" Then
            Dim ctlPdl As System.Windows.Forms.Control = FindControl(ActiveMdiChild, "gpdl")

            If ctlPdl IsNot Nothing Then
                ' A building with an empty gpdl field stops here with a message, and no search
                ' runs.
                If ctlPdl.Text = "" Then
                    MsgBox("Ce bâtiment ne fait pas partie d'une PDL")
                    Exit Sub
                End If
                Dim ctlInvar As System.Windows.Forms.Control = FindControl(ActiveMdiChild, "invar")
                ' Builds a Jet LIKE pattern with * wildcards. It matches a Lot row whose memo
                ' contains "invarl{" followed by the building's invar text, with spaces removed
                ' and passed through AnalyseChaine, then "}".
                sRequete = "Select ccopre, ccosec, dnupla, dnupdl From Lot Where memo like " & Chr(34) _
                            & "*invarl{" & AnalyseChaine(Replace(ctlInvar.Text, " ", "")) & "}*" & Chr(34) & " "
                Dim rsPDL As DAO.Recordset

                ' Only the first matching row is used to fill the PDL tab.
                rsPDL = BD_AccesMsJet.MsJet_ExecReq(cnn, sRequete)
                If Not rsPDL.EOF Then
                    tbRech.SelectedTab = tbRech.TabPages("TabEntitePDL")
                    PDLCCOPRE.Text = LectEnreg.DORROREL_PrendreValeur(rsPDL.Fields("ccopre").Value)
                    PDLCCOSEC.Text = LectEnreg.DORROREL_PrendreValeur(rsPDL.Fields("ccosec").Value)
                    PDLDNUPLA.Text = LectEnreg.DORROREL_PrendreValeur(rsPDL.Fields("dnupla").Value)
                    PDLdnupdl.Text = LectEnreg.DORROREL_PrendreValeur(rsPDL.Fields("dnupdl").Value)
                    ' The recordset is closed in both branches before the method continues or
                    ' leaves.
                    rsPDL.Close()
                Else
                    rsPDL.Close()
                    MsgBox("PDL " & ctlInvar.Text & " non trouvée!")
                    Exit Sub
                End If
            End If

        ElseIf Mid(cmdRechPlus(Index).Tag, InStr(cmdRechPlus(Index).Tag, "_") + 1) = "Bati" Then
            ' The first three characters go to BatiInseeInvar and the rest to BatiInvar, with
            ' spaces removed. For "123 4567890", that gives "123" and "4567890".
            Dim ctlInvar As System.Windows.Forms.Control = FindControl(ActiveMdiChild, "invarl")

            If ctlInvar IsNot Nothing Then

                Dim sInvarl As String = Mid(ctlInvar.Text, 1, 3)
                Dim sInvar As String = Mid(ctlInvar.Text, 4)

                tbRech.SelectedTab = tbRech.TabPages("TabEntiteBati")
                BatiInseeInvar.Text = Replace(sInvarl, " ", "")
                BatiInvar.Text = Replace(sInvar, " ", "")
            End If

        ElseIf cmdRechPlus(Index).Tag = "6034/6035" Then
            ' This tag opens a menu and returns, so the search command is not run and the user's
            ' menu choice decides what happens next.
            PopupMenu(Me, mnu60346035, ToolStripDropDownDirection.Left)
            Exit Sub
        End If

        ' Every branch that did not exit reaches this point, so the search runs on the fields just
        ' filled, even when nothing was copied.
        CommandBar_Click(CommandBar.Item(0), New System.EventArgs())
        Exit Sub
        Resume Next
    End Sub

    ''' <summary>
    ''' Fetches the text stored for clememo in MEMOPDF, turns it into a file with
    ''' sCommunB64VersFichier, and opens that file with ExecFichier. Single quotes in the key are
    ''' doubled so they stay inside the SQL literal.
    ''' </summary>
    Private Function Ouvrir60346035(ByRef clememo As String) As Boolean
        Dim rsDoc As DAO.Recordset
        Dim sCmd As String
        Dim pdfB64 As String
        Dim cheminfich As String

        sCmd = "SELECT Memopdf from MEMOPDF where clememo = '" & Replace(clememo, "'", "''") & "'" _
                      & " and typememo = 'pdf'"
        rsDoc = BD_AccesMsJet.MsJet_ExecReq(cnn, sCmd)
        ' A missing recordset, no row and an empty value each end with the same critical message.
        If rsDoc Is Nothing Then
            MsgBox("6034/6035 non présents !", MsgBoxStyle.Critical)
            Exit Function
        End If

        If Not rsDoc.EOF Then
            pdfB64 = (rsDoc.Fields.Item("memopdf").Value)
            rsDoc.Close()
        Else
            rsDoc.Close()
            MsgBox("6034/6035 non présents !", MsgBoxStyle.Critical)
            Exit Function
        End If


        If pdfB64 <> "" Then
            cheminfich = sCommunB64VersFichier(pdfB64)
            ' The path is split at its last backslash, so "D:\tmp\doc.pdf" gives the folder
            ' "D:\tmp" and the name "doc.pdf".
            ExecFichier(Me, Strings.Left(cheminfich, InStrRev(cheminfich, "\") - 1), Mid(cheminfich, InStrRev(cheminfich, "\") + 1))
        Else
            MsgBox("6034/6035 non présents !", MsgBoxStyle.Critical)
        End If


    End Function

    ''' <summary>
    ''' Returns the owner number from the active child's dnupro control, or from the current record
    ''' of entiteProp.lstEnreg when no such control is found.
    ''' </summary>
    Private Function RechProp() As String
        On Error GoTo RP

        Dim sprop As String = ""
        ' Declared As Object, so .Text is resolved late under Option Strict Off.
        Dim ctlDNUPRO As Object
        ctlDNUPRO = FindControl(ActiveMdiChild, "dnupro")
        If ctlDNUPRO IsNot Nothing Then
            sprop = ctlDNUPRO.Text
        Else
            sprop = (entiteProp.lstEnreg.Fields("dnupro").Value).ToString
        End If
        Return sprop
RP:
        ' Only error numbers 730 and 91 retry with the entiteProp record. Every other error
        ' returns an empty string.
        If Err.Number = 730 Or Err.Number = 91 Then
            If entiteProp.lstEnreg IsNot Nothing Then
                sprop = (entiteProp.lstEnreg.Fields("dnupro").Value).ToString
                Return sprop
            Else
                Return ""
            End If
        Else
            Return ""
        End If
    End Function

    Private Sub cmdRechPrec_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRechPrec.Click

        ' Never moves below entry 1.
        If idRech > 1 Then
            idRech = idRech - 1
            RechHisto()
        End If
    End Sub

    Private Sub cmdRechSuiv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRechSuiv.Click

        ' At the last entry idRech stays where it is, but RechHisto still runs and replays the
        ' current entry.
        If idRech < UBound(TbHistoRech) Then
            idRech = idRech + 1
        End If
        RechHisto()
    End Sub

    ''' <summary>
    ''' Clears the search fields, then restores the tab index, commune index and label of entry
    ''' idRech. It refills the fields from that entry and runs RechercheEntite.
    ''' </summary>
    Public Sub RechHisto()


        ' Errors are skipped, so a missing entry or a bad index leaves the fields partly filled
        ' and the search still runs.
        On Error Resume Next
        ViderChampRech()

        tbRech.SelectedIndex = TbHistoRech(idRech).CodeRech
        ComboVille.SelectedIndex = TbHistoRech(idRech).CommuneRech
        lblRech.Text = (TbHistoRech(idRech).InfoRech)

        With TbHistoRech(idRech)
            Dim i As Integer
            ' tbrecherche holds control names and values in turns. The extra i = i + 1 plus the
            ' loop's own step moves two places each pass, reading names at 0, 2, 4 and values at
            ' 1, 3, 5.
            For i = 0 To UBound(.tbrecherche)
                Dim objCtrl As Control
                ' Controls are looked up on this form, not on ActiveMdiChild as in the other
                ' lookups.
                objCtrl = FindControl(Me, .tbrecherche(i))
                If objCtrl IsNot Nothing Then
                    objCtrl.Text = Trim(.tbrecherche(i + 1))
                End If
                i = i + 1
            Next
        End With

        RechercheEntite()
    End Sub

    Private Sub ComboInsee_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboInsee.SelectedIndexChanged

        ' The two combos are matched by index, so both lists must be in the same order. Setting
        ' ComboVille raises its own change handler, which loads the commune.
        If ComboInsee.SelectedIndex <> -1 Then
            If ComboVille.SelectedIndex = ComboInsee.SelectedIndex Then
            Else
                ComboVille.SelectedIndex = ComboInsee.SelectedIndex
            End If
        End If
    End Sub

    Public Sub ComboInsee_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboInsee.Leave

        Dim i As Integer
        Dim tbinfo() As String
        ' collCodeCommune is 1-based, so entry i maps to combo index i - 1. Typed text is compared
        ' with the last three characters of the second "|" field of each entry. If nothing
        ' matches, the selection stays as it was.
        For i = 1 To collCodeCommune.Count
            tbinfo = Split(collCodeCommune.Item(i), "|")
            If ComboInsee.Text = Strings.Right(tbinfo(1), 3) Then
                ComboInsee.SelectedIndex = i - 1
                Exit For
            End If
        Next

    End Sub

    Private Sub ComboVille_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboVille.Leave

        On Error Resume Next
        Dim pos As Short

        For pos = 0 To ComboVille.Items.Count - 1

            ' The typed name is matched without regard to case, with surrounding spaces trimmed.
            If UCase(Trim(ComboVille.Text)) = UCase(VB6.GetItemString(ComboVille, pos)) Then
                ComboVille.SelectedIndex = pos
                Exit For

            End If

        Next
        ' Runs even when no item matched, so the current selection is reloaded either way.
        ComboVille_SelectedIndexChanged(ComboVille, New System.EventArgs())

    End Sub

    Private Sub ComboVille_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComboVille.SelectedIndexChanged


        On Error Resume Next

        Dim sDBCourante As String
        Dim nomcachebase As String
        Dim tbinfo() As String
        Dim sNumCommune As String
        Dim sCodeCommune As String
        Dim bChangement As Boolean

        ' TypeCD picks between two paths. A non-"PUB" mode can switch connections and reload lists
        ' each time. "PUB" builds a connection only while cnn is Nothing.
        If TypeCD <> "PUB" Then
            If ComboVille.SelectedIndex = -1 Then Exit Sub

            ' charge le SNe qui correspond a la base active en
            ' code barre

            Cursor.Current = Cursors.WaitCursor

            ' The item data is the commune number. RecupCodeCommune turns it into a
            ' "database|code" string, whose first field names the database and whose second field
            ' ends with the three-digit commune code.
            sNumCommune = VB6.GetItemData(ComboVille, ComboVille.SelectedIndex)

            'charge le bon cnn
            sCodeCommune = RecupCodeCommune(sNumCommune)
            tbinfo = Split(sCodeCommune, "|")
            sDBCourante = tbinfo(0)
            ComboInsee.Text = Strings.Right(tbinfo(1), 3)

            ' The connection changes only when the chosen database differs from DernCommune. If
            ' the switch fails, the method exits before any list is reloaded.
            If DernCommune = sDBCourante Then
                'on ne change pas de NumCommune
            Else
                'changement de commune il faut faire un changement de connection
                nomcachebase = tabCommune.Item(ComboVille.Text)

                'ok pour le changement de commune
                If BD_ChangeConnection(sDBCourante, nomcachebase) = True Then
                    DernCommune = sDBCourante
                    bChangement = True
                    NumCommune = Strings.Right(tbinfo(1), 3)
                    ' The navigator gets the new connection before CommandBar item 1 reloads the
                    ' entity control with it.
                    Navigateur.BD = cnn
                    'recharger le controle entité avec la connexion
                    CommandBar_Click(CommandBar.Item(1), New System.EventArgs())
                Else
                    Exit Sub
                End If
            End If

            If TypeCD = "CAD" Then
                ' After a switch, the cached record lists for buildings, parcels and streets are
                ' cleared so they are read again through the new connection. The lists below are
                ' reloaded on every selection.
                If bChangement Then
                    entiteBati.lstEnreg = Nothing
                    entiteParc.lstEnreg = Nothing
                    entiteVoie.lstEnreg = Nothing
                End If
                ChargeListeVoieCommuneCAD()

                ChargeCodeRivoliCommuneCAD()
                ChargeCodeVoieCommuneCAD()
                ChargePrefixeCommuneCAD()

                If ComboVille.Text <> "" Then
                    If tbRech.SelectedTab.Name = "TabEntiteParc" Then
                        ' The parcel street list is loaded only while the parcel tab is shown and
                        ' BdService is False.
                        If BdService = False Then
                            sNumCommune = ComboVille.Text
                            ChargeListeVoieCommuneParc(sNumCommune)
                        End If
                    End If
                End If

            End If

            Cursor.Current = System.Windows.Forms.Cursors.Arrow

        Else

            ' In this mode DernCommune is not updated. When cnn already exists, only the street
            ' list for the typed commune is reloaded.
            If ComboVille.SelectedIndex = -1 Then Exit Sub
            'si cnn est nothing donc on est dans le cachebase
            If cnn Is Nothing Then
                'le changement de commune en mode public
                ' charge le SNe qui correspond a la base active en
                ' code barre
                sNumCommune = VB6.GetItemData(ComboVille, ComboVille.SelectedIndex)

                'charge le bon cnn
                sCodeCommune = RecupCodeCommune(sNumCommune)
                tbinfo = Split(sCodeCommune, "|")
                sDBCourante = tbinfo(0)

                nomcachebase = tabCommune.Item(ComboVille.Text)

                'ok pour le changement de commune
                If BD_ChangeConnection(sDBCourante, nomcachebase) = True Then

                    ' Takes the commune number from the database name, starting Len(DptCD) - 1
                    ' characters after the first match of the department's two leading digits.
                    ' With DptCD "750" and name "DORROREL75056": the match is at 4, the start is 4 + 3
                    ' - 1 = 6, and the result is "056".
                    NumCommune = Mid(sDBCourante, InStr(sDBCourante, Strings.Left(DptCD, 2)) + Len(DptCD) - 1)
                    Navigateur.BD = cnn
                    'recharger le controle entité avec la connexion

                    CommandBar_Click(CommandBar.Item(1), New System.EventArgs())

                End If
            Else
                'on doit rechercher la liste des voies
                sNumCommune = ComboVille.Text
                ' Reached only when a connection already exists, so the street list comes from the
                ' current database.
                ChargeListeVoieCommunePUB(sNumCommune)
            End If


        End If
    End Sub

    Public Function RenvoieVal(ByRef chaine As Object) As String
        'sert à renvoyer Svide pour &nbsp; dans code HTML
        If chaine Is Nothing Then
            ' Nothing gives an empty string, while a blank value gives "&nbsp;", so the HTML cell
            ' is not left empty.
            RenvoieVal = ""
        ElseIf Trim(chaine.ToString) = "" Then
            RenvoieVal = "&nbsp;"
        Else
            RenvoieVal = chaine.ToString
        End If
    End Function

    ''' <summary>
    ''' Writes every header line of CADEnteteBati to FicDest. nbligne is ByRef, so the caller's
    ''' running line count grows by one for each line.
    ''' </summary>
    Public Sub EcrireEnteteBati(ByRef FicDest As Object, ByRef nbligne As Integer)
        'ecrire l'entete de la table Contribuable
        Dim i As Integer
        ' Errors are ignored, so a failed write still counts its line.
        On Error Resume Next
        For i = 0 To UBound(CADEnteteBati)
            PrintLine(FicDest, CADEnteteBati(i).txtLigne)
            nbligne = nbligne + 1
        Next
    End Sub

    ''' <summary>
    ''' Same as EcrireEnteteBati, using the CADEnteteNBat lines.
    ''' </summary>
    Public Sub EcrireEnteteNBat(ByRef FicDest As Object, ByRef nbligne As Integer)
        'ecrire les logos de la table Contribuable
        Dim i As Integer
        On Error Resume Next
        For i = 0 To UBound(CADEnteteNBat)
            PrintLine(FicDest, CADEnteteNBat(i).txtLigne)
            nbligne = nbligne + 1
        Next
    End Sub

    ''' <summary>
    ''' Copies each CADTitre line to FicDest. Lines containing "##" first have the placeholders
    ''' ##1## to ##7## replaced without regard to case, with RenvoieVal turning blank values into
    ''' &amp;nbsp;.
    ''' </summary>
    Public Sub EcrireTitreRP(ByRef FicDest As Object, ByRef nbligne As Integer, ByRef Prop As String, ByRef Direction As String)
        Dim i As Integer
        Dim sLigneTxt As String
        On Error Resume Next
        For i = 0 To UBound(CADTitre)
            If InStr(CADTitre(i).txtLigne, "##") Then
                sLigneTxt = CADTitre(i).txtLigne
                sLigneTxt = Replace(sLigneTxt, "##1##", RenvoieVal(AnneeCD), , , CompareMethod.Text)
                ' Only the first two characters of DptCD are used.
                sLigneTxt = Replace(sLigneTxt, "##2##", Mid(RenvoieVal(DptCD), 1, 2), , , CompareMethod.Text)
                sLigneTxt = Replace(sLigneTxt, "##3##", RenvoieVal(Direction), , , CompareMethod.Text)
                ' The code comes from the selected commune's RecupCodeCommune string, formatted,
                ' then cut to its last three characters.
                sLigneTxt = Replace(sLigneTxt, "##4##", RenvoieVal(Strings.Right(VB6.Format(RecupCodeCommune(VB6.GetItemData(ComboVille, ComboVille.SelectedIndex)), "0####"), 3)), , , CompareMethod.Text)
                sLigneTxt = Replace(sLigneTxt, "##5##", RenvoieVal((ComboVille.Text)), , , CompareMethod.Text)
                sLigneTxt = Replace(sLigneTxt, "##6##", RenvoieVal(numrolerp), , , CompareMethod.Text)
                sLigneTxt = Replace(sLigneTxt, "##7##", RenvoieVal(Prop), , , CompareMethod.Text)

                PrintLine(FicDest, sLigneTxt)
                nbligne = nbligne + 1
            Else

                PrintLine(FicDest, CADTitre(i).txtLigne)
                nbligne = nbligne + 1
            End If
        Next
    End Sub

End Class
