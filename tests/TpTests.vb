''' <summary>
''' Business tax (TP): search, screens, recipient rules and role sheet, on the TP sample started
''' with L:COMMUNE (stubs/sample/TP.sql).
''' </summary>
Public Class TpTests
    ''' <summary>
    ''' Unlike the TH search, no other button is clicked first: the name is typed and the search
    ''' button is clicked.
    ''' </summary>
    Private Shared Sub Chercher(ByVal nom As String)
        MDIDGI.TPcontribuable.Text = nom
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar(0), EventArgs.Empty)
    End Sub

    ' As the role sheet opens a screen: the entity at its first record, then a click on its value.
    Private Shared Sub Ouvrir(ByVal entite As ctlEntite)
        ' The entity and its record number must both be set before MajEntiteDepuisGrille, since
        ' the call runs after them.
        MDIDGI.entite = entite
        MDIDGI.entiteNumEnreg = 1
        MDIDGI.MajEntiteDepuisGrille()
    End Sub

    <Fact>
    Public Sub Search_ListsTheStreetsOnEnterAndFindsTheTaxpayerOfThePickedOne()
        ' Started with no extra arguments; the assertions expect the COMMUNE recipient.
        Demarrer("TP")
        SurIU(Sub()
                  ' A lower-case fragment still lists "RUE DES LILAS".
                  MDIDGI.TPadrtaxation.Text = "lil"
                  Depart.ChargeListeVoieCommuneTP(MDIDGI.TPadrtaxation)
                  Assert.Equal(New Object() {"RUE DES LILAS"}, MDIDGI.TPadrtaxation.Items.Cast(Of Object)().ToArray())
                  ' Picking the street alone runs the taxpayer search, with no click on the search
                  ' button.
                  MDIDGI.TPadrtaxation.SelectedIndex = 0
                  ' TRANSPORTS DU SUD, at the same address, is not for the commune (indiccom).
                  Assert.Equal("REDEVABLE 1/1", MDIDGI.entiteTPContribuable.cmdEntite.Text)
                  Assert.Equal("BOULANGERIE DU CENTRE", MDIDGI.entiteTPContribuable.txtEntiteCourante.Text)
                  ' An empty message list shows that the pick found its taxpayer without any "no
                  ' result" message.
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub Search_AddsTheIndicatorOfTheRecipient()
        Demarrer("TP")
        SurIU(Sub()
                  Chercher("TRANSPORTS")
                  ' For the commune, TRANSPORTS DU SUD yields exactly one message and no result.
                  Assert.Equal({"Aucun résultat trouvé !"}, Messages)
              End Sub)
        SurIU(Sub()
                  ' The recipient is changed inside the same session, with no new start, and the
                  ' next search already finds the taxpayer.
                  DestinataireCD = "REGION"
                  Chercher("TRANSPORTS")
                  Assert.Equal("TRANSPORTS DU SUD", MDIDGI.entiteTPContribuable.txtEntiteCourante.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub CotisIFER_OpensFilledAndItsTabsShowTheirPanel()
        Demarrer("TP")
        SurIU(Sub()
                  Chercher("ENERG")
                  ' The taxpayer entity is opened before its IFER entity, the same order the role
                  ' sheet uses.
                  Ouvrir(MDIDGI.entiteTPContribuable)
                  Ouvrir(MDIDGI.entiteTPCotisIFER)
                  Dim f = ZalmeTra.My.MyProject.Forms.frmCotisIFER
                  Assert.True(f.Visible)
                  Assert.Equal("2014", f.daetaa.Text)
                  Assert.NotEqual("", f.mntpey.Text)
                  Assert.True(f.frmIFERDEF.Visible)
                  ' The tab is picked by its TabIndex, used as its page position in tbInfo;
                  ' showing that page hides the default panel.
                  f.tbInfo.SelectedIndex = f.TabIFERGquaterB.TabIndex
                  Assert.True(f.frmIFERGquaterB.Visible)
                  Assert.False(f.frmIFERDEF.Visible)
                  Assert.NotEqual("", f.mntpt1.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub CotisIFER_CommuneGetsTheFieldsBlankedAndServiceKeepsThem()
        Demarrer("TP")
        SurIU(Sub()
                  Chercher("ENERG")
                  Ouvrir(MDIDGI.entiteTPContribuable)
                  Ouvrir(MDIDGI.entiteTPCotisIFER)
                  Dim f = ZalmeTra.My.MyProject.Forms.frmCotisIFER
                  ' For the commune these seven fields are blank while mocnd1 stays filled.
                  Dim blancs = {f.modpd1, f.modpg2, f.nbsn01, f.mntpm7, f.mntprp, f.motprp, f.morgoep2}
                  Assert.All(blancs, Sub(t) Assert.Equal("", t.Text))
                  Assert.NotEqual("", f.mocnd1.Text)
                  f.tbInfo.SelectedIndex = f.TabIFERA.TabIndex
                  Assert.True(f.frm_iferquaterA.Visible)
                  ' Switching to SERVICE and reopening the same entity refills the same form, so
                  ' the same TextBox references now hold values.
                  DestinataireCD = "SERVICE"
                  Ouvrir(MDIDGI.entiteTPCotisIFER)
                  Assert.All(blancs, Sub(t) Assert.NotEqual("", t.Text))
              End Sub)
    End Sub

    <Fact>
    Public Sub CotisIFERH_WithoutP3Record_StillLoadsItsP4Page()
        Demarrer("TP")
        SurIU(Sub()
                  Chercher("ENERG")
                  Ouvrir(MDIDGI.entiteTPContribuable)
                  ' A declaration that holds no P3 record.
                  With MDIDGI.entiteTPCotisIFERH
                      ' FindAll keeps every record except the P3 ones, and the result is assigned
                      ' back to the entity before it is opened.
                      .memo = Array.FindAll(.memo, Function(m) m.CodeEnreg <> "P3")
                  End With
                  Ouvrir(MDIDGI.entiteTPCotisIFERH)
                  ' The P4 page still fills qurpsr1 even though no P3 record remains.
                  Assert.NotEqual("", ZalmeTra.My.MyProject.Forms.frmCotisIFERH.qurpsr1.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub RoleSheet_IsWrittenFromTheScreensAndHandedToTheBrowser()
        Demarrer("TP")
        SurIU(Sub()
                  Chercher("ENERG")
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
                  ' Here the sheet path comes from LocationURL and is read inside the UI block,
                  ' right after the click that writes it.
                  Dim html As String = File.ReadAllText(CStr(ZalmeTra.Utilitaires.ObjHTML.LocationURL))
                  Assert.Contains("FICHE D'ARTICLE DE ROLE - ANNEE : 2023", html)
                  Assert.Contains("Date de mise en recouvrement : 31/10/2023", html)
                  ' Words in the name are joined by "&nbsp" with no semicolon, and the test
                  ' expects it that way.
                  Assert.Contains("SAS&nbspENERGIES DU PLATEAU", html)
                  ' The regular expression only requires that a digit opens the amount cell.
                  Assert.Matches("IFER 1519 D</TD><TD class=""Nb"">[0-9]", html)
                  ' IFER 1599 quater B is blanked for the commune.
                  Assert.Contains("IFER 1599 quater B</TD><TD class=""Nb"">&nbsp;</TD><TD class=""Nb"">&nbsp;", html)
              End Sub)
    End Sub

    <Fact>
    Public Sub MajCtrlTexte_ScalesTheFieldsOfANestedPanelAndOfAGroupBoxOnce()
        ' No session is started; only the 1024 mode flag is set before the layout is scaled.
        SurIU(Sub()
                  MODE_1024 = True
                  Dim f As New Form, cadre As New Panel, sousCadre As New Panel, groupe As New GroupBox
                  Dim t1 As New TextBox With {.Left = 100}, t2 As New TextBox With {.Left = 100}
                  ' t1 sits two panels deep and t2 sits in a group box, both at Left 100.
                  sousCadre.Controls.Add(t1) : cadre.Controls.Add(sousCadre) : groupe.Controls.Add(t2)
                  f.Controls.Add(cadre) : f.Controls.Add(groupe)
                  MajCtrlTexte(f, "TP", "P1")
                  ' 100 becomes 128 at a factor of 1.28; if the factor were applied twice, Left
                  ' would reach about 164.
                  Assert.Equal(128, t1.Left)
                  Assert.Equal(128, t2.Left)
                  ' Scaling also makes the group-box field read-only.
                  Assert.True(t2.ReadOnly)
                  f.Dispose()
              End Sub)
    End Sub
End Class
