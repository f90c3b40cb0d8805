''' <summary>
''' The program's Jet SQL run through its own functions (MsJet_OpenDatabase, MajCritere,
''' MsJet_ExecReq) on a small database: the DAO stand-in opens it as SQLite.
''' </summary>
Public Class DaoTests
    ''' <summary>
    ''' Each call recreates the file by piping SQL into the sqlite3 command-line tool, so sqlite3
    ''' must be on the PATH. The file is deleted first so that rows are not inserted twice.
    ''' </summary>
    Private Shared Function Base() As DAO.Database
        Dim fichier As String = Path.Combine(Path.GetTempPath(), "zalmetra-dao-test")
        File.Delete(fichier)
        Dim psi As New ProcessStartInfo("sqlite3", fichier) With {.UseShellExecute = False, .RedirectStandardInput = True}
        Using p As Process = Process.Start(psi)
            ' The two A1 rows differ only in the case of nom, B2 has a Null prenom, and row 2 has
            ' a Null memo. The case and Null tests below rely on these rows.
            p.StandardInput.Write("create table Prop (dnupro text, nom text, prenom text, num integer, memo text);" &
                "insert into Prop values ('A1', 'Martin', 'Pierre', 1, 'p1'), ('A1', 'MARTIN', 'Anne', 2, NULL), ('B2', 'Durand', NULL, 3, 'p3');" &
                "create table Parcelle (dnupro text, ccosec text, memo text, dnvoiri text);" &
                "insert into Parcelle values ('A1', 'AB', 'parc', '0012');")
            p.StandardInput.Close()
            p.WaitForExit()
        End Using
        ' The workspace is opened before the database, in the order the program uses.
        MsJet_OpenWorkSpace()
        ' The path is passed with backslashes, as the program passes Windows paths.
        Return MsJet_OpenDatabase(fichier.Replace("/", "\"), False, True, ";pwd=x")
    End Function

    <Fact>
    Public Sub Criteria_LikeAndLiteralsIgnoreCase()
        SurIU(Sub()
                  Dim bd As DAO.Database = Base()
                  ' MajCritere puts the criterion built from the name and value pairs in place of
                  ' "?". The quoted name with "mar*" becomes a wildcard match that ignores case.
                  ' Martin and MARTIN match and Durand does not; order by num gives Pierre, then
                  ' Anne, then EOF.
                  Dim rs As DAO.Recordset = MsJet_ExecReq(bd, MajCritere("Select * from Prop where ? order by num", {"'nom'", "mar*"}))
                  ' Field names are found whatever their case.
                  Assert.Equal("Pierre", rs.Fields("PRENOM").Value)
                  rs.MoveNext()
                  Assert.Equal("Anne", rs.Fields("prenom").Value)
                  rs.MoveNext()
                  Assert.True(rs.EOF)

                  ' Literals in double quotes compare without case, so both A1 rows match.
                  ' AbsolutePosition is zero-based: 1 is the row with num 2, and MoveFirst returns
                  ' to num 1.
                  rs = MsJet_ExecReq(bd, "Select num from Prop where nom = ""martin"" and dnupro = ""a1""")
                  rs.AbsolutePosition = 1
                  Assert.Equal(2L, CLng(rs.Fields(0).Value))
                  Assert.Equal(1, rs.AbsolutePosition)
                  rs.MoveFirst()
                  Assert.Equal(1L, CLng(rs.Fields(0).Value))
              End Sub)
    End Sub

    <Fact>
    Public Sub Criteria_WithoutQuotes_TakeTheValueAsTyped()
        SurIU(Sub()
                  Dim bd As DAO.Database = Base()
                  ' The street number as the data holds it, later or first criterion.
                  Dim rs As DAO.Recordset = MsJet_ExecReq(bd, MajCritere("Select ccosec from Parcelle where ?", {"'dnupro'", "A1", "dnvoiri", "0012"}))
                  Assert.Equal("AB", rs.Fields(0).Value)
                  rs = MsJet_ExecReq(bd, MajCritere("Select ccosec from Parcelle where ?", {"dnvoiri", "0012"}))
                  Assert.Equal("AB", rs.Fields(0).Value)
                  ' A number for an integer column; an empty value compares with Null.
                  rs = MsJet_ExecReq(bd, MajCritere("Select prenom from Prop where ?", {"'dnupro'", "a1", "num", "2"}))
                  Assert.Equal("Anne", rs.Fields(0).Value)
                  Assert.True(MsJet_ExecReq(bd, MajCritere("Select prenom from Prop where ?", {"'dnupro'", "a1", "num", ""})).EOF)
              End Sub)
    End Sub

    <Fact>
    Public Sub JoinsConcatenationAndFieldNames()
        SurIU(Sub()
                  Dim bd As DAO.Database = Base()
                  ' Fields of joined tables are named "table.field" without regard to case. The
                  ' alias np is found by EstDansRecordSet in any case.
                  Dim rs As DAO.Recordset = MsJet_ExecReq(bd, "Select Prop.memo, Parcelle.memo, nom & prenom as np From Prop inner join Parcelle on Prop.dnupro = Parcelle.dnupro order by num")
                  Assert.Equal("p1", rs.Fields("prop.memo").Value)
                  Assert.Equal("parc", rs.Fields("Parcelle.memo").Value)
                  Assert.True(EstDansRecordSet(rs, "NP"))
                  Assert.False(EstDansRecordSet(rs, "inconnu"))
                  rs.MoveNext()
                  ' The Null memo of row 2 is returned as DBNull.
                  Assert.IsType(Of DBNull)(rs.Fields("prop.memo").Value)

                  ' The & operator treats the Null prenom as empty, so the result is "Durand"
                  ' alone.
                  rs = MsJet_ExecReq(bd, "Select nom & prenom from Prop where num = 3")
                  Assert.Equal("Durand", rs.Fields(0).Value)
                  ' A query on a table that does not exist gives Nothing instead of throwing.
                  Assert.Null(MsJet_ExecReq(bd, "Select * from Absente"))
              End Sub)
    End Sub
End Class
