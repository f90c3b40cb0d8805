' Starts the application and fills its search lists. Main loads two helper libraries, shows a
' splash, reads the command line, sets BdService from NumCD and opens the Access base. It then
' calls Ges_TypeCD to shape MDIDGI for the current TypeCD, loads that type's lists, sizes the
' window and runs the message loop. Each Charge routine clears one combo of MDIDGI and refills it
' from a DAO query, run through MsJet_ExecReq on cnn or on MDIDGI.Navigateur.BD; the TF, TH and TP
' ones filter on the text already typed in the combo. Ges_TypeCD writes MDIDGI_Width,
' MDIDGI_Height, Form_Width and Form_Height, which Main reads afterwards, so it must run first.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module Depart
    '--------------------------------------------------------------------------------------------------------
    '   FICHIER : Démarrage DORROREL (Declare + Main)
    '   ANALYSE : Voir ANALYSE.TXT
    '   CREATION : 04/99
    '--------------------------------------------------------------------------------------------------------

    Sub Main()
        Dim BdSousRepertoire As String
        ' rc and hdl keep what loadProcInDLL returns, and every exit path below hands both back to
        ' unloadDLL.
        Dim rc As Integer, hdl As Integer
        'DONNE LA POSSIBILITE DE GERER DES STYLES { UXTHEME, MANIFEST}
        System.Windows.Forms.Application.EnableVisualStyles()
        System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)
        rc = loadProcInDLL("msjdt35.dll", "a")
        hdl = loadProcInDLL("AttacheFichier.dll", "Base64CompresseeVersFichier")

        Cursor.Current = Cursors.WaitCursor
        'INIT
        frmSplash1.Show()
        frmSplash1.lblLicenseTo.Text = "Licence accordée par le BRADATOR "
        frmSplash1.Refresh()
        ' DoEvents lets the splash paint its label before the blocking startup work that follows.
        Application.DoEvents()

        ' Command() gives the program's command-line arguments; with none there is nothing to
        ' decode, so the program warns, releases both libraries and ends.
        If Command() = "" Then
            MsgBox("Ligne de commande erronée")
            unloadDLL(rc)
            unloadDLL(hdl)
            End
        End If

        ' The argument string goes through DecrypterCommand before NumCD or TypeCD is read
        ' anywhere below.
        DecrypterCommand(Command())
        BdService = False
        ' InStr with CompareMethod.Text ignores case, so "_S" or "_s" anywhere in NumCD sets
        ' BdService; for example "59_S" gives position 3, which is greater than 0.
        If InStr(1, NumCD, "_S", CompareMethod.Text) > 0 Then
            BdService = True
        End If

        'CONNEXION BD 
        If Not BD_ConnexionACCESS(BdSousRepertoire) Then
            ' On a failed connection the cursor is reset and both libraries are released before
            ' the process stops.
            Cursor.Current = Cursors.Arrow
            unloadDLL(rc)
            unloadDLL(hdl)
            Application.Exit()
            End
        End If

        'DEBUT TRAITEMENT------------------------------------------
        On Error Resume Next
        ' From the On Error Resume Next above, a failing statement in the rest of startup is
        ' skipped and the next one runs.
        frmSplash1.Close()
        MDIDGI.Show()

        ' Ges_TypeCD has to come here: it shows the entities, removes tabs and sets the size
        ' variables read near the end of Main.
        Ges_TypeCD()
        MDIDGI.ComboVille.Focus()
        ' Setting SelectedIndex raises the combo's SelectedIndexChanged event, so the first
        ' commune is already chosen when Navigateur.GesPosition runs; an empty list leaves nothing
        ' selected.
        If MDIDGI.ComboVille.Items.Count > 0 Then MDIDGI.ComboVille.SelectedIndex = 0

        MDIDGI.Navigateur.GesPosition()

        ' Both kinds of base start with AfficherTPCFE False and TPCFE set to AFFICHER_CFE.
        If BdService Then
            AfficherTPCFE = False
            TPCFE = AFFICHER_CFE
        Else
            AfficherTPCFE = False
            TPCFE = AFFICHER_CFE
        End If

        Select Case TypeCD
            Case "IR"
                ' IR fills its commune and CDI lists now; the IR street list is filled per commune
                ' by ChargeListeVoieCommuneIR.
                ChargeListeIR()
                ChargeListeNomCommuneIR()
                ChargeListeLibelleCdiIR()
            Case "PUB"
                ChargeListeNomCommunePUB()
                MDIDGI.ComboInsee.Visible = False
            Case Else
                'LIEN PARCELLAIRE
                If BdService = False And TypeCD = "CAD" Then
                    MDIDGI.LabelParcLibVoie.Visible = True
                    MDIDGI.ParcLibVoie.Visible = True
                    MDIDGI.Label2(12).Visible = False
                    MDIDGI.ParcCCORIV.Visible = False
                Else
                    MDIDGI.LabelParcLibVoie.Visible = False
                    MDIDGI.ParcLibVoie.Visible = False
                    MDIDGI.Label2(12).Visible = True
                    MDIDGI.ParcCCORIV.Visible = True
                End If

                MDIDGI.ComboVille.BringToFront()
                MDIDGI.ComboInsee.BringToFront()
        End Select

        Cursor.Current = Cursors.Arrow
        ' Both libraries are released here, before Application.Run, so nothing after startup
        ' relies on them through rc or hdl.
        unloadDLL(rc)
        unloadDLL(hdl)

        'MAJ LOGO
        MDIDGI.pctCacher.Width = Form_Width
        MDIDGI.pctCacher.Height = Form_Height
        MDIDGI.Width = VB6.TwipsToPixelsX(MDIDGI_Width)
        MDIDGI.Height = VB6.TwipsToPixelsY(MDIDGI_Height)
        MDIDGI.MajTousCtrlRecherche()

        ' Application.Run blocks here until MDIDGI closes.
        System.Windows.Forms.Application.Run(MDIDGI)

    End Sub

    ''' <summary>
    ''' Lists the distinct street labels of one commune. Quotes are doubled, so "L'ISLE" is sent as
    ''' 'L''ISLE'. Null rows are skipped, and on any error the handler returns with the list as
    ''' filled so far.
    ''' </summary>
    Public Sub ChargeListeVoieCommunePUB(ByRef nomCommune As String)

        Dim rs As DAO.Recordset
        Dim req As String

        On Error GoTo err_

        MDIDGI.PUBLibVoie.Items.Clear()

        req = "Select distinct libelleVoie from commune where nomCommune = '" & Replace(nomCommune, "'", "''") & "'"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.PUBLibVoie.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop

        rs.Close()
        rs = Nothing

        Exit Sub
err_:

    End Sub
    ''' <summary>
    ''' PUBLibVoie is cleared with the communes because its streets belong to the commune chosen
    ''' earlier.
    ''' </summary>
    Public Sub ChargeListeNomCommunePUB()

        Dim rs As DAO.Recordset
        Dim req As String

        On Error GoTo err_

        MDIDGI.ComboVille.Items.Clear()
        MDIDGI.PUBLibVoie.Items.Clear()

        req = "Select distinct nomCommune from commune "
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.ComboVille.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop

        rs.Close()
        rs = Nothing

        Exit Sub
err_:

    End Sub

    ''' <summary>
    ''' Same as the PUB version but for the IR combos; IRLibVoie is emptied until a commune is
    ''' picked.
    ''' </summary>
    Public Sub ChargeListeNomCommuneIR()

        Dim rs As DAO.Recordset
        Dim req As String

        On Error GoTo err_

        MDIDGI.IRCommune.Items.Clear()
        MDIDGI.IRLibVoie.Items.Clear()

        req = "Select distinct nomCommune from commune "
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.IRCommune.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop

        rs.Close()
        rs = Nothing

        Exit Sub
err_:

    End Sub
    ''' <summary>
    ''' Takes the CDI labels from bconf rows with csper '000' whose CSDEP equals the first two
    ''' characters of DptCD; for example DptCD "590" gives '59'.
    ''' </summary>
    Public Sub ChargeListeLibelleCdiIR()

        Dim rs As DAO.Recordset
        Dim req As String

        On Error GoTo err_

        MDIDGI.IRCdi.Items.Clear()
        'RECUPERE LES CDI DU DEPT EN CSPER '000' 
        req = "Select distinct LSCD from bconf where csper = '000' and CSDEP = '" & Replace(Left(DptCD, 2), "'", "''") & "'"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields("LSCD").Value) Then MDIDGI.IRCdi.Items.Add(rs.Fields("LSCD").Value)
            Call rs.MoveNext()
        Loop

        rs.Close()
        rs = Nothing

        Exit Sub
err_:

    End Sub
    ''' <summary>
    ''' Fills IRLibVoie with the streets of the given commune, doubling quotes as in the PUB
    ''' version.
    ''' </summary>
    Public Sub ChargeListeVoieCommuneIR(ByRef nomCommune As String)

        Dim rs As DAO.Recordset
        Dim req As String

        On Error GoTo err_

        MDIDGI.IRLibVoie.Items.Clear()

        req = "Select distinct libelleVoie from commune where nomCommune = '" & Replace(nomCommune, "'", "''") & "'"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.IRLibVoie.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop

        rs.Close()
        rs = Nothing

        Exit Sub
err_:

    End Sub

    ''' <summary>
    ''' The CAD loaders switch to the wait cursor and return to Default both after the loop and in
    ''' the error handler.
    ''' </summary>
    Public Sub ChargeListeVoieCommuneCAD()
        Dim rs As DAO.Recordset
        Dim req As String

        On Error GoTo err_
        Cursor.Current = Cursors.WaitCursor

        MDIDGI.VoieLibelle.Items.Clear()

        req = "Select distinct libelle from voie"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.VoieLibelle.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop
        Cursor.Current = Cursors.Default
        rs.Close()
        rs = Nothing

        Exit Sub
err_:
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds entries "libelle (ccoriv)" in label order; for example "RUE HAUTE" with "0123" gives
    ''' "RUE HAUTE (0123)". DISTINCT applies to the pair, so one label with two codes yields two
    ''' entries.
    ''' </summary>
    Public Sub ChargeListeVoieCommuneParc(ByRef nomCommune As String)

        Dim rs As DAO.Recordset
        Dim req As String
        Dim i As Short

        On Error GoTo err_

        MDIDGI.ParcLibVoie.Items.Clear()

        i = 0
        req = "Select distinct libelle,ccoriv from voie order by libelle"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            ' A row with either column null is skipped and i stays put, so each Insert still lands
            ' at the end of the list.
            If Not IsDBNull(rs.Fields("libelle").Value) And Not IsDBNull(rs.Fields("ccoriv").Value) Then
                MDIDGI.ParcLibVoie.Items.Insert(i, rs.Fields("libelle").Value & " (" & rs.Fields("ccoriv").Value & ")")
                i = i + 1
            End If
            Call rs.MoveNext()
        Loop

        rs.Close()
        rs = Nothing

        Exit Sub
err_:
    End Sub

    ''' <summary>
    ''' Fills voieCCORIV with the distinct street codes of voie.
    ''' </summary>
    Public Sub ChargeCodeRivoliCommuneCAD()
        Dim rs As DAO.Recordset
        Dim req As String
        On Error GoTo err_
        Cursor.Current = Cursors.WaitCursor

        MDIDGI.voieCCORIV.Items.Clear()

        req = "Select distinct ccoriv from voie"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.voieCCORIV.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop
        Cursor.Current = Cursors.Default
        rs.Close()
        rs = Nothing

        Exit Sub
err_:
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills voieCCOVOI with the distinct ccovoi values of voie.
    ''' </summary>
    Public Sub ChargeCodeVoieCommuneCAD()
        Dim rs As DAO.Recordset
        Dim req As String
        On Error GoTo err_
        Cursor.Current = Cursors.WaitCursor

        MDIDGI.voieCCOVOI.Items.Clear()

        req = "Select distinct ccovoi from voie"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.voieCCOVOI.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop
        Cursor.Current = Cursors.Default
        rs.Close()
        rs = Nothing

        Exit Sub
err_:
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills VoiePrefixe with the distinct ccopre values of parcelle, not of voie.
    ''' </summary>
    Public Sub ChargePrefixeCommuneCAD()
        Dim rs As DAO.Recordset
        Dim req As String

        On Error GoTo err_
        Cursor.Current = Cursors.WaitCursor

        MDIDGI.VoiePrefixe.Items.Clear()

        req = "Select distinct ccopre from parcelle"
        rs = MsJet_ExecReq(cnn, req)
        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields(0).Value) Then MDIDGI.VoiePrefixe.Items.Add(rs.Fields(0).Value)
            Call rs.MoveNext()
        Loop
        Cursor.Current = Cursors.Default
        rs.Close()
        rs = Nothing

        Exit Sub
err_:
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds suggestions from TF memos. The query keeps rows whose stored memo matches, each memo
    ''' is decoded with DORROREL_DecoderChaine, and ExtraireLibelles adds every piece between exp1
    ''' and exp2 to colVoie. Because colVoie is keyed, each label is kept once across all rows.
    ''' </summary>
    Public Sub ChargeListeVoieCommuneTF(ByRef combo As System.Windows.Forms.ComboBox, ByRef exp1 As String, ByRef exp2 As String)
        Dim rs As DAO.Recordset
        Dim req, memo As String
        Dim value As Object
        Dim ch As String
        Dim colVoie As Collection

        Cursor.Current = Cursors.WaitCursor

        ' The typed text is read before the combo is cleared, since both the query and the final
        ' filter need it.
        ch = combo.Text
        colVoie = New Collection
        On Error GoTo err_

        ' The LIKE test uses Jet's '*' wildcard and runs on the stored memo, before
        ' DORROREL_DecoderChaine. A row matches only when exp1, then the typed text, then a
        ' "}" appear in that order. The typed text is packed as the memo is (AnalyseChaine), so
        ' "2000" matches a stored "2" & Chr(235). Single quotes are doubled so the typed text
        ' stays inside the literal.
        req = "Select * From TF Where numtax <> 0 and numtax <> 999999 and memo like '*" & Replace(exp1, "'", "''") & "*" & Replace(AnalyseChaine(ch), "'", "''") & "*}*' "
        rs = MsJet_ExecReq(MDIDGI.Navigateur.BD, req)
        ' Items are cleared only after the query succeeds, so a failing query leaves the previous
        ' list in place.
        combo.Items.Clear()

        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields("memo").Value) Then
                memo = DORROREL_DecoderChaine(CStr(rs.Fields("memo").Value))
                ExtraireLibelles(colVoie, memo, exp1, exp2)
            End If
            Call rs.MoveNext()
        Loop

        ' The final filter keeps only labels containing the typed text, ignoring case; other
        ' labels from the same memo are dropped. For example, typed "gare" keeps "AV DE LA GARE"
        ' and drops "RUE HAUTE".
        For Each value In colVoie
            If InStr(1, value, ch, CompareMethod.Text) <> 0 Then combo.Items.Add(value)
        Next value

        rs.Close()
        rs = Nothing
        Cursor.Current = Cursors.Arrow
        colVoie = Nothing
        Exit Sub
err_:

    End Sub

    ''' <summary>
    ''' Suggests distinct TH street labels containing the typed text, wrapped in Jet '*' wildcards:
    ''' "GARE" becomes like '*GARE*'. Rows with numtax 0 or 999999 are left out.
    ''' </summary>
    Public Sub ChargeListeVoieCommuneTH(ByRef combo As System.Windows.Forms.ComboBox)

        Dim rs As DAO.Recordset
        Dim req As String

        Cursor.Current = Cursors.WaitCursor
        On Error GoTo err_

        req = "Select distinct libvoie From TH Where numtax <> 0 and numtax <> 999999 and libvoie like '*" & Replace(combo.Text, "'", "''") & "*' "
        rs = MsJet_ExecReq(MDIDGI.Navigateur.BD, req)
        combo.Items.Clear()

        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields("libvoie").Value) Then combo.Items.Add(rs.Fields("libvoie").Value)
            Call rs.MoveNext()
        Loop
        rs.Close()
        rs = Nothing

        Cursor.Current = Cursors.Arrow

        Exit Sub
err_:
    End Sub

    ''' <summary>
    ''' Same pattern for TP on ltafvo; rows with ncco null are left out.
    ''' </summary>
    Public Sub ChargeListeVoieCommuneTP(ByRef combo As System.Windows.Forms.ComboBox)

        Dim rs As DAO.Recordset
        Dim req As String

        Cursor.Current = Cursors.WaitCursor
        On Error GoTo err_

        req = "Select distinct ltafvo From TP Where ncco is not null and ltafvo like '*" & Replace(combo.Text, "'", "''") & "*' "
        rs = MsJet_ExecReq(MDIDGI.Navigateur.BD, req)
        combo.Items.Clear()

        Do While Not rs.EOF = True
            If Not IsDBNull(rs.Fields("ltafvo").Value) Then combo.Items.Add(rs.Fields("ltafvo").Value)
            Call rs.MoveNext()
        Loop
        rs.Close()
        rs = Nothing

        Cursor.Current = Cursors.Arrow

        Exit Sub
err_:

    End Sub

    ''' <summary>
    ''' Scans chaine for pieces opened by exp1 and closed by exp2. Example with "{" and "}" on
    ''' "a{RUE X}b{AV Y}": the first "{" is at 2 and the next "}" at 8, giving "RUE X". The search
    ''' resumes at 8, finds "{" at 10 and "}" at 15, giving "AV Y". No further "{" ends the loop.
    ''' </summary>
    Private Function ExtraireLibelles(ByRef col As Collection, ByRef chaine As String, ByRef exp1 As String, ByRef exp2 As String)
        Dim ndx1, ndx2 As Integer
        Dim Morceau As String

        ndx1 = 1
        ndx2 = 1

        On Error Resume Next

        Do While ndx2 <> 0
            ndx2 = InStr(ndx1, chaine, exp1, CompareMethod.Text)
            If ndx2 <> 0 Then
                ndx1 = InStr(ndx2, chaine, exp2, CompareMethod.Text)
                ' No exp2 after the last exp1: that piece is not closed and the scan ends.
                If ndx1 = 0 Then Exit Do
                ' Right(Left(chaine, ndx1), ndx1 - ndx2 + 1) keeps positions ndx2 through ndx1
                ' inclusive, 7 characters in the first step above; Replace then strips every exp1
                ' and exp2 inside the piece.
                Morceau = Right(Left(chaine, ndx1), ndx1 - ndx2 + 1)
                Morceau = Replace(Replace(Morceau, exp2, ""), exp1, "")
                ' Adding a key that already exists raises an error, which Resume Next skips, so
                ' the first copy is kept. Collection keys ignore case, so "Rue X" after "RUE X" is
                ' dropped too.
                col.Add(Morceau, Morceau)
            End If
        Loop

    End Function

    ''' <summary>
    ''' Collection.Item raises an error for a missing key, and the handler turns that into False.
    ''' Keys are compared ignoring case.
    ''' </summary>
    Public Function EstDansColl(ByRef coll As Collection, ByRef cle As String) As Boolean

        On Error GoTo err_
        Dim obj As Object

        obj = coll.Item(cle)
        EstDansColl = True
        Exit Function

err_:
        EstDansColl = False

    End Function

    Public Sub ChargeListeIR()

        On Error GoTo err_

        Cursor.Current = Cursors.WaitCursor

        Cursor.Current = Cursors.Arrow
        Exit Sub
err_:
        Cursor.Current = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Shapes MDIDGI for TypeCD. It counts the ctlEntite controls of that type, removes the tabs of
    ''' other types, moves fields and buttons, selects the entry entity for Navigateur and sets the
    ''' window size variables.
    ''' </summary>
    Sub Ges_TypeCD()

        Dim i As Short
        Dim ctl As ctlEntite

        NbEntite = 0
        For i = 0 To MDIDGI.pctNavig.Controls.Count - 1
            If TypeOf MDIDGI.pctNavig.Controls.Item(i) Is ctlEntite Then
                ctl = MDIDGI.pctNavig.Controls.Item(i)
                If ctl.TypeCD = TypeCD Then
                    NbEntite = NbEntite + 1
                    ' Only root entities (Pere empty) are made visible; child entities of the same
                    ' type are counted but left as they are.
                    If ctl.Pere = "" Then ctl.Visible = True
                End If
            End If
        Next i
        ' Navigateur receives the count of entities of the current type, not of every ctlEntite.
        MDIDGI.Navigateur.NbEntite = NbEntite

        'REDIMENTIONNE LE PICTURE CONTENANT LES CONTROLS DE RECHERCHE
        ' Mono gives a docked panel its height back when the window moves: it is hidden as well.
        If TypeCD <> "CAD" Then MDIDGI.pctTop.Height = 0 : MDIDGI.pctTop.Visible = False

        'SELECTIONNE L'ASSISE QUI VA DEFINIR LES ENTITES PRINCIPALES

        MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntiteTEST)

        Select Case TypeCD
            Case "CAD"
                ' For CAD the search panel is 800 twips high (about 53 pixels at 96 DPI) and the
                ' tabs of the tax types are removed; a non-service base also loses the PDL and
                ' Voie tabs.
                MDIDGI.pctRech.Height = VB6.TwipsToPixelsY(800)
                MDIDGI.Navigateur.EntiteEntree = "entiteParc"
                MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntiteTFRedevable)
                MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntiteTHRedevable)
                MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntiteTPContribuable)
                MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntitePUBRedevable)
                MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntiteIRRedevable)
                If BdService = False Then
                    MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntitePDL)
                    MDIDGI.tbRech.TabPages.Remove(MDIDGI.TabEntiteVoie)
                End If
                ' The tab click handler is called directly, with Nothing as sender, once the tabs
                ' are removed, so it acts on the remaining set.
                MDIDGI.TbRech_ClickEvent(Nothing, New System.EventArgs())
                MDIDGI.ToolTip1.SetToolTip(MDIDGI.CommandBar.Item(2), "Vue RP")

                MODE_1024 = False
                ' The Stats button cmdRechPlus(3) appears only when the base kind matches
                ' DestinataireCD: a service base sent to "SERVICE" or a non-service base sent to
                ' "COMMUNE". Its Tag carries the search criterion.
                If TypeCD = "CAD" And ((BdService = True And DestinataireCD = "SERVICE") Or (BdService = False And DestinataireCD = "COMMUNE")) Then
                    MDIDGI.cmdRechPlus(3).Text = "Stats"
                    MDIDGI.ToolTip1.SetToolTip(MDIDGI.cmdRechPlus(3), "Fiches 6034/6035")
                    MDIDGI.cmdRechPlus(3).Visible = True
                    MDIDGI.cmdRechPlus(3).Tag = "6034/6035" 'crit de rech
                End If

            Case "TF"
                MDIDGI.tbRech.SelectedIndex = MDIDGI.tbRech.TabPages.Item("TabEntiteTFRedevable").TabIndex
                MDIDGI.pctRech.Height = VB6.TwipsToPixelsY(1450)

                MDIDGI.Navigateur.EntiteEntree = "entiteTFRedevable"
                MDIDGI.UpdateCaption("VisuSolmeVan - TAXE FONCIERE ")
                ' On a non-service base the four service-only fields and their labels are hidden,
                ' and the difference and section fields move 2860 twips right, about 191 pixels at
                ' 96 DPI. Each move converts pixels to twips, adds the offset and converts back.
                If BdService = False Then
                    'Supprime les Variables spécifiques à la BD Service
                    MDIDGI.TFdnupro.Visible = False
                    MDIDGI.lbl_Tfdnupro.Visible = False
                    MDIDGI.TFdebmajic.Visible = False
                    MDIDGI.lbl_TFdebmajic.Visible = False
                    MDIDGI.TFnumfact.Visible = False
                    MDIDGI.lbl_TFnumfact.Visible = False
                    MDIDGI.TFNumSPI.Visible = False
                    MDIDGI.lbl_TFnumSpi.Visible = False
                    'Décale des champs de la BDC Particulier
                    MDIDGI.TFccdif.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.TFccdif.Left) + 2860)
                    MDIDGI.lbl_TFccdif.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.lbl_TFccdif.Left) + 2860)
                    MDIDGI.TFcsect.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.TFcsect.Left) + 2860)
                    MDIDGI.lbl_TFcsect.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.lbl_TFcsect.Left) + 2860)
                End If

                MDIDGI.CommandBar.Item(3).Visible = False 'ds Mode 1280 la barre est inutile
                ' CommandBar item 2 and cmdRechPlus 0 to 2 all move by the same 540 twips (36
                ' pixels at 96 DPI), keeping their spacing; TH, TP, PUB and IR repeat this.
                MDIDGI.CommandBar.Item(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.CommandBar.Item(2).Left) + 540)
                'barre de boutons du cadre de recheerche+
                MDIDGI.cmdRechPlus(0).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(0).Left) + 540)
                MDIDGI.cmdRechPlus(1).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(1).Left) + 540)
                MDIDGI.cmdRechPlus(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(2).Left) + 540)

                MODE_1024 = False

            Case "TH"
                MDIDGI.tbRech.SelectedIndex = MDIDGI.tbRech.TabPages.Item("TabEntiteTHRedevable").TabIndex
                MDIDGI.pctRech.Height = VB6.TwipsToPixelsY(1450)
                MDIDGI.Navigateur.EntiteEntree = "entiteTHRedevable"
                MDIDGI.UpdateCaption("VisuSolmeVan - TAXES D'HABITATION ")
                ' TH hides its own service-only fields and shifts its difference and section
                ' fields by the same 2860 twips as TF.
                If BdService = False Then
                    'Supprime les Variables spécifiques à la BD Service
                    MDIDGI.THinvar.Visible = False
                    MDIDGI.lbl_THinvar.Visible = False
                    MDIDGI.THnumfip.Visible = False
                    MDIDGI.lbl_THnumfip.Visible = False
                    MDIDGI.THnumfact.Visible = False
                    MDIDGI.lbl_THnumfact.Visible = False
                    MDIDGI.THNumSPI.Visible = False
                    MDIDGI.lbl_THnumspi.Visible = False
                    'Décale des champs de la BDC Particulier
                    MDIDGI.THccdif.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.THccdif.Left) + 2860)
                    MDIDGI.lbl_THccdif.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.lbl_THccdif.Left) + 2860)
                    MDIDGI.THsect.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.THsect.Left) + 2860)
                    MDIDGI.lbl_THsect.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.lbl_THsect.Left) + 2860)
                End If

                MDIDGI.CommandBar.Item(3).Visible = False 'ds Mode 1280 la barre est inutile
                MDIDGI.CommandBar.Item(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.CommandBar.Item(2).Left) + 540)
                'barre de boutons du cadre de recheerche+
                MDIDGI.cmdRechPlus(0).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(0).Left) + 540)
                MDIDGI.cmdRechPlus(1).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(1).Left) + 540)
                MDIDGI.cmdRechPlus(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(2).Left) + 540)

                MODE_1024 = False

            Case "TP"
                MDIDGI.tbRech.SelectedIndex = MDIDGI.tbRech.TabPages.Item("TabEntiteTPContribuable").TabIndex
                MDIDGI.pctRech.Height = VB6.TwipsToPixelsY(1450)
                MDIDGI.Navigateur.EntiteEntree = "entiteTPContribuable"
                MDIDGI.UpdateCaption("VisuSolmeVan - COTISATION FONCIERE DES ENTREPRISES / IFER ")
                ' TP hides only its invoice and NIC fields on a non-service base and moves nothing
                ' else.
                If BdService = False Then
                    'Supprime les Variables spécifiques à la BD Service
                    MDIDGI.TPfacture.Visible = False
                    MDIDGI.lbl_TPfacture.Visible = False
                    MDIDGI.TPNic.Visible = False
                    MDIDGI.lbl_TPNic.Visible = False
                End If
                MDIDGI.CommandBar.Item(3).Visible = False 'ds Mode 1280 la barre est inutile
                MDIDGI.CommandBar.Item(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.CommandBar.Item(2).Left) + 540)
                'barre de boutons du cadre de recheerche+
                MDIDGI.cmdRechPlus(0).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(0).Left) + 540)
                MDIDGI.cmdRechPlus(1).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(1).Left) + 540)
                MDIDGI.cmdRechPlus(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(2).Left) + 540)
                MODE_1024 = False

            Case "PUB"
                MDIDGI.tbRech.SelectedIndex = MDIDGI.tbRech.TabPages.Item("TabEntitePUBRedevable").TabIndex
                MDIDGI.pctRech.Height = VB6.TwipsToPixelsY(1450)
                MDIDGI.Navigateur.EntiteEntree = "entitePUBRedevable"
                MDIDGI.UpdateCaption("VisuSolmeVan - PUBLICITE DE L'IMPOT ")

                MDIDGI.CommandBar.Item(3).Visible = False 'ds Mode 1280 la barre est inutile
                MDIDGI.CommandBar.Item(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.CommandBar.Item(2).Left) + 540)
                'barre de boutons du cadre de recheerche+
                MDIDGI.cmdRechPlus(0).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(0).Left) + 540)
                MDIDGI.cmdRechPlus(1).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(1).Left) + 540)
                MDIDGI.cmdRechPlus(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(2).Left) + 540)
                ' PUB moves CommandBar item 2 with the others, then hides it.
                MDIDGI.CommandBar.Item(2).Visible = False  'la barre de boutons disparaît
                MODE_1024 = False

            Case "IR"
                MDIDGI.pctRech.Height = VB6.TwipsToPixelsY(1450)
                MDIDGI.Navigateur.EntiteEntree = "entiteIRRedevable"
                MDIDGI.UpdateCaption("VisuSolmeVan - IMPOT SUR LE REVENU ")

                MDIDGI.tbRech.SelectedIndex = MDIDGI.tbRech.TabPages.Item("TabEntiteIRRedevable").TabIndex
                ' IRCommune (with its own label) takes the place of the commune combos.
                MDIDGI.ComboVille.Visible = False
                MDIDGI.ComboInsee.Visible = False
                MDIDGI.CommandBar.Item(3).Visible = False 'ds Mode 1280 la barre est inutile
                MDIDGI.CommandBar.Item(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.CommandBar.Item(2).Left) + 540)
                'barre de boutons du cadre de recheerche+
                MDIDGI.cmdRechPlus(0).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(0).Left) + 540)
                MDIDGI.cmdRechPlus(1).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(1).Left) + 540)
                MDIDGI.cmdRechPlus(2).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(MDIDGI.cmdRechPlus(2).Left) + 540)
                MDIDGI.CommandBar.Item(2).Visible = True  ' la barre de boutons intervientnormalement
                MODE_1024 = False
            Case Else
                MODE_1024 = False
        End Select
        'toujours en 1024
        MODE_1024 = True

        ' MODE_1024 is set True just above, after any value the case gave it, so the sizes are
        ' 15360 by 10810 twips; Form_Width and Form_Height are 0 in both branches.
        If MODE_1024 Then
            MDIDGI_Width = 15360
            MDIDGI_Height = 10810
            Form_Width = 0
            Form_Height = 0
        Else
            MDIDGI_Width = 12000
            MDIDGI_Height = 8445
            Form_Width = 0
            Form_Height = 0

        End If

    End Sub

End Module
