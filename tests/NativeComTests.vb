''' <summary>
''' The paths through the Windows DLLs and COM objects, which stand-ins serve here: the command
''' file, the commune list and the hand-over of a report to the browser.
''' </summary>
Public Class NativeComTests
    <Fact>
    Public Sub CommandFileAndCommuneList_AreReadAndTheCommandFileDeleted()
        Dim commande As String = Echantillon("TP", "-l REGION")
        SurIU(Sub()
                  DecrypterCommand(commande)
                  Assert.False(File.Exists(commande))
                  Assert.Equal("TP", TypeCD)
                  Assert.Equal("2023_990_01", NumCD)
                  Assert.Equal("REGION", DestinataireCD)

                  Dim nb As Short
                  Dim lignes() As String = chargerBD(CheminBd, dataref, password, nb)
                  Assert.Equal(2, nb)
                  Assert.Contains(lignes, Function(l) l IsNot Nothing AndAlso l.Contains("VILLEBELLE") AndAlso l.Contains("BD99002"))
              End Sub)
    End Sub

    <Fact>
    Public Sub HtmlOuvreDoc_HandsTheReportToTheBrowser()
        SurIU(Sub()
                  HTML_OuvreDoc(Path.GetTempPath() & "\", "rapport.htm", "")
                  Assert.EndsWith("/rapport.htm", CStr(ObjHTML.LocationURL))
                  Assert.True(CBool(ObjHTML.Visible))
              End Sub)
    End Sub
End Class
