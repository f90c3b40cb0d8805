''' <summary>
''' Housing tax (TH): the search, the screens and the role sheet, on the TH sample (stubs/sample/TH.sql)
''' started for the recipient COMMUNE.
''' </summary>
Public Class ThTests

    ' Searches by name as the user does: the field, then the search button.
    Private Shared Sub Chercher(ByVal nom As String)
        ' The button at index 1 is clicked before the name is typed, and the search button at
        ' index 0 after it, so the search reads the name set in between.
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar(1), EventArgs.Empty)
        MDIDGI.THRedevable.Text = nom
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar(0), EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The sheet is read from the temp folder under a fixed name, with every backslash turned into
    ''' a slash; the role-sheet tests call this only after the click on command button 2 has
    ''' returned.
    ''' </summary>
    Private Shared Function Fiche() As String
        Return File.ReadAllText(Replace(ApicDec.GetTempPath() & "FicheRoleTH.html", "\", "/"))
    End Function

    <Fact>
    Public Sub Search_FillsTheArticlesAndTheirSiblings()
        ' Each test starts its own TH session for the recipient COMMUNE, so no state carries over
        ' from a previous test.
        Demarrer("TH", "-l COMMUNE")
        SurIU(Sub()
                  Chercher("DURAND")
                  ' "1/2" means two articles matched DURAND and the first is current; the detail
                  ' and both abatement entities then follow that first article.
                  Assert.Equal("ARTICLE 1/2", MDIDGI.entiteTHRedevable.cmdEntite.Text)
                  Assert.Equal("DURAND MARIE", MDIDGI.entiteTHRedevable.txtEntiteCourante.Text)
                  Assert.Equal("Détail TH 1/1", MDIDGI.entiteTHDetail.cmdEntite.Text)
                  Assert.Equal("SAINT-EXEMPLE001", MDIDGI.entiteTHAbattements.txtEntiteCourante.Text)
                  Assert.Equal("SAINT-EXEMPLE001", MDIDGI.entiteTHAbattementsReforme.txtEntiteCourante.Text)
                  ' Enter in the address field lists the streets that hold the typed text.
                  MDIDGI.THadresse.Text = "LILAS"
                  ' The street list is loaded by calling the loader directly, as Enter would, and
                  ' its items are compared as strings.
                  Depart.ChargeListeVoieCommuneTH(MDIDGI.THadresse)
                  Assert.Equal({"RUE DES LILAS"}, MDIDGI.THadresse.Items.Cast(Of String)().ToArray())
                  ' A search with no match fails only through the message list, which is checked
                  ' once the UI block has returned.
                  Chercher("NOBODY")
              End Sub)
        ' Messages gathers the messages shown during the session, so a search that finds nothing
        ' can be checked after the fact.
        Assert.Contains("Aucun résultat trouvé !", Messages)
    End Sub

    <Fact>
    Public Sub Screens_DetailAndAbatementsOpenFilled()
        Demarrer("TH", "-l COMMUNE")
        SurIU(Sub()
                  Chercher("MARTIN")
                  ' Moving the detail entity to record 1 is what opens and fills the detail
                  ' screen; the Visible check proves it opened.
                  MDIDGI.entiteTHDetail.MajNumEnreg(1)
                  Dim detail = ZalmeTra.My.MyProject.Forms.frmDetailTH
                  Assert.True(detail.Visible)
                  ' The rate uses a decimal comma, the same form the role sheet writes in its Taux
                  ' cell.
                  Assert.Equal("21,5", detail.txcom.Text)
                  Assert.Equal("675", detail.agbcom.Text)
                  Assert.Equal("0020123457Z", detail.invarloc2.Text)
                  Assert.Equal("001", detail.ccocom.Text)

                  MDIDGI.entiteTHAbattements.MajNumEnreg(1)
                  Dim abattements = ZalmeTra.My.MyProject.Forms.frmAbattementsTH
                  Assert.True(abattements.Visible)
                  Assert.Equal("675", abattements.AGBcne.Text)
                  ' No syndicate rate: its abatements stay blank; a GEMAPI rate takes the commune's.
                  Assert.Equal("", abattements.qagbsynd.Text)
                  Assert.Equal("15", abattements.qagbgemapi.Text)

                  MDIDGI.entiteTHAbattementsReforme.MajNumEnreg(1)
                  Dim reforme = ZalmeTra.My.MyProject.Forms.frmAbattementsTHReforme
                  Assert.True(reforme.Visible)
                  ' The reform screen shows 660 while the older abatement screen shows 675, so
                  ' each screen reads its own field.
                  Assert.Equal("660", reforme.agbcneref.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub Abatements_ShowTheirFieldsFilled()
        Demarrer("TH", "-l COMMUNE")
        SurIU(Sub()
                  Chercher("DURAND")
                  MDIDGI.entiteTHAbattements.MajNumEnreg(1)
                  With ZalmeTra.My.MyProject.Forms.frmAbattementsTH
                      Assert.True(.lblTitre.Visible)
                      ' General abatement, dependants and quota of the commune.
                      For Each champ As TextBox In {.AGBcne, .APAC12cne, .qagbcom}
                          ' Each field's name is passed as the message, so a failure names the
                          ' hidden field.
                          Assert.True(champ.Visible, champ.Name)
                      Next
                      ' The expected values follow the same order as the fields in the loop above.
                      Assert.Equal({"675", "450", "15"}, {.AGBcne.Text, .APAC12cne.Text, .qagbcom.Text})
                  End With
              End Sub)
    End Sub

    <Fact>
    Public Sub Occupants_AShareUnderTenHundredthsShowsAsHundredths()
        ' This session is started for SERVICE, with the extra -s switch.
        Demarrer("TH", "-s -l SERVICE")
        SurIU(Sub()
                  Chercher("DURAND MARIE")
                  ' The first occupant's share stored as "5", that is 0,05.
                  Dim memo = MDIDGI.entiteTHoccupants.memo
                  ' Array.Find takes the first memo entry coded P3; the test fails with an
                  ' exception if there is none. Its eighth value is set to "5".
                  Array.Find(memo, Function(m) m.CodeEnreg = "P3").tbVal(7) = "5"
                  ' The edited array is assigned back to the entity before record 1 is redrawn
                  ' from it.
                  MDIDGI.entiteTHoccupants.memo = memo
                  MDIDGI.entiteTHoccupants.MajNumEnreg(1)
                  ' A stored 5 is shown as 5 hundredths, ",05", with no leading zero.
                  Assert.Equal(",05", ZalmeTra.My.MyProject.Forms.frmOccupantsTH.PartR1.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub Article_ReliefGoesByRoleCode()
        Demarrer("TH", "-l COMMUNE")
        SurIU(Sub()
                  Chercher("DURAND MARIE")
                  MDIDGI.entiteTHRedevable.MajNumEnreg(1)
                  Dim article = ZalmeTra.My.MyProject.Forms.frmRedevableTH
                  ' Under the role code "Deg Total" the relief amount is filled and the ceiling is
                  ' blank. For MARTIN below it is the other way round: no relief, a ceiling of
                  ' 150.
                  Assert.Equal("Deg Total", article.codrol.Text)
                  Assert.Equal("870", article.degmug.Text)
                  Assert.Equal("", article.plafth.Text)
                  Chercher("MARTIN")
                  MDIDGI.entiteTHRedevable.MajNumEnreg(1)
                  ' The form is fetched again after the second search before its fields are read.
                  article = ZalmeTra.My.MyProject.Forms.frmRedevableTH
                  Assert.Equal("", article.degmug.Text)
                  Assert.Equal("150", article.plafth.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub RoleSheet_WritesTheThSheet()
        Demarrer("TH", "-l COMMUNE")
        SurIU(Sub()
                  Chercher("MARTIN")
                  ' Command button 2 writes the role sheet; the file is read only after the UI
                  ' block has returned.
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
              End Sub)
        Dim html As String = Fiche()
        Assert.Contains("<TD>MARTIN PIERRE</TD><TD>Propri", html)
        Assert.Contains("<TD>Taux</TD><TD>21,5</TD>", html)
        Assert.Contains("0020123457Z", html)
        ' The whole text is checked for "##", not only the rows asserted above.
        Assert.DoesNotContain("##", html)
    End Sub

    <Fact>
    Public Sub RoleSheet_VacantHousingNeedsTheRecipientsAccess()
        Demarrer("TH", "-l COMMUNE")
        SurIU(Sub()
                  Chercher("DURAND PAUL")
                  ' The article is moved to record 1 before the sheet is asked for, so the sheet
                  ' covers that article and its vacant-housing part.
                  MDIDGI.entiteTHRedevable.MajNumEnreg(1)
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
              End Sub)
        Dim html As String = Fiche()
        Assert.Contains("LOGEMENTS VACANTS", html)
        Assert.Contains("<TD>0010654321A</TD><TD>AP</TD>", html)
        ' A group of communes sees no THLV of the commune's own premises.
        SurIU(Sub()
                  ' The group-of-communes menu is clicked in the same session, so the second
                  ' request for the sheet is made under that access and ends with the message
                  ' checked below.
                  MDIDGI.mnuColloc_Click(Nothing, EventArgs.Empty)
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
              End Sub)
        Assert.Contains("Vous n'avez pas accès à cette fonctionnalité ou il n'y a pas de données à consulter.", Messages)
    End Sub
End Class
