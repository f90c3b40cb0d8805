''' <summary>
''' The paths through the Windows DLLs and COM objects, which stand-ins serve here: the command
''' file, the commune list, the hand-over of a report to the browser and the temp folder.
''' </summary>
Public Class NativeComTests
    <Fact>
    Public Sub CommandFileAndCommuneList_AreReadAndTheCommandFileDeleted()
        ' Echantillon writes a command file for the TP sample with the options "-l REGION" and
        ' returns its path.
        Dim commande As String = Echantillon("TP", "-l REGION")
        SurIU(Sub()
                  ' DecrypterCommand reads the file, sets TypeCD, NumCD and DestinataireCD from
                  ' it, and deletes the file.
                  DecrypterCommand(commande)
                  Assert.False(File.Exists(commande))
                  Assert.Equal("TP", TypeCD)
                  Assert.Equal("2023_990_01", NumCD)
                  Assert.Equal("REGION", DestinataireCD)

                  Dim nb As Short
                  ' nb receives the number of communes, here 2. The returned array may hold
                  ' Nothing entries, so the predicate tests each line for Nothing first.
                  Dim lignes() As String = chargerBD(CheminBd, dataref, password, nb)
                  Assert.Equal(2, nb)
                  Assert.Contains(lignes, Function(l) l IsNot Nothing AndAlso l.Contains("VILLEBELLE") AndAlso l.Contains("BD99002"))
              End Sub)
    End Sub

    <Fact>
    Public Sub HtmlOuvreDoc_HandsTheReportToTheBrowser()
        SurIU(Sub()
                  ' The folder and file name are joined, and the browser object gets a location
                  ' ending in "/rapport.htm" and becomes visible.
                  HTML_OuvreDoc(Path.GetTempPath() & "\", "rapport.htm", "")
                  Assert.EndsWith("/rapport.htm", CStr(ObjHTML.LocationURL))
                  Assert.True(CBool(ObjHTML.Visible))
              End Sub)
    End Sub

    <Fact>
    Public Sub GetTempPath_TakesTheTempFolderOfTmpAndTemp()
        ' The folder name includes the process id, so concurrent runs do not share it.
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "zalmetra-temp-" & Process.GetCurrentProcess().Id)
        Dim tmp As String = Environ("TMP"), temp As String = Environ("TEMP")
        Directory.CreateDirectory(dossier)
        ' TMP and TEMP both point to the same folder, so the report lands there whichever variable
        ' is read.
        Environment.SetEnvironmentVariable("TMP", dossier)
        Environment.SetEnvironmentVariable("TEMP", dossier)
        Try
            Demarrer("TF")
            SurIU(Sub()
                      ' The TF role sheet, as CommandBar(2) writes it after a search.
                      MDIDGI.CommandBar_Click(MDIDGI.CommandBar(1), EventArgs.Empty)
                      MDIDGI.TFDebiteur.Text = "DURAND"
                      MDIDGI.CommandBar_Click(MDIDGI.CommandBar(0), EventArgs.Empty)
                      MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
                      Assert.Contains("DURAND MARIE", File.ReadAllText(Path.Combine(dossier, "FicheRoleTF.html")))
                  End Sub)
        Finally
            ' Environ returns "" for an unset variable. Passing Nothing removes the variable again
            ' instead of leaving it set to an empty value.
            Environment.SetEnvironmentVariable("TMP", If(tmp = "", Nothing, tmp))
            Environment.SetEnvironmentVariable("TEMP", If(temp = "", Nothing, temp))
            ' The folder is deleted with its contents, including the report.
            Directory.Delete(dossier, True)
        End Try
    End Sub
End Class
