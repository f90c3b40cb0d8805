''' <summary>
''' Cadastre (CAD): search, navigation and the screens, on the sample of stubs/sample/CAD.sql
''' (SAINT-EXEMPLE: parcels AB 12 and AB 13 of account A00012, 001 ZC 5 with PDL 001).
''' </summary>
Public Class CadTests

    ' The user's click on a label of the navigator (labels take no focus).
    Private Shared Sub Cliquer(ByVal c As Control)
        ' OnClick is protected, so it is reached by reflection. Calling it raises the control's
        ' Click handlers directly, with no focus change and no PerformClick, which text boxes and
        ' labels do not have.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' The user's click on a button: it takes the focus, then clicks.
    Private Shared Sub Appuyer(ByVal b As Button)
        ' Focus comes first so that the previously focused control runs its Leave and Validating
        ' handlers before the click, as it would with a mouse click.
        b.Focus()
        b.PerformClick()
    End Sub

    ' Picks the tab, types the criteria (control, text, ...) and clicks "Rechercher".
    Private Shared Sub Chercher(ByVal onglet As String, ByVal ParamArray saisies() As Object)
        ' The tab is looked up by its Name, for example "TabEntiteParc". The criteria typed below
        ' belong to this tab's controls.
        MDIDGI.tbRech.SelectedTab = MDIDGI.tbRech.TabPages(onglet)
        ' The arguments come in pairs: an even index holds a control and the next index holds its
        ' text, so an odd count fails on saisies(i + 1). With no pairs at all, as in
        ' Chercher("TabEntiteProp"), the search runs with empty criteria.
        For i As Integer = 0 To saisies.Length - 1 Step 2
            ' Each box gets the focus before its text is set, so it sees the same focus events as
            ' when the user types into it.
            DirectCast(saisies(i), Control).Focus()
            DirectCast(saisies(i), Control).Text = CStr(saisies(i + 1))
        Next
        ' Appuyer moves the focus to the button, which takes it off the last criteria box before
        ' the click.
        Appuyer(MDIDGI.CommandBar(0))
    End Sub

    ''' <summary>
    ''' The screen most recently opened by a click on the navigator is the active MDI child; tests
    ''' compare its Name or its fields.
    ''' </summary>
    Private Shared Function Ecran() As Form
        Return MDIDGI.ActiveMdiChild
    End Function

    ''' <summary>
    ''' The control is found by name on the active screen and its Text is returned as displayed,
    ''' with the screen's own formatting.
    ''' </summary>
    Private Shared Function Champ(ByVal nom As String) As String
        Return FindControl(MDIDGI.ActiveMdiChild, nom).Text
    End Function

    ''' <summary>
    ''' Section AB gives two parcels. The first becomes current, and each related entity (owner,
    ''' street, local, SUF, PEV) shows the first record linked to it, with an "n/total" counter on
    ''' its button.
    ''' </summary>
    <Fact>
    Public Sub ParcelSearch_FillsEntiteParcAndItsRelatedEntities()
        Demarrer("CAD")
        SurIU(Sub()
                  Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                  Assert.Empty(Messages)
                  Assert.Equal("PARCELLE 1/2", MDIDGI.entiteParc.cmdEntite.Text)
                  Assert.Equal("AB 12", MDIDGI.entiteParc.txtEntiteCourante.Text.Trim())
                  Assert.Equal("MARTIN/PIERRE", MDIDGI.entiteProp.txtEntiteCourante.Text)
                  Assert.Equal("PROPRIETAIRE 1/2", MDIDGI.entiteProp.cmdEntite.Text)
                  Assert.Equal("DES LILAS", MDIDGI.entiteVoie.txtEntiteCourante.Text)
                  Assert.Equal("0010012345", MDIDGI.entiteBati.txtEntiteCourante.Text)
                  Assert.Equal("Suf 1/1", MDIDGI.entiteSUF.cmdEntite.Text)
                  Assert.Equal("Pev 1/2", MDIDGI.entitePEV.cmdEntite.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub Arrows_MoveToTheNextRecord_TheRelatedEntitiesFollow()
        Demarrer("CAD")
        SurIU(Sub()
                  Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                  ' The right arrow moves to AB 13. Its street and local differ, and the other
                  ' entities are refilled from that parcel.
                  Appuyer(MDIDGI.entiteParc.cmdDroite)
                  Assert.Equal("PARCELLE 2/2", MDIDGI.entiteParc.cmdEntite.Text)
                  Assert.Equal("LES GRANDS CHAMPS", MDIDGI.entiteVoie.txtEntiteCourante.Text)
                  Assert.Equal("LOCAL", MDIDGI.entiteBati.cmdEntite.Text)
                  ' dnupla is read on whatever screen is active, and shows the new current
                  ' parcel's number.
                  Assert.Equal("13", Champ("dnupla"))
                  ' A child entity walks the records of its parent's memo.
                  Assert.Equal("Suf 1/2", MDIDGI.entiteSUF.cmdEntite.Text)
                  ' Moving the SUF opens frmSUF for the second sub-parcel, B. The move both
                  ' changes the record and brings its screen forward.
                  Appuyer(MDIDGI.entiteSUF.cmdDroite)
                  Assert.Equal("frmSUF", Ecran().Name)
                  Assert.Equal("B", Champ("ccosub"))
                  Assert.Equal("PRES", Champ("dsgrpf"))
                  ' Going back to AB 12 restores its street, so the related entities are
                  ' recomputed in both directions.
                  Appuyer(MDIDGI.entiteParc.cmdGauche)
                  Assert.Equal("DES LILAS", MDIDGI.entiteVoie.txtEntiteCourante.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub ChargeEcran_FillsFrmParcFromTheMemo()
        Demarrer("CAD")
        SurIU(Sub()
                  Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                  ' Clicking the current parcel's text opens frmParc, filled from the record's
                  ' memo.
                  Cliquer(MDIDGI.entiteParc.txtEntiteCourante)
                  Dim f As frmParc = ZalmeTra.My.MyProject.Forms.frmParc
                  Assert.Same(f, Ecran())
                  ' The memo holds the date as ddmmyyyy, for example 15032010, and the screen
                  ' shows it as 15/03/2010.
                  Assert.Equal("15/03/2010", f.jdatat.Text)
                  Assert.Equal("URBAINE", f.gurbpa.Text)
                  Assert.Equal("T", f.dsrpar.Text)
                  Assert.True(f.gparbat.Checked)
                  Assert.Equal("DES LILAS", f.Libelle.Text)
                  ' NonVisible: the service's code is hidden outside a service database.
                  Assert.False(f.ccocif.Visible)
                  ' The "search more" button for the owner becomes visible once the parcel screen
                  ' is open; a later test uses it.
                  Assert.True(MDIDGI.cmdRechPlus(0).Visible)
              End Sub)
    End Sub

    <Fact>
    Public Sub EveryScreen_OpensFilledFromTheSample()
        ' This test starts with "-s", unlike the one above where ccocif stays hidden.
        Demarrer("CAD", "-s")
        SurIU(Sub()
                  Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                  Cliquer(MDIDGI.entiteParc.txtEntiteCourante)
                  Cliquer(MDIDGI.entiteSUF.txtEntiteCourante)
                  Assert.Equal("SOLS", Champ("dsgrpf"))
                  Cliquer(MDIDGI.entiteImpSUF.txtEntiteCourante)
                  Assert.Equal("11", Champ("bisufadcom"))
                  Cliquer(MDIDGI.entiteBati.txtEntiteCourante)
                  Dim b As frmBati = ZalmeTra.My.MyProject.Forms.frmBati
                  Assert.Equal("001 0012345", b.invar.Text)
                  Assert.Equal("MAISON", b.cconlc.Text)
                  ' OnMouseDown is protected and is invoked by reflection. It is a left click at y
                  ' 5 and at x equal to the width of the caption "Informations" plus 30 pixels, a
                  ' point to the right of that caption. Afterwards the general frame shows and the
                  ' information frame is hidden.
                  b.tbInfo.GetType().GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b.tbInfo, New Object() {New MouseEventArgs(MouseButtons.Left, 1, TextRenderer.MeasureText("Informations", b.tbInfo.Font).Width + 30, 5, 0)})
                  Assert.True(b.frmGene.Visible And Not b.frmInfo.Visible)
                  Assert.Equal("15/03/2010", b.jdatat.Text)
                  Cliquer(MDIDGI.entitePEV.txtEntiteCourante)
                  Assert.Equal("HABITATION", Champ("ccoaff"))
                  Assert.Equal("BUR", Champ("ccosgb"))
                  Cliquer(MDIDGI.entiteExoPEV.txtEntiteCourante)
                  Assert.Equal("50%", Champ("pexb"))
                  Assert.Equal("218", Champ("rcexba272"))
                  Cliquer(MDIDGI.entiteImpPEV.txtEntiteCourante)
                  Assert.Equal("frmImpPEV", Ecran().Name)
                  ' Only the digits are kept, so the check does not depend on the thousands
                  ' separator or the currency format: "4 360" gives "4360".
                  Assert.Equal("4360", New String(Champ("bipevlacom").Where(AddressOf Char.IsDigit).ToArray()))
                  Cliquer(MDIDGI.entiteDHA.txtEntiteCourante)
                  Assert.Equal("1", Champ("nbcuis"))
                  Cliquer(MDIDGI.entiteDep.txtEntiteCourante)
                  Assert.Equal("GARAGE", Champ("cconad"))
                  ' The local's second PEV has professional use. The DNH clicked next is taken
                  ' from this PEV, not the first one.
                  Appuyer(MDIDGI.entitePEV.cmdDroite)
                  Assert.Equal("PROFESSIONNEL", Champ("ccoaff"))
                  Cliquer(MDIDGI.entiteDNH.txtEntiteCourante)
                  Assert.Equal("30", Champ("vsurz1"))
                  Assert.Equal("BUR 2", Champ("ccogrb"))
                  Cliquer(MDIDGI.entiteProp.txtEntiteCourante)
                  Assert.Equal("PHYSIQUE", Champ("gtoper"))
                  Assert.Equal("12 0010 RUE DES LILAS", Champ("dlign4"))
                  Cliquer(MDIDGI.entiteVoie.txtEntiteCourante)
                  Assert.Equal("PUBLIQUE", Champ("prive_public"))
                  ' A second search on the PDL tab (section ZC) then opens the PDL and its lot.
                  Chercher("TabEntitePDL", MDIDGI.PDLCCOSEC, "ZC")
                  Cliquer(MDIDGI.entitePDL.txtEntiteCourante)
                  Assert.Equal("RESIDENCE DU MOULIN", Champ("dnompdl"))
                  Cliquer(MDIDGI.entiteLot.txtEntiteCourante)
                  Assert.Equal("A00031", Champ("dnupro"))
                  Assert.Equal("001 0012346", Champ("invarl"))
              End Sub)
    End Sub

    <Fact>
    Public Sub ParcLibVoie_EnterSearchesTheChosenStreet()
        Demarrer("CAD")
        SurIU(Sub()
                  MDIDGI.tbRech.SelectedTab = MDIDGI.tbRech.TabPages("TabEntiteParc")
                  MDIDGI.ParcLibVoie.Focus()
                  ' The item is picked by its exact display text. IndexOf returns -1 if the text
                  ' is missing, and that clears the selection.
                  MDIDGI.ParcLibVoie.SelectedIndex = MDIDGI.ParcLibVoie.Items.IndexOf("DES LILAS (0010)")
                  ' Enter in the street list, the focus staying there.
                  GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MDIDGI.ParcLibVoie, New Object() {New KeyPressEventArgs(ChrW(13))})
                  Assert.Empty(Messages)
                  Assert.Equal("AB 12", MDIDGI.entiteParc.txtEntiteCourante.Text.Trim())
              End Sub)
    End Sub

    <Fact>
    Public Sub Grille_ListsTheResults_PickingOneMovesTheEntity()
        Demarrer("CAD", "-s")
        Dim lignes As New List(Of String)
        ' Dialogue receives each modal form the program shows. This handler expects only
        ' frmGrille, and DirectCast throws on any other form. Each row is recorded as its subitems
        ' joined by "|". lignes is cleared on every call, so it holds the rows of the last grid
        ' shown.
        Dialogue = Sub(f As Form)
                       Dim g As frmGrille = DirectCast(f, frmGrille)
                       lignes.Clear()
                       For Each l As ListViewItem In g.lstValEntite.Items
                           lignes.Add(String.Join("|", l.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)))
                       Next
                       ' The second row is picked and CommandBar(0) confirms the choice, which
                       ' makes the parcel entity move to record 2/2.
                       g.lstValEntite.Items(1).Selected = True
                       g.CommandBar(0).PerformClick()
                   End Sub
        Try
            SurIU(Sub()
                      Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                      Cliquer(MDIDGI.entiteParc.cmdEntite)
                      ' Empty columns appear as empty fields between the pipes, for example the
                      ' two leading "||".
                      Assert.Equal({"||AB|12|A00012|0012||0010|1", "||AB|13|A00012|||B001|2"}, lignes)
                      Assert.Equal("PARCELLE 2/2", MDIDGI.entiteParc.cmdEntite.Text)
                      ' A child's list reads the memo by the names of its Titrelst (ccoloc,
                      ' vecexn, rcexnba, gnexts): every column is filled.
                      Cliquer(MDIDGI.entiteSUF.txtEntiteCourante)
                      ' The exoneration list of the current SUF opens in the grid. Picking row
                      ' index 1 moves to the GC exoneration, so ccoloc then reads GROUPEMENT DE
                      ' COMMUNES.
                      Cliquer(MDIDGI.entiteExoSUF.cmdEntite)
                      Assert.Equal({"|C|000000029|000000029|TA|1", "|GC|000000058|000000058|TA|2"}, lignes)
                      Assert.Equal("GROUPEMENT DE COMMUNES", Champ("ccoloc"))
                  End Sub)
        Finally
            ' The handler is removed in Finally so that no later test receives it, even after a
            ' failed assertion.
            Dialogue = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub Grille_ExportWritesTheListToHtml()
        Demarrer("CAD", "-s")
        Dialogue = Sub(f As Form)
                       ' CommandBar(2) of the grid writes the export. The form is then closed so
                       ' that the modal call returns to the test.
                       DirectCast(f, frmGrille).CommandBar(2).PerformClick()
                       f.Close()
                   End Sub
        Try
            SurIU(Sub()
                      ' The old file is deleted first, so reading it afterwards shows it was
                      ' written by this run.
                      File.Delete(ApicDec.GetTempPath & "FicheResultat.html")
                      Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                      Cliquer(MDIDGI.entiteParc.cmdEntite)
                      Dim html As String = File.ReadAllText(ApicDec.GetTempPath & "FicheResultat.html")
                      Assert.Contains("<TD>13</TD>", html)
                      Assert.Contains("<TD>B001</TD>", html)
                  End Sub)
        Finally
            Dialogue = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub RechPlusCompte_SearchesTheOwner_AndTheResultsStay()
        Demarrer("CAD")
        SurIU(Sub()
                  Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                  Cliquer(MDIDGI.entiteParc.txtEntiteCourante)
                  ' From the open parcel screen, cmdRechPlus(0) switches to the owner tab, fills
                  ' in account A00012 and runs the search.
                  Appuyer(MDIDGI.cmdRechPlus(0))
                  Assert.Equal("TabEntiteProp", MDIDGI.tbRech.SelectedTab.Name)
                  Assert.Equal("A00012", MDIDGI.PropDNUPRO.Text)
                  ' EntiteEntree names the entity through which the last search entered the
                  ' navigator.
                  Assert.Equal("entiteProp", MDIDGI.Navigateur.EntiteEntree)
                  Assert.Equal("PROPRIETAIRE 1/2", MDIDGI.entiteProp.cmdEntite.Text)
                  ' Opening the owner moves the focus off the commune list: the parcels stay.
                  Cliquer(MDIDGI.entiteProp.txtEntiteCourante)
                  Assert.Equal("frmProp", Ecran().Name)
                  Assert.Equal("PARCELLE 1/2", MDIDGI.entiteParc.cmdEntite.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub RechPlus_ParcelPdlAndLocal()
        Demarrer("CAD", "-s")
        SurIU(Sub()
                  Chercher("TabEntiteBati", MDIDGI.BatiCCOSEC, "ZC")
                  Cliquer(MDIDGI.entiteBati.txtEntiteCourante)
                  ' The meaning of a cmdRechPlus index depends on the current screen. From the
                  ' local, index 1 searches its parcel and index 2 its PDL; from the lot, index 1
                  ' searches its local.
                  Appuyer(MDIDGI.cmdRechPlus(1))
                  Assert.Equal("001 ZC 5", MDIDGI.entiteParc.txtEntiteCourante.Text)
                  Cliquer(MDIDGI.entiteBati.txtEntiteCourante)
                  Appuyer(MDIDGI.cmdRechPlus(2))
                  Assert.Equal("TabEntitePDL", MDIDGI.tbRech.SelectedTab.Name)
                  Assert.Equal("001 ZC 5 1", MDIDGI.entitePDL.txtEntiteCourante.Text)
                  Cliquer(MDIDGI.entitePDL.txtEntiteCourante)
                  Cliquer(MDIDGI.entiteLot.txtEntiteCourante)
                  Appuyer(MDIDGI.cmdRechPlus(1))
                  Assert.Equal("TabEntiteBati", MDIDGI.tbRech.SelectedTab.Name)
                  Assert.Equal("0010012346", MDIDGI.entiteBati.txtEntiteCourante.Text)
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub History_GoesBackToTheSearchOfTheOtherTab()
        Demarrer("CAD")
        SurIU(Sub()
                  Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "AB")
                  Chercher("TabEntiteProp", MDIDGI.PropDNOMLP, "MART")
                  Assert.Equal("PROPRIETAIRE 1/2", MDIDGI.entiteProp.cmdEntite.Text)
                  ' cmdRechPrec restores the earlier tab, its criteria and its result position.
                  ' cmdRechSuiv then returns to the owner search.
                  Appuyer(MDIDGI.cmdRechPrec)
                  Assert.Equal("TabEntiteParc", MDIDGI.tbRech.SelectedTab.Name)
                  Assert.Equal("AB", MDIDGI.ParcCCOSEC.Text)
                  Assert.Equal("PARCELLE 1/2", MDIDGI.entiteParc.cmdEntite.Text)
                  Appuyer(MDIDGI.cmdRechSuiv)
                  Assert.Equal("TabEntiteProp", MDIDGI.tbRech.SelectedTab.Name)
                  Assert.Equal("MART", MDIDGI.PropDNOMLP.Text)
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub Search_NoResultAndNoCriteriaMessages()
        Demarrer("CAD", "-s")
        SurIU(Sub()
                  ' With no match, the message is raised and the entity button loses its "n/total"
                  ' counter.
                  Chercher("TabEntiteParc", MDIDGI.ParcCCOSEC, "ZZ")
                  Assert.Equal({"Aucun résultat trouvé !"}, Messages)
                  Assert.Equal("PARCELLE", MDIDGI.entiteParc.cmdEntite.Text)
              End Sub)
        SurIU(Sub()
                  ' Each call has no criteria pairs. The owner tab and the street tab give
                  ' different messages, and they are asserted in call order.
                  Chercher("TabEntiteProp")
                  Chercher("TabEntiteVoie")
                  Assert.Equal({"Aucun critère de recherche !", "Vous devez saisir au moins le libellé de la voie, le code rivolie ou le code voie !"}, Messages)
              End Sub)
        SurIU(Sub()
                  ' The asterisks act as wildcards around MOUL. The parcel text starts with a
                  ' space because its first part is empty, which is why other tests trim it.
                  Chercher("TabEntiteVoie", MDIDGI.VoieLibelle, "*MOUL*")
                  Assert.Empty(Messages)
                  Assert.Equal(" AC 21", MDIDGI.entiteParc.txtEntiteCourante.Text)
              End Sub)
    End Sub
End Class
