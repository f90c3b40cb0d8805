Public Class StartTests
    <Fact>
    Public Sub Start_LoadsTheCommunesAndOpensTheFirst()
        Demarrer("CAD")
        SurIU(Sub()
                  Assert.True(MDIDGI.ComboVille.Items.Count >= 2)
                  Assert.Equal(MDIDGI.ComboVille.Items.Count, MDIDGI.ComboInsee.Items.Count)
                  Assert.Equal("CAD", TypeCD)
                  Assert.NotNull(cnn)
              End Sub)
    End Sub
End Class
