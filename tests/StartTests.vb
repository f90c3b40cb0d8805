''' <summary>
''' The start on a sample delivery; the choice of a commune is in ShellTests.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_LoadsTheCommunesAndOpensTheFirst()
        Demarrer("CAD")
        SurIU(Sub()
                  Assert.Equal("CAD", TypeCD)
                  ' The commune names come from the sample delivery, in this order.
                  Assert.Equal({"SAINT-EXEMPLE", "VILLEBELLE"}, MDIDGI.ComboVille.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
                  Assert.Equal(2, MDIDGI.ComboInsee.Items.Count)
                  Assert.Equal("001", MDIDGI.ComboInsee.Text)
                  ' DernCommune holds the database name of the commune opened last: the first
                  ' commune's.
                  Assert.Equal("BD99001", MDIDGI.DernCommune)
                  ' The open connection must return rows from Parcelle.
                  Assert.False(MsJet_ExecReq(cnn, "Select * from Parcelle").EOF)
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Public Sub OtherTypes_ShowNoCadastreTabs()
        Demarrer("TH", "-l COMMUNE")
        SurIU(Sub()
                  ' Pending events are processed before visibility is read.
                  Application.DoEvents()
                  Assert.False(MDIDGI.pctTop.Visible)
                  Assert.Same(MDIDGI.TabEntiteTHRedevable, MDIDGI.tbRech.SelectedTab)
              End Sub)
    End Sub

    <Fact>
    Public Sub AMissingCommuneDatabase_GivesTheOpeningMessage()
        Demarrer("CAD")
        ' The second commune's file is removed after the start, so the error appears only when
        ' that commune is chosen.
        File.Delete(Path.Combine(Path.GetDirectoryName(CheminBd), "BD99002"))
        SurIU(Sub()
                  MDIDGI.ComboVille.SelectedIndex = 1
                  Assert.Contains(Messages, Function(m) m.StartsWith("Erreur ouverture de la base"))
              End Sub)
    End Sub
End Class
