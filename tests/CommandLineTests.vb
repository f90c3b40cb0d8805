''' <summary>
''' The command line that the calling program writes into the command file (mdl_crypto).
''' </summary>
Public Class CommandLineTests

    <Fact>
    Public Sub ParserLigneCommande_SplitsEveryPart()
        ' ParserLigneCommande fills these strings through its reference parameters.
        Dim version As String = "", user As String = "", mdp As String = "", chemin As String = ""
        Dim dataref As String = "", pwd As String = "", dest As String = ""
        Dim ligne As String = "??TP_2012_019_1_S U:jdupont M:secret D:/data/ F:/data/communes.txt P:clef L:COMMUNE"

        ' The line starts with "??" and the version, followed by U:, M:, D:, F:, P: and L: parts,
        ' each value ending at the next space.
        Assert.True(ParserLigneCommande(ligne, version, user, mdp, chemin, dataref, pwd, dest))
        Assert.Equal("TP_2012_019_1_S", version)
        Assert.Equal("jdupont", user)
        Assert.Equal("secret", mdp)
        Assert.Equal("/data/", chemin)
        Assert.Equal("/data/communes.txt", dataref)
        Assert.Equal("clef", pwd)
        Assert.Equal("COMMUNE", dest)

        ' Without L: the password runs to the end and there is no recipient.
        Assert.True(ParserLigneCommande("??CAD_2012_019_1 U:a M:b D:c F:d P:e", version, user, mdp, chemin, dataref, pwd, dest))
        Assert.Equal("e", pwd)
        Assert.Equal("", dest)
    End Sub

    <Fact>
    Public Sub ParserLigneCommande_RefusesAnEmptyOrIncompleteLine()
        Dim v As String = "", u As String = "", m As String = "", c As String = "", r As String = "", p As String = "", d As String = ""
        ' An empty line gives False.
        Assert.False(ParserLigneCommande("", v, u, m, c, r, p, d))
        ' A line without its U: and M: parts also gives False.
        Assert.False(ParserLigneCommande("??CAD_2012_019_1 D:c F:d P:e", v, u, m, c, r, p, d))
    End Sub
End Class
