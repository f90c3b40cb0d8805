''' <summary>
''' Property tax (TF): search, navigation, the screens and the role sheet, on the TF sample
''' (stubs/sample/TF.sql: DURAND MARIE and DURAND ROBERT, MARTIN PIERRE in SAINT-EXEMPLE).
''' </summary>
Public Class TfTests

    ' The search panel as the user fills it: the debtor's name, then CommandBar(0).
    Private Shared Sub Chercher(ByVal nom As String)
        ' The clear button runs first, so criteria left by an earlier search in the same test do
        ' not narrow this one.
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar(1), EventArgs.Empty)
        MDIDGI.TFDebiteur.Text = nom
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar(0), EventArgs.Empty)
    End Sub

    ' The role sheet as CommandBar(2) writes it to the temp folder.
    Private Shared Function FicheRole() As String
        Dim fiche As String = Path.Combine(ApicDec.GetTempPath(), "FicheRoleTF.html")
        ' Deleting the file first makes ReadAllText fail when the click writes no sheet, instead
        ' of returning an older one.
        File.Delete(fiche)
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
        Return File.ReadAllText(fiche)
    End Function

    <Fact>
    Public Sub SearchByName_FillsTheArticleAndItsRelatedEntities()
        Demarrer("TF")
        SurIU(Sub()
                  Chercher("DURAND")
                  Assert.Empty(Messages)
                  With MDIDGI
                      ' The counters read position/total: two articles match, and the first one
                      ' has two built addresses and one non built part.
                      Assert.Equal("ARTICLE 1/2", .entiteTFRedevable.cmdEntite.Text)
                      Assert.Equal("DURAND MARIE", .entiteTFRedevable.txtEntiteCourante.Text)
                      Assert.Equal("Adresse bâtie 1/2", .entiteTFBati.cmdEntite.Text)
                      Assert.Equal("RUE DES LILAS", .entiteTFBati.txtEntiteCourante.Text)
                      Assert.Equal("Partie non bâtie 1/1", .entiteTFNonbati.cmdEntite.Text)
                      Assert.Equal("SAINT-EXEMPLE 001", .entiteTFCommune.txtEntiteCourante.Text)
                      Assert.Equal("001", .entiteTFCommuneAgregat.txtEntiteCourante.Text)
                      ' Next article: its children follow.
                      .entiteTFRedevable.MajNumEnreg(2)
                      Assert.Equal("DURAND ROBERT", .entiteTFRedevable.txtEntiteCourante.Text)
                      Assert.Equal("AVENUE DU PORT", .entiteTFBati.txtEntiteCourante.Text)
                      Assert.False(.entiteTFNonbati.EtatOuvert)
                  End With
              End Sub)
        SurIU(Sub()
                  ' Contains rather than Equal: the check only needs the no-result message to be
                  ' among the recorded ones.
                  Chercher("INCONNU")
                  Assert.Contains("Aucun résultat trouvé !", Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub AddressListOnEnter_OffersTheStreetsAndPickingOneSearches()
        Demarrer("TF")
        SurIU(Sub()
                  ' A lower-case fragment of the street is enough, as the list below shows.
                  MDIDGI.TFadrtaxation.Text = "lilas"
                  ' What Enter in the address field does.
                  Depart.ChargeListeVoieCommuneTF(MDIDGI.TFadrtaxation, "libvoie{", "}")
                  Assert.Equal({"RUE DES LILAS"}, MDIDGI.TFadrtaxation.Items.Cast(Of String)())
                  ' Picking a street runs the search at once, without the search button.
                  MDIDGI.TFadrtaxation.SelectedIndex = 0
                  Assert.Equal("ARTICLE 1/1", MDIDGI.entiteTFRedevable.cmdEntite.Text)
                  Assert.Equal("DURAND MARIE", MDIDGI.entiteTFRedevable.txtEntiteCourante.Text)
              End Sub)
    End Sub

    ' Adds an article to SAINT-EXEMPLE, its memo packed as the delivery packs memos.
    Private Shared Sub AjouterArticle(ByVal memo As String)
        Dim bd As DAO.Database = MsJet_OpenDatabase(CheminBd & "BD99001", False, False, "")
        ' AnalyseChaine packs the memo, then single quotes are doubled for the SQL string literal.
        bd.Execute("INSERT INTO TF (numtax, ifp, premzone, memo) VALUES (9, '001', 'PETIT JEAN', '" & Replace(AnalyseChaine(memo), "'", "''") & "')")
        bd.Close()
    End Sub

    <Fact>
    Public Sub AddressListOnEnter_AMemoWhoseLastStreetIsNotClosed_StillListsItsStreets()
        Demarrer("TF")
        ' The memo's last street has no closing brace. Listing must still work and return the
        ' street that matches.
        AjouterArticle("C1$premzone{PETIT JEAN}@P1$libvoie{RUE DES LILAS}$ccoriv{0010}@P1$libvoie{RUE DES ROSES")
        SurIU(Sub()
                  MDIDGI.TFadrtaxation.Text = "lilas"
                  Depart.ChargeListeVoieCommuneTF(MDIDGI.TFadrtaxation, "libvoie{", "}")
                  Assert.Equal({"RUE DES LILAS"}, MDIDGI.TFadrtaxation.Items.Cast(Of String)())
              End Sub)
    End Sub

    <Fact>
    Public Sub AddressListOnEnter_FindsAStreetWhoseNameHoldsZeros()
        Demarrer("TF")
        ' The street name holds zeros, and the typed text holds them too.
        AjouterArticle("C1$premzone{PETIT JEAN}@P1$libvoie{RUE DE L'AN 2000}$ccoriv{0030}")
        SurIU(Sub()
                  MDIDGI.TFadrtaxation.Text = "AN 2000"
                  Depart.ChargeListeVoieCommuneTF(MDIDGI.TFadrtaxation, "libvoie{", "}")
                  Assert.Equal({"RUE DE L'AN 2000"}, MDIDGI.TFadrtaxation.Items.Cast(Of String)())
              End Sub)
    End Sub

    ' The street labels are gathered in a Collection keyed by themselves.
    <Fact>
    Public Sub EstDansColl_FindsAStreetLabelOfTheCollection()
        ' A collection initializer pair is passed to Add as item and key, so the label is its own
        ' key.
        Dim col As New Collection From {{"RUE DES LILAS", "RUE DES LILAS"}}
        Assert.True(Depart.EstDansColl(col, "RUE DES LILAS"))
        Assert.False(Depart.EstDansColl(col, "RUE DES ROSES"))
    End Sub

    <Fact>
    Public Sub ChargeEcran_FillsTheArticleAndTheBuiltAddress()
        Demarrer("TF")
        SurIU(Sub()
                  Chercher("DURAND")
                  ' ChargeEcran fills frmRedevableTF's default instance for the current article.
                  MDIDGI.ChargeEcran("frmRedevableTF", 0)
                  With ZalmeTra.My.MyProject.Forms.frmRedevableTF
                      Assert.Equal("DURAND MARIE", .premzone.Text)
                      Assert.Equal("DURAND PAUL", .premzone2.Text)
                      Assert.Equal("PROPRIETAIRE", .coddr.Text)
                      Assert.Equal("12 RUE DES LILAS", .adrimpos.Text)
                      Assert.Equal("0001", .ccdif.Text)
                      ' Service fields are hidden outside a service database.
                      Assert.False(.debmajic1.Visible)
                  End With
                  ' The second built address, as its arrow then a click on it opens it.
                  MDIDGI.entiteTFBati.MajNumEnreg(2)
                  With ZalmeTra.My.MyProject.Forms.frmBatiTF
                      Assert.Equal("0014", .numimm.Text)
                      Assert.Equal("B", .btq.Text)
                      Assert.Equal("RA", .codeom.Text)
                      ' The rates come from the commune row of the article's ifp.
                      Assert.Equal("25,12", .txbc.Text)
                  End With
              End Sub)
    End Sub

    <Fact>
    Public Sub RoleSheet_HoldsTheValuesOfTheScreens()
        Demarrer("TF")
        SurIU(Sub()
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
                  Assert.Contains("Vous devez effectuer une recherche", Messages)
                  ' The idle timer keeps running after the refused sheet.
                  Assert.True(MDIDGI.Timer1.Enabled)
              End Sub)
        SurIU(Sub()
                  Chercher("DURAND")
                  Dim html As String = FicheRole()
                  ' Both owners sit in adjacent cells of the same row.
                  Assert.Contains("<TD>DURAND MARIE</TD><TD>DURAND PAUL</TD>", html)
                  Assert.Contains("99 0 001 SAINT-EXEMPLE 001", html)
                  Assert.Contains("45,2", html)
                  Assert.Contains("0012 &nbsp; RUE DES LILAS (Rivoli : 0010)", html)
                  Assert.Contains("0014 B RUE DES LILAS", html)
                  ' This number does not appear outside a service database; the service test below
                  ' expects it.
                  Assert.DoesNotContain("2399001000001", html)
                  ' The six values of the non built Etat row, each in a cell of its own under its heading.
                  Assert.Matches("TitreG"">Etat</TD>(<TD class=""Nb"">[^<]*</TD>){6}<TD COLSPAN=1 class=""TitreC"">Total non bâti", html)
              End Sub)
    End Sub

    <Fact>
    Public Sub RoleSheet_AfterAnEmptySearch_HoldsTheNextDebtor()
        Demarrer("TF")
        SurIU(Sub()
                  ' A search with no result comes first, then a refused sheet. The next search
                  ' must still feed a new sheet.
                  Chercher("ZZZ")
                  Assert.Contains("Aucun résultat trouvé !", Messages)
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
                  Chercher("MARTIN")
                  Assert.Contains("<TD>MARTIN PIERRE</TD>", FicheRole())
              End Sub)
    End Sub

    <Fact>
    Public Sub ServiceDatabase_ShowsTheServiceFieldsOnTheScreenAndTheSheet()
        Demarrer("TF", "-s")
        SurIU(Sub()
                  ' MARTIN PIERRE: two non built parts and no built address.
                  Chercher("MARTIN")
                  MDIDGI.ChargeEcran("frmRedevableTF", 0)
                  Assert.True(ZalmeTra.My.MyProject.Forms.frmRedevableTF.debmajic1.Visible)
                  Dim html As String = FicheRole()
                  Assert.Contains("Compte propriétaire</TD><TD COLSPAN=3>A00020", html)
                  Assert.Contains("2399001000003", html)
                  ' Split gives one more part than there are occurrences, so the expected 2 means
                  ' two non built totals.
                  Assert.Equal(2, Split(html, "Total non bâti").Length - 1)
                  Assert.DoesNotContain("TOTAL</TD>", html)
              End Sub)
    End Sub
End Class
