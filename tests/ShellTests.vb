''' <summary>
''' The shell jobs every type shares: about, idle login, help, internal recipient menus, the
''' result list and its export, the search history, the commune change.
''' </summary>
Public Class ShellTests

    ' Raises an event of a control or timer as the user's action would (OnClick, OnTick ...).
    Private Shared Sub Declencher(ByVal objet As Object, ByVal methode As String)
        ' Calls the non-public On... method with empty event args, which raises the event to its
        ' handlers as a real click or tick would. If no such method exists, GetMethod gives
        ' Nothing and the Invoke call throws.
        objet.GetType().GetMethod(methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objet, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The owner tab is selected before the name is typed and the first button is clicked, so the
    ''' search runs from the owner panel.
    ''' </summary>
    Private Shared Sub ChercherProprietaire(ByVal nom As String)
        MDIDGI.tbRech.SelectedTab = MDIDGI.TabEntiteProp
        MDIDGI.PropDNOMLP.Text = nom
        MDIDGI.CommandBar_Click(MDIDGI.CommandBar.Item(0), EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub About_ShowsTheProgramsNameAndVersion()
        Demarrer("CAD")
        Dim titre As String = Nothing, version As String = Nothing
        ' Veiller's timer hands the modal About form to Dialogue and does not close it itself, so
        ' Dialogue must close it or the modal call would never return.
        Dialogue = Sub(f)
                       Dim a As frmAbout = f
                       titre = a.lblTitre.Text : version = a.lblVersion.Text
                       f.Close()
                   End Sub
        ' The values are read inside Dialogue and checked only after SurIU has returned.
        SurIU(Sub() MDIDGI.CommandBar_Click(MDIDGI.CommandBar.Item(5), EventArgs.Empty))
        Assert.Equal("ZalmeTra", titre)
        ' The expected text is built from the program assembly's own version, so a new version
        ' needs no change to the test.
        Assert.Equal("Version " & GetType(frmAbout).Assembly.GetName().Version.ToString(), version)
    End Sub

    <Fact>
    Public Sub IdleLogin_StaysOpenOnAWrongPasswordAndLetsTheUserGoOnWithHisOwn()
        Demarrer("CAD")
        Dim tapes As New List(Of String)
        Dim utilisateurVu As String = Nothing
        ' Each password is typed once the previous one is handled, and validated after Dialogue
        ' returns (a message box does not close while Dialogue runs).
        Dialogue = Sub(f)
                       Dim c As FormConnexion = f
                       ' Veiller ticks every 100 ms and hands over the same open form again. A
                       ' filled password means the last one is still being validated, so nothing
                       ' is typed twice.
                       If c.txtMotDePasse.Text <> "" Then Return
                       ' Once three passwords have been typed, the form is closed unanswered, so a
                       ' login that never accepts one ends in a failed assertion instead of
                       ' hanging.
                       If tapes.Count = 3 Then c.Close() : Return
                       utilisateurVu = c.txtUtilisateur.Text
                       ' The first try is wrong and every later one is right. A second call
                       ' reaches this point only if the field was emptied after the failure.
                       tapes.Add(If(tapes.Count = 0, "faux", "exemple"))
                       c.txtMotDePasse.Text = tapes.Last()
                       c.BeginInvoke(New Action(AddressOf c.cmdValider.PerformClick))
                   End Sub
        SurIU(Sub()
                  ' Not yet at the 15 minutes of a commune database: no login.
                  compteurTimer = 15 * 60000 - MDIDGI.Timer1.Interval - 1
                  Declencher(MDIDGI.Timer1, "OnTick")
                  Assert.Empty(tapes)
                  ' The second tick opens the login, which is modal and so runs inside this call
                  ' until Dialogue closes it.
                  Declencher(MDIDGI.Timer1, "OnTick")
              End Sub)
        Assert.Equal("exemple", utilisateurVu)
        ' Still open after the wrong password, closed by the right one.
        Assert.Equal({"faux", "exemple"}, tapes)
        Assert.Contains("Mot de passe incorrect !", Messages)
        ' The accepted login resets the idle counter to zero.
        Assert.Equal(0, compteurTimer)
    End Sub

    <Fact>
    Public Sub Help_OpensTheTypesManualBesideTheProgram()
        Demarrer("TF")
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "zalmetra-shell-aide")
        Dim trace As String = Path.Combine(dossier, "ouvert")
        Directory.CreateDirectory(dossier)
        File.Delete(trace)
        ' A fake xdg-open, placed first on PATH, writes the path it was asked to open into the
        ' trace file instead of opening it.
        File.WriteAllText(Path.Combine(dossier, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & trace & """" & vbLf)
        ' The script has to be executable to be run from PATH.
        Process.Start("chmod", "+x " & Path.Combine(dossier, "xdg-open")).WaitForExit()
        Dim chemin As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dossier & ":" & chemin)
        Try
            SurIU(Sub() MDIDGI.CommandBar_Click(MDIDGI.CommandBar.Item(3), EventArgs.Empty))
            ' The test polls up to 50 × 100 ms, that is 5 seconds, for the trace to appear with
            ' content.
            For i As Integer = 1 To 50
                If File.Exists(trace) AndAlso File.ReadAllText(trace) <> "" Then Exit For
                Threading.Thread.Sleep(100)
            Next
        Finally
            ' PATH is restored even when the click throws, so later tests run with the real one.
            Environment.SetEnvironmentVariable("PATH", chemin)
        End Try
        Dim pdf As String = File.ReadAllText(trace).Trim()
        Assert.Equal("MU_ZALMETRA_TF.pdf", Path.GetFileName(pdf))
        ' The opened file must really be a PDF, checked by its standard header.
        Assert.StartsWith("%PDF-", File.ReadAllText(pdf))
    End Sub

    <Fact>
    Public Sub InternalMenus_SetTheRecipientAndReloadTheScreen()
        Demarrer("CAD")
        SurIU(Sub()
                  ' mnuInterneDGFiP, as its sibling, clears the recipient checks.
                  Declencher(MDIDGI.mnuInterneDGFiP, "OnClick")
                  ' Or on Booleans evaluates all five, so a False result means none of them is
                  ' checked.
                  Assert.False(MDIDGI.mnuService.Checked Or MDIDGI.mnuVille.Checked Or MDIDGI.mnuColloc.Checked Or MDIDGI.mnuDepart.Checked Or MDIDGI.mnuRegion.Checked)

                  MDIDGI.tbRech.SelectedTab = MDIDGI.TabEntiteParc
                  MDIDGI.ParcCCOSEC.Text = "AB"
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar.Item(0), EventArgs.Empty)
                  ' A click on the current parcel opens its screen, whose name becomes
                  ' curNomEcran.
                  Declencher(MDIDGI.entiteParc.txtEntiteCourante, "OnClick")
                  Assert.Equal("frmParc", MDIDGI.curNomEcran)
                  ' The statistics button is hidden while the recipient is internal.
                  Assert.False(MDIDGI.cmdRechPlus(3).Visible)

                  MDIDGI.mnuVille.PerformClick()
                  Assert.Equal("COMMUNE", DestinataireCD)
                  Assert.True(MDIDGI.mnuVille.Checked)
                  ' The parcel screen, reloaded for the commune, offers the 6034/6035 statistics.
                  Assert.True(MDIDGI.cmdRechPlus(3).Visible)
              End Sub)
    End Sub

    <Fact>
    Public Sub ResultList_SortsByColumnPicksARowAndExportsTheRows()
        Demarrer("CAD", "-s")
        Dim premiere As String = Nothing
        Dim exporte As String = Nothing
        Dim marques As Integer
        ' The result list opens modally from the entity button. All work on it happens inside
        ' Dialogue, and the values are checked after SurIU returns.
        Dialogue = Sub(f)
                       Dim g As frmGrille = f
                       ' The export writes every row, as listed.
                       g.CommandBar.Item(2).PerformClick()
                       ' LocationURL is used as a file path here, and the file is read with the
                       ' system default encoding.
                       exporte = File.ReadAllText(ObjHTML.LocationURL, Text.Encoding.Default)
                       ' Marks MARTIN/PIERRE, which the sort moves down.
                       g.lstValEntite.Items(0).Selected = True
                       Declencher(g.lstValEntite, "OnClick")
                       ' Sort on the owner's name (column 1), pick the first row and select it.
                       g.lstValEntite.GetType().GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g.lstValEntite, {New ColumnClickEventArgs(1)})
                       premiere = g.lstValEntite.Items(0).SubItems(1).Text
                       g.lstValEntite.Items(0).Selected = True
                       Declencher(g.lstValEntite, "OnClick")
                       ' Picked rows carry " X" in their first column. A count of 1 shows that
                       ' picking a second row did not leave the earlier row marked.
                       marques = g.lstValEntite.Items.Cast(Of ListViewItem)().Count(Function(l) l.Text = " X")
                       ' Confirming the list makes the picked owner the current one on the main
                       ' window, as the assertion after the click checks.
                       g.CommandBar.Item(0).PerformClick()
                   End Sub
        SurIU(Sub()
                  ChercherProprietaire("MARTIN")
                  Assert.Equal("MARTIN/PIERRE", MDIDGI.entiteProp.txtEntiteCourante.Text)
                  ' The entity button opens the result list, which Dialogue handles.
                  Declencher(MDIDGI.entiteProp.cmdEntite, "OnClick")
                  Assert.Equal("MARTIN/ANNE", MDIDGI.entiteProp.txtEntiteCourante.Text)
              End Sub)
        Assert.Equal("MARTIN/ANNE", premiere)
        Assert.Equal(1, marques)
        Assert.Contains("<TD>MARTIN/PIERRE</TD>", exporte)
        Assert.Contains("<TD>MARTIN/ANNE</TD>", exporte)
    End Sub

    <Fact>
    Public Sub ResultList_ExportWritesAnAmpersandInANameAsText()
        Demarrer("CAD", "-s")
        ' An owner named as firms often are.
        Process.Start("sqlite3", CheminBd & "BD99001 ""UPDATE Prop SET ddenom = 'DURAND & FILS' WHERE dnupro = 'A00031'""").WaitForExit()
        Dim exporte As String = Nothing
        Dialogue = Sub(f)
                       Dim g As frmGrille = f
                       g.CommandBar.Item(2).PerformClick()
                       exporte = File.ReadAllText(ObjHTML.LocationURL, Text.Encoding.Default)
                       g.Close()
                   End Sub
        SurIU(Sub()
                  ChercherProprietaire("DURAND")
                  Declencher(MDIDGI.entiteProp.cmdEntite, "OnClick")
              End Sub)
        ' The ampersand must reach the export's cell as an HTML entity.
        Assert.Contains("<TD>DURAND &amp; FILS</TD>", exporte)
    End Sub

    <Fact>
    Public Sub SearchHistory_GoesBackToThePreviousSearchAndClearEmptiesIt()
        Demarrer("CAD")
        SurIU(Sub()
                  ChercherProprietaire("MARTIN")
                  ' The second search pushes the first one into the history.
                  ChercherProprietaire("COMMUNE")
                  Assert.Equal("COMMUNE DE SAINT-EXEMPLE", MDIDGI.entiteProp.txtEntiteCourante.Text)
                  ' Going back restores both the typed name and its result.
                  MDIDGI.cmdRechPrec.PerformClick()
                  Assert.Equal("MARTIN", MDIDGI.PropDNOMLP.Text)
                  Assert.Equal("MARTIN/PIERRE", MDIDGI.entiteProp.txtEntiteCourante.Text)
                  MDIDGI.cmdRechSuiv.PerformClick()
                  Assert.Equal("COMMUNE", MDIDGI.PropDNOMLP.Text)

                  ' CommandBar(1) empties the search field and the current result.
                  MDIDGI.CommandBar_Click(MDIDGI.CommandBar.Item(1), EventArgs.Empty)
                  Assert.Equal("", MDIDGI.PropDNOMLP.Text)
                  Assert.Equal("", MDIDGI.entiteProp.txtEntiteCourante.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub CommuneChange_OpensTheOtherCommunesDatabase()
        Demarrer("CAD")
        SurIU(Sub()
                  ' Picking the second INSEE entry must switch the commune name and number
                  ' together and load that commune's data, as the search below checks.
                  MDIDGI.ComboInsee.SelectedIndex = 1
                  Assert.Equal("VILLEBELLE", MDIDGI.ComboVille.Text)
                  Assert.Equal("002", NumCommune)
                  ChercherProprietaire("BERNARD")
                  Assert.Equal("BERNARD/LUC", MDIDGI.entiteProp.txtEntiteCourante.Text)
              End Sub)
    End Sub
End Class
