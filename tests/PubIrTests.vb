''' <summary>
''' PUB and income tax (IR): the search by name, frmPub with its +/- detail, the IR screens and
''' notice pages with their second halves and the notice sheet, on the PUB and IR samples.
''' </summary>
Public Class PubIrTests
    ''' <summary>
    ''' Calls the command bar handler directly with its first button, which these tests use to run
    ''' the search on whatever criteria are already in the fields. Like every use of MDIDGI here, it
    ''' must run inside SurIU on the UI thread.
    ''' </summary>
    Private Shared Sub Rechercher()
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar(0), EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Only the name field is set. First name, identifier, commune, street and office keep whatever
    ''' the caller or an earlier search left in them, so a test that wants them ignored has to empty
    ''' them first.
    ''' </summary>
    Private Shared Sub ChercherIR(ByVal nom As String)
        MDIDGI.IRRedevable.Text = nom
        Rechercher()
    End Sub

    <Fact>
    Public Sub PubSearchByName_FillsTheTaxpayer_AndFrmPubOpensFilled()
        ' Demarrer builds a fresh sample and calls SurIU itself, so it stays outside the test's
        ' own SurIU block. Each SurIU empties Messages before its body runs.
        Demarrer("PUB")
        SurIU(Sub()
                  ' FindStringExact gives -1 when the name is missing, which clears the selection
                  ' instead of failing here. The assertions further down are what catch a missing
                  ' commune.
                  MDIDGI.ComboVille.SelectedIndex = MDIDGI.ComboVille.FindStringExact("SAINT-EXEMPLE")
                  Assert.True(MDIDGI.PUBLibVoie.Visible)
                  MDIDGI.PUBLibVoie.SelectedIndex = MDIDGI.PUBLibVoie.FindStringExact("RUE DES LILAS")
                  ' Only the first letters are typed: the result shows that the search matches on
                  ' a prefix and gives back the full stored name.
                  MDIDGI.PUBRedevable.Text = "DUR"
                  Rechercher()
                  Assert.Equal("DURAND ,MARIE", MDIDGI.entitePUBRedevable.txtEntiteCourante.Text)

                  ' AfficheNonCourant opens the screen for the current record. The test then reads
                  ' frmPub's default instance, which is the same form because every test runs on
                  ' the one UI thread that owns the default instances.
                  MDIDGI.entitePUBRedevable.AfficheNonCourant()
                  Dim f As frmPub = ZalmeTra.My.MyProject.Forms.frmPub
                  Assert.Same(f, MDIDGI.ActiveMdiChild)
                  Assert.Equal("DURAND ,MARIE", f.Nomredevable.Text)
                  ' Comparing the four fields as one array makes a failure show all of them at
                  ' once.
                  Assert.Equal({"2022", "045", "007", "31/07/2023"}, {f.PARV4C.Text, f.Gestionnaire.Text, f.NRIR3C.Text, f.DEPEM.Text})
                  Assert.Equal("**", f.COIRWD.Text)

                  ' The detail box: the second click raises it ("-"), the third lowers it again.
                  f.Command1.PerformClick()
                  f.Command1.PerformClick()
                  Assert.Equal("-", f.Command1.Text)
                  ' Top is read while the box is raised, so the check below proves that the third
                  ' click moved it back down (a larger Top is lower on the screen).
                  Dim haut As Integer = f.Frame1.Top
                  f.Command1.PerformClick()
                  Assert.Equal("+", f.Command1.Text)
                  Assert.True(f.Frame1.Top > haut)
                  ' A message box opened by any step above would have been recorded by Veiller and
                  ' would fail this check.
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub PubSearchWithoutAName_GivesItsMessage()
        Demarrer("PUB")
        ' Each try gets its own SurIU, so Messages holds only that try's message. An empty name
        ' and a name that starts with a wildcard are both refused.
        For Each nom As String In {"", "*RAND"}
            SurIU(Sub()
                      MDIDGI.PUBRedevable.Text = nom
                      Rechercher()
                      Assert.Equal({"Vous devez saisir au moins la 1ère lettre du nom du contribuable"}, Messages.ToArray())
                      ' lstEnreg staying Nothing shows that the refused search loaded no records.
                      Assert.Null(MDIDGI.entitePUBRedevable.lstEnreg)
                  End Sub)
        Next
    End Sub

    <Fact>
    Public Sub IrSearchByNameAndFirstName_FillsTheTaxpayer()
        Demarrer("IR")
        SurIU(Sub()
                  Assert.True(MDIDGI.IRRedevable.Visible AndAlso MDIDGI.IRnsco.Visible)
                  ' A lower-case entry finds the upper-case record, so the first name is compared
                  ' without regard to case.
                  MDIDGI.IRPrenom.Text = "marie"
                  ChercherIR("durand")
                  Assert.Equal("DURAND MARIE", MDIDGI.entiteIRRedevable.txtEntiteCourante.Text)
                  ' EtatOuvert tells which notice pages the result opened: for this taxpayer page
                  ' 3 is open and page 4 is not.
                  Assert.True(MDIDGI.entiteIRPage3.EtatOuvert)
                  Assert.False(MDIDGI.entiteIRPage4.EtatOuvert)
                  Assert.Empty(Messages)

                  ' The same surname with a first name the sample lacks must narrow the search to
                  ' nothing and give exactly one message.
                  MDIDGI.IRPrenom.Text = "PIERRE"
                  ChercherIR("DURAND")
                  Assert.Equal({"Aucun résultat trouvé !"}, Messages.ToArray())
              End Sub)
    End Sub

    <Fact>
    Public Sub IrSearchByIdentifierStreetOrOffice_FollowsItsRules()
        Demarrer("IR")
        SurIU(Sub()
                  ' The spaced form with its final letter is accepted.
                  MDIDGI.IRnsco.Text = "990 01 01 0001000001 A"
                  Rechercher()
                  Assert.Equal("DURAND MARIE", MDIDGI.entiteIRRedevable.txtEntiteCourante.Text)

                  ' These are the same digits with no spaces and no letter: 17 characters, and the
                  ' message reports that count.
                  MDIDGI.IRnsco.Text = "99001010001000001"
                  Rechercher()
                  Assert.Equal({"Vous devez saisir les 18 caractères de l'identifiant (hors lettre finale)" & vbCrLf & "Vous n'avez tapé que 17 caractère(s)"}, Messages.ToArray())
              End Sub)
        ' A new SurIU starts with Messages empty, so the refusal above does not break the
        ' Assert.Empty at the end of this block.
        SurIU(Sub()
                  ' The identifier is emptied so the search below runs on name, commune and street
                  ' only.
                  MDIDGI.IRnsco.Text = ""
                  MDIDGI.IRCommune.SelectedIndex = MDIDGI.IRCommune.FindStringExact("VILLEBELLE")
                  MDIDGI.IRLibVoie.SelectedIndex = MDIDGI.IRLibVoie.FindStringExact("PLACE DE LA MAIRIE")
                  ' A single letter with a commune and a street gives one taxpayer, shown by the
                  ' 1/1 counter on the entity button.
                  ChercherIR("R")
                  Assert.Equal("BERNARD LUC", MDIDGI.entiteIRRedevable.txtEntiteCourante.Text)
                  Assert.Equal("REDEVABLE 1/1", MDIDGI.entiteIRRedevable.cmdEntite.Text)

                  ' Commune and street are emptied so that only the name and the office select the
                  ' next taxpayer.
                  MDIDGI.IRCommune.Text = "" : MDIDGI.IRLibVoie.Text = ""
                  MDIDGI.IRCdi.SelectedIndex = MDIDGI.IRCdi.FindStringExact("CDI DE SAINT-EXEMPLE")
                  ChercherIR("MARTIN")
                  Assert.Equal("MARTIN PIERRE", MDIDGI.entiteIRRedevable.txtEntiteCourante.Text)
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub IrClear_EmptiesTheStreet_SoTheNextSearchIgnoresIt()
        Demarrer("IR")
        SurIU(Sub()
                  MDIDGI.IRCommune.SelectedIndex = MDIDGI.IRCommune.FindStringExact("SAINT-EXEMPLE")
                  MDIDGI.IRLibVoie.SelectedIndex = MDIDGI.IRLibVoie.FindStringExact("CHEMIN DU MOULIN")
                  ' CommandBar(1) is the clear button. The street picked above must be gone after
                  ' it, or the search by name below would still be narrowed to that street.
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(1), EventArgs.Empty)
                  ChercherIR("DURAND")
                  Assert.Equal("DURAND MARIE", MDIDGI.entiteIRRedevable.txtEntiteCourante.Text)
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub IrTaxpayerScreen_ShowsBothRecordsAndTheTaxOffice()
        Demarrer("IR")
        SurIU(Sub()
                  ChercherIR("DURAND")
                  ' Opening the taxpayer screen fills frmIRRedevable's default instance, which the
                  ' test reads directly afterwards.
                  MDIDGI.entiteIRRedevable.AfficheNonCourant()
                  Dim f As frmIRRedevable = ZalmeTra.My.MyProject.Forms.frmIRRedevable
                  Assert.Equal({"1000001", "012", "31"}, {f.NSCO.Text, f.NRIREE.Text, f.DPDIJR.Text})
                  ' Record 20 through its code list; children under 18 are NBEFCF plus NBEFCH.
                  Assert.Equal({"MARIE", "2"}, {f.CIDEC.Text, f.NBEFCF.Text})
                  Assert.Equal({"2023", "12 RUE DES LILAS"}, {f.AnneeAFT.Text, f.LTEVH2.Text})
                  ' Table bconf: its columns (ChargerBConfNom) and its memo record (ChargerBConf).
                  Assert.Equal({"CDI DE SAINT-EXEMPLE", "SIP DE SAINT-EXEMPLE", "1 PLACE DU CENTRE"}, {f.LSCD.Text, f.LSSA.Text, f.LICIA3.Text})
                  Assert.Equal("01 99 00 00 00", f.NTCD1.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub IrNoticePage_AndItsSecondHalf_OpenFilled_AndDebutAvisGoesBack()
        Demarrer("IR")
        SurIU(Sub()
                  ChercherIR("DURAND")
                  ' Page 1 opens as the active MDI child. The default instances of both halves are
                  ' taken now, so the same references can be compared while the page buttons
                  ' switch between them.
                  MDIDGI.entiteIRPage1.AfficheNonCourant()
                  Dim p As frmPage1IR = ZalmeTra.My.MyProject.Forms.frmPage1IR
                  Dim pb As frmPage1bIR = ZalmeTra.My.MyProject.Forms.frmPage1bIR
                  Assert.Same(p, MDIDGI.ActiveMdiChild)
                  ' A coded line text (IR_LXCX list), then a line spread over its five cells.
                  Assert.Equal("DETAIL DES REVENUS", p.L1C1.Text)
                  Assert.Equal({"DEDUCTION 10 POUR CENT", "", "", "2 800", "2 150"}, {p.L4C1.Text, p.L4C2.Text, p.L4C3.Text, p.L4C4.Text, p.L4C5.Text})
                  ' An empty amount cell still carries its currency suffix.
                  Assert.Equal(" €", p.L6C5.Text)

                  ' PageSuivante brings the second half of page 1 to the front, carrying the total
                  ' brought over from the first half.
                  p.PageSuivante.PerformClick()
                  Assert.Same(pb, MDIDGI.ActiveMdiChild)
                  Assert.Equal({"REPORT DE LA PAGE 1", "44 550"}, {pb.L42C1.Text, pb.L42C5.Text})

                  ' PagePrecedente returns to the very same first-half form, so its earlier lines
                  ' are still filled.
                  pb.PagePrecedente.PerformClick()
                  Assert.Same(p, MDIDGI.ActiveMdiChild)
                  Assert.Equal({"SALAIRES DECLARANT 1", "28 000"}, {p.L2C1.Text, p.L2C5.Text})

                  ' A shorter notice leaves nothing of the previous one (the new search closed the
                  ' shown page: its default instance is a new form).
                  ChercherIR("MARTIN")
                  MDIDGI.entiteIRPage1.AfficheNonCourant()
                  p = ZalmeTra.My.MyProject.Forms.frmPage1IR
                  ' pb is still the reference taken for the first notice. Its carried-over line
                  ' must read empty once the shorter notice's second half has been shown.
                  p.PageSuivante.PerformClick()
                  Assert.Equal({"REVENU IMPOSABLE", "", "", ""}, {p.L3C1.Text, p.L4C1.Text, p.L4C5.Text, pb.L42C1.Text})
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub NoticeSheet_WritesThePagesThatHaveData()
        Demarrer("IR")
        SurIU(Sub()
                  ' CommandBar(2) writes the notice sheet. Before any search it gives a single
                  ' message.
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
                  Assert.Equal({"Vous devez effectuer une recherche"}, Messages.ToArray())
              End Sub)
        SurIU(Sub()
                  ' The file is deleted first, so ReadAllText below can only succeed on a sheet
                  ' written by this click.
                  Dim fiche As String = GetTempPath() & "FicheIR.html"
                  File.Delete(fiche)
                  ChercherIR("DURAND")
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
                  ' ObjHTML is where the sheet is shown. Its LocationURL ending in the file name
                  ' ties the display to the file read below.
                  Assert.EndsWith("/FicheIR.html", CStr(ObjHTML.LocationURL))
                  Dim html As String = File.ReadAllText(fiche)
                  For Each texte As String In {"DURAND MARIE", "CDI DE SAINT-EXEMPLE", "SALAIRES DECLARANT 1", "REPORT DE LA PAGE 1", "IMPOT NET", "RESTE A PAYER"}
                      Assert.Contains(texte, html)
                  Next
                  ' Pages 1 to 3 have data: two page breaks, and no page 4.
                  Assert.Equal(2, (html.Length - html.Replace("page-break-after", "").Length) \ "page-break-after".Length)
                  Assert.Empty(Messages)
              End Sub)
    End Sub
End Class
