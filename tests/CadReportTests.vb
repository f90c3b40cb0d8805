''' <summary>
''' Cadastre reports (jobs 21-23) on the CAD sample (service database, recipient SERVICE): the
''' Relevé de propriété and the local sheet, HTML files handed to the browser stand-in, and the
''' 6034/6035 statistics written from MEMOPDF. Owner B00100 has the role numbers 101 and 102.
''' </summary>
Public Class CadReportTests

    Private roles As New List(Of String)

    ' Searches the owner account, then CommandBar(2) "Vue RP": frmEditCAD gets the document
    ' (optEdition) and scope (LocalParcelle, -1 none), frmChoixRole the role number. Returns the
    ' file that the program sent to the browser (ObjHTML).
    Private Function Editer(ByVal optEdition As Integer, ByVal role As String, Optional ByVal portee As Integer = -1, Optional ByVal compte As String = "B00100") As String
        Dim clique As Boolean = False
        roles.Clear()
        Dialogue = Sub(f As Form)
                       Dim edit = TryCast(f, ZalmeTra.frmEditCAD)
                       Dim choix = TryCast(f, ZalmeTra.frmChoixRole)
                       If edit IsNot Nothing AndAlso Not clique Then
                           clique = True
                           edit.optEdition(optEdition).Checked = True
                           If portee >= 0 Then edit.LocalParcelle(portee).Checked = True
                           ' Clicked after this tick, so that the next ticks see frmChoixRole.
                           edit.BeginInvoke(New MethodInvoker(AddressOf edit.cmdEditer.PerformClick))
                       ElseIf choix IsNot Nothing AndAlso choix.Visible Then
                           roles.AddRange(choix.cmbRole.Items.Cast(Of Object).Select(Function(o) CStr(o)))
                           choix.cmbRole.SelectedIndex = choix.cmbRole.Items.IndexOf(role)
                           choix.cmdOK.PerformClick()
                       End If
                   End Sub
        Try
            SurIU(Sub()
                      MDIDGI.CommandBar_Click(MDIDGI.CommandBar(1), EventArgs.Empty)
                      MDIDGI.tbRech.SelectedTab = MDIDGI.TabEntiteProp
                      MDIDGI.PropDNUPRO.Text = compte
                      MDIDGI.CommandBar_Click(MDIDGI.CommandBar(0), EventArgs.Empty)
                      ObjHTML = Nothing
                      MDIDGI.CommandBar_Click(MDIDGI.CommandBar(2), EventArgs.Empty)
                  End Sub)
        Finally
            Dialogue = Nothing
        End Try
        Return File.ReadAllText(CStr(ObjHTML.LocationURL))
    End Function

    <Fact>
    Public Sub VueRP_HoldsTheOwnersTheirParcelsAndLocals()
        Demarrer("CAD", "-s -l SERVICE")
        Dim html As String = Editer(0, "101")
        Assert.Equal({"101", "102"}, roles)
        Assert.Contains(">DUPONT/JEAN<", html)
        Assert.Contains("Né(e) le 12031950", html)
        Assert.Contains(">DUPONT/MARIE<", html)
        ' Parcel AC 20 and the lot 0000012 of PDL 001 on parcel AC 22; local 0010100001 and its
        ' exoneration; commune taxable revenue of the locals.
        Assert.Contains("RUE DES LILAS</TD><TD WIDTH=4% class=""BordD"">0010", html)
        Assert.Contains("001&nbsp;&nbsp;&nbsp; LOT &nbsp;&nbsp;&nbsp;&nbsp;0000012", html)
        Assert.Contains(">0010100001&nbsp;K<", html)
        Assert.Contains(">ECO<", html)
        Assert.Contains("REV&nbsp;IMPOSABLE&nbsp;COM</TD><TD>2950<", html)
        Assert.EndsWith("</BODY></HTML>", html.TrimEnd())
    End Sub

    <Fact>
    Public Sub VueRP_OneRoleOwnerHoldsTheExemptionPercentages()
        Demarrer("CAD", "-s -l SERVICE")
        ' A00012 has one role number (no frmChoixRole): local 0010012345 and parcel AB 13 are
        ' exempted at 50 %.
        Dim html As String = Editer(0, "", compte:="A00012")
        Assert.Contains(">000000218</TD><TD class=""BordD"">50,00<", html)
        Assert.Contains(">0,29</TD><TD WIDTH=2% class=""BordD"">50<", html)
    End Sub

    <Fact>
    Public Sub VueRP_ChosenRoleKeepsOnlyItsParcelsAndLocals()
        Demarrer("CAD", "-s -l SERVICE")
        Editer(1, "101")
        ' A second statement offers the owner's two roles again, not those of the first as well.
        Dim html As String = Editer(1, "102")
        Assert.Equal({"101", "102"}, roles)
        Assert.Contains(">0010100002&nbsp;K<", html)
        Assert.Contains("LOT &nbsp;&nbsp;&nbsp;&nbsp;0000005", html)
        Assert.DoesNotContain("0010100001", html)
        Assert.DoesNotContain("RUE DES LILAS</TD><TD WIDTH=4%", html)
        ' Third-party statement: no birth date.
        Assert.DoesNotContain("Né(e)", html)
    End Sub

    <Fact>
    Public Sub VueRP_CurrentParcelAndItsLocalsFillsTheOwners()
        Demarrer("CAD", "-s -l SERVICE")
        Dim html As String = Editer(3, "101", 2)
        Assert.Contains(">DUPONT/JEAN<", html)
        Assert.DoesNotContain("##", html)
        Assert.Contains(">0010100001&nbsp;K<", html)
        Assert.DoesNotContain("0010100002", html)
    End Sub

    <Fact>
    Public Sub FicheBati_HoldsTheLocalsValues()
        Demarrer("CAD", "-s -l SERVICE")
        Dim html As String = Editer(2, "")
        Assert.Contains("Descriptif d'un local", html)
        Assert.Contains("0010100001 &nbsp; K", html)
        Assert.Contains("MAISON", html)
        Assert.Contains("DUPONT/JEAN/PROPRIETAIRE", html)
        Assert.Contains(">GARAGE<", html)
        Assert.Contains(">2 950<", html)
    End Sub

    <Fact>
    Public Sub Stats6034_WritesThePdfOfMemopdf()
        Demarrer("CAD", "-s -l SERVICE")
        Dim pdf As String = Path.Combine(Environ("TEMP"), "FICHE6034.pdf")
        File.Delete(pdf)
        ' The second commune has no MEMOPDF row.
        SurIU(Sub()
                  MDIDGI.ComboVille.SelectedIndex = 1
                  MDIDGI.mnu6035.PerformClick()
              End Sub)
        Assert.Equal({"6034/6035 non présents !"}, Messages)
        SurIU(Sub()
                  MDIDGI.ComboVille.SelectedIndex = 0
                  MDIDGI.cmdRechPlus(3).PerformClick()
                  ' The "Stats" button pops up the items of the hidden menu mnu60346035.
                  Assert.True(MDIDGI.mnu6034.Visible)
                  MDIDGI.mnu6034.PerformClick()
                  ' A click by hand closes the menu; PerformClick leaves it open.
                  MDIDGI.mnu60346035.DropDown.Close()
              End Sub)
        Dim texte As String = File.ReadAllText(pdf)
        Assert.StartsWith("%PDF-", texte)
        Assert.Contains("ETAT 6034", texte)
    End Sub

End Class
