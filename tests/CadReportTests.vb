''' <summary>
''' Cadastre reports on the CAD sample (service database, recipient SERVICE): the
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

    ' Adds rows to the SAINT-EXEMPLE database, the memo (last value) packed as the program
    ' packs memos.
    Private Shared Sub Ajouter(ByVal table As String, ByVal ParamArray lignes() As String)
        Dim bd As DAO.Database = MsJet_OpenDatabase(CheminBd & "BD99001", False, False, "")
        For Each l As String In lignes
            Dim debut As Integer = l.LastIndexOf(", '") + 3
            bd.Execute("INSERT INTO " & table & " VALUES (" & l.Substring(0, debut) & AnalyseChaine(l.Substring(debut)) & "')")
        Next
        bd.Close()
    End Sub

    <Fact>
    Public Sub VueRP_EachPdlGroupLoadsItsOwnParcels_ALotKeepsItsDate()
        Demarrer("CAD", "-s -l SERVICE")
        ' Lots 31 to 33 of A00012: one in each PDL AD 1 to 3, on the parcel AD 11 to 13 that only
        ' its PDL lists. Lot 34 (act of 2020) is on the SUF A of A00012's parcel AD 14.
        Dim pdl As String = "NULL, 'AD', {0}, 1, 'A00020', 'CL', '10$$AD$000{0}$001$A00020$CL$RES$$$$9901@20$$AD${1}@30$$AD$000{0}$001$00000{2}$dnupro{{A00012}}$0000100$0001000$1$000000010$01062020$$$9901"
        Dim parc As String = "NULL, 'AD', {0}, '{1}', '0010', '0001', NULL, '001', '10$0$$AD$00{0}$000000100$T${1}$15032010$$1$$$$$U$$$$$1$0001$$00010$0010$9901$@21${2}$A00012$000000100$$A$$S$02$$$$$$$$$000000300$$AD${3}$1$00000{4}$$"
        Ajouter("PDL", String.Format(pdl, 1, 11, 31), String.Format(pdl, 2, 12, 32), String.Format(pdl, 3, 13, 33), String.Format(pdl, 4, 99, 34))
        Ajouter("Parcelle", String.Format(parc, 11, "A00020", "", 1, 31), String.Format(parc, 12, "A00020", "", 2, 32), String.Format(parc, 13, "A00020", "", 3, 33), String.Format(parc, 14, "A00012", "A", 4, 34))
        Dim html As String = Editer(0, "", compte:="A00012")
        Assert.Contains("LOT &nbsp;&nbsp;&nbsp;&nbsp;0000032", html)
        Assert.Contains("LOT &nbsp;&nbsp;&nbsp;&nbsp;0000033", html)
        Assert.Matches("<TR ALIGN=RIGHT><TD WIDTH=3% class=""BordD"">21</TD>.*LOT &nbsp;&nbsp;&nbsp;&nbsp;0000034", html)
    End Sub

    <Fact>
    Public Sub VueRP_FlaggedLocalWithAnEmptyRevenueTakesItsExemptionOffTheCommuneTotal()
        Demarrer("CAD", "-s -l SERVICE")
        ' Local 0010100003 of role 101 (toprev 1, no taxation record): 100 exempted for the commune,
        ' percentage empty.
        Ajouter("Bati", "'0010100003', NULL, 'AC', 20, 'B00100', '0010', '0015', NULL, 'A', '01', '00', '01002', '1', NULL, '101', '00$0$001$0010100003$$AC$0020$A$01$00$01002$0010$00010$0015$$9901$RUE DES LILAS$K$@10$$T$B00100$15032010$$C$1$P$$$MA$$$$$$P$$$$$1975$02$$$$$$$$$$$@21$001$H$A$05$1.10$1.00$000000085$000000100$000000100$$P$$0012$$$1.00$1.00$000000300$$$$$$$$$DUPONT JEAN$@30$001$ECO$C$$2021$2025$$$$$$$$$$000000100$$$$$$$")
        Dim html As String = Editer(0, "101")
        Assert.Contains("R IMP</TD><TD>1375<", html)
        Assert.Contains("REV&nbsp;IMPOSABLE&nbsp;COM</TD><TD>2950<", html)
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
