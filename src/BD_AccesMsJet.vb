Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports DAO
''' <summary>
''' Wraps DAO access to Jet databases through the shared workspace in wrkJet, and builds WHERE
''' criteria for requests run against them. MsJet_OpenWorkSpace must run before MsJet_OpenDatabase
''' and MsJet_CloseWorkSpace, since both use wrkJet. MajCritere fills the "?" marker of a request
''' from name/value pairs: quoted names become literal text criteria, and unquoted names become
''' [CritN] parameters whose values are stored in ValeursCritere. MsJet_ExecReq then binds those
''' stored values by index, so it must run on the string from the latest MajCritere call, before any
''' other call clears the list. The status functions return 1 on success and 0 on error.
''' </summary>
Module BD_AccesMsJet

    ''' <summary>
    ''' Set only by MsJet_OpenWorkSpace; until then it is Nothing, and MsJet_OpenDatabase and
    ''' MsJet_CloseWorkSpace fail on it.
    ''' </summary>
    Public wrkJet As DAO.Workspace
    'valeurs des critères sans guillemets de MajCritere, passées en paramètres [Crit0], [Crit1]... à MsJet_ExecReq
    Private ValeursCritere As New List(Of Object)


    ''' <summary>
    ''' Returns 1 and clears strErr on success; on any error it returns 0, and strErr holds the
    ''' description followed by the number in parentheses.
    ''' </summary>
    Function MsJet_OpenWorkSpace(Optional ByRef strErr As String = "") As Short
        On Error GoTo erropen
        wrkJet = UpgradeSupport.DAODBEngine_definst.CreateWorkspace("ZalmeTra", "admin", "", WorkspaceTypeEnum.dbUseJet) 'Open a Microsoft Jet workspace and assign
        MsJet_OpenWorkSpace = 1
        strErr = ""

        Exit Function
erropen:
        MsJet_OpenWorkSpace = 0
        strErr = Err.Description & "(" & Err.Number & ")"
    End Function


    ''' <summary>
    ''' Any error, for example when no workspace was ever opened, is swallowed and reported only as
    ''' 0.
    ''' </summary>
    Function MsJet_CloseWorkSpace() As Short
        On Error GoTo errorcl
        wrkJet.Close()
        MsJet_CloseWorkSpace = 1

        Exit Function

errorcl:
        MsJet_CloseWorkSpace = 0
    End Function


    Function MsJet_OpenDatabase(ByRef nomBD As String, ByRef Exclusif As Boolean, ByRef LectureSeule As Boolean, ByRef Params As String) As Database

        ' Tries up to three openings: first the requested mode in wrkJet, then the same call with
        ' exclusivity inverted, then the same inverted call on the default engine instead of
        ' wrkJet.
        Try
            'Open a database in the current workspace.
            MsJet_OpenDatabase = wrkJet.OpenDatabase(nomBD, Exclusif, LectureSeule, Params)
        Catch eAcc As Exception
            Try
                MsJet_OpenDatabase = wrkJet.OpenDatabase(nomBD, Not Exclusif, LectureSeule, Params)

            Catch e As Exception
                Try
                    MsJet_OpenDatabase = UpgradeSupport.DAODBEngine_definst.OpenDatabase(nomBD, Not Exclusif, LectureSeule, Params)
                Catch eTarget As Exception
                    ' Only after all three attempts fail is the user shown a message, and Nothing
                    ' is returned, so callers must test the result.
                    MsgBox("Erreur ouverture de la base " & nomBD & vbCrLf & Err.Description)
                    MsJet_OpenDatabase = Nothing
                End Try
            End Try
        End Try

    End Function

    'fermer une BD
    Function MsJet_CloseDatabase(ByRef nomBD As Database) As Short
        ' Any error, including a database that is Nothing, gives 0 instead of an exception.
        On Error GoTo ErrClose

        nomBD.Close()
        MsJet_CloseDatabase = 1
        Exit Function
ErrClose:
        MsJet_CloseDatabase = 0
    End Function


    Function MsJet_ExecReq(ByRef nomBD As Database, ByRef REQ As String) As Recordset
        'cette fonction ne fonctionne pas sans base passée en argument car ActiveConnection n'est disponible que 
        'lors du passage de la base comme argument

        If nomBD Is Nothing Then
            MsJet_ExecReq = Nothing
        Else
            Try
                ' Without a [Crit marker the request holds no parameters to bind, so it is opened
                ' directly as a read-only dynaset.
                If InStr(REQ, "[Crit") = 0 Then
                    MsJet_ExecReq = nomBD.OpenRecordset(REQ, DAO.RecordsetTypeEnum.dbOpenDynaset, DAO.RecordsetOptionEnum.dbReadOnly, DAO.RecordsetOptionEnum.dbReadOnly)
                Else
                    ' An empty name gives a temporary QueryDef that DAO does not save in the
                    ' database, so Jet can expose the [CritN] markers as parameters.
                    Dim qd As QueryDef = nomBD.CreateQueryDef("", REQ)
                    For Each p As Parameter In qd.Parameters
                        ' Jet names each parameter without its brackets, so Mid from position 5
                        ' keeps the digits: Crit12 gives index 12 in ValeursCritere.
                        p.Value = ValeursCritere(CInt(Mid(p.Name, 5)))
                    Next
                    MsJet_ExecReq = qd.OpenRecordset(DAO.RecordsetTypeEnum.dbOpenDynaset, DAO.RecordsetOptionEnum.dbReadOnly, DAO.RecordsetOptionEnum.dbReadOnly)
                End If
            Catch e As Exception
                ' Any failure, whether in the SQL, in opening, or from an index missing in
                ' ValeursCritere, turns into Nothing rather than an exception.
                MsJet_ExecReq = Nothing
            End Try
        End If

    End Function


    ''' <summary>
    ''' Runs an action request with Execute and reports 1 or 0. It binds nothing from
    ''' ValeursCritere, so the request must not contain [CritN] markers.
    ''' </summary>
    Function MsJet_ExecReqSimple(ByRef nomBD As Database, ByRef REQ As String) As Short
        On Error GoTo ErrExec

        nomBD.Execute(REQ)
        MsJet_ExecReqSimple = 1
        Exit Function
ErrExec:
        MsJet_ExecReqSimple = 0
    End Function

    ''' <summary>
    ''' Reads LstArgs as pairs: the field name sits at each even index and its value at the next
    ''' index. The first pair replaces "?" directly, and each later pair is prefixed with " And ".
    ''' Every replacement ends with a new " ? " so that the next pair can chain on. Because Replace
    ''' changes every "?" at once, the request should hold a single marker, and a literal question
    ''' mark must be written as !!PTINTER!!.
    ''' </summary>
    Function MajCritere(ByRef Requete As String, ByRef LstArgs() As String) As String


        Dim I As Short
        Dim Premier, second, troisieme, quatrieme As String
        Dim valeur As String
        Dim NumCrit As Short


        'la zone voie est le seul contrôle qui comporte un lookup.. il faut en tenir compte a l'appel d'un query def
        If MDIDGI.tbRech.SelectedTab.Name = "TabEntiteVoie" And Requete <> "" And UBound(LstArgs) > 0 Then
            ' CompareMethod.Text makes the match case-insensitive, so "FROM BATI," also qualifies.
            If InStr(1, Requete, "From Bati,", CompareMethod.Text) > 0 Or InStr(1, Requete, "From Parcelle,", CompareMethod.Text) > 0 Then
                If MDIDGI.Voiednvoiri.Text <> "" Then
                    ' LstArgs is ByRef, so the two slots added here also grow the caller's array.
                    ' dnvoiri is added unquoted and so becomes a parameter, while 'dindic' and
                    ' 'ccopre' are quoted and become literal text.
                    ReDim Preserve LstArgs(UBound(LstArgs) + 2)
                    LstArgs(UBound(LstArgs) - 1) = "dnvoiri"
                    LstArgs(UBound(LstArgs)) = MDIDGI.Voiednvoiri.Text
                End If

                If MDIDGI.Voiedindic.Text <> "" Then
                    ReDim Preserve LstArgs(UBound(LstArgs) + 2)
                    LstArgs(UBound(LstArgs) - 1) = "'dindic'"
                    LstArgs(UBound(LstArgs)) = MDIDGI.Voiedindic.Text
                End If

                If MDIDGI.VoiePrefixe.Text <> "" Then
                    ReDim Preserve LstArgs(UBound(LstArgs) + 2)
                    LstArgs(UBound(LstArgs) - 1) = "'ccopre'"
                    LstArgs(UBound(LstArgs)) = MDIDGI.VoiePrefixe.Text
                End If
            End If


        End If

        NumCrit = 0
        ' Clearing here restarts the numbering at Crit0 for each request, and it is why
        ' MsJet_ExecReq must use the string from this call and not an older one.
        ValeursCritere.Clear()
        ' With no marker the loop is skipped, but the three final replacements below still run.
        If InStr(Requete, "?") > 0 Then
            For I = 0 To UBound(LstArgs) Step 2
                Premier = ""
                second = ""
                troisieme = ""
                quatrieme = ""

                ' NumCrit is 0 only for the first pair, which is the only one written without a
                ' leading " And ".
                If NumCrit = 0 Then
                    ' A quoted name gives a literal criterion whose value is placed between double
                    ' quotes; an unquoted name gives a [CritN] parameter.
                    If InStr(LstArgs(I), "'") > 0 Then
                        If InStr(LstArgs(I), " or ") > 0 Then
                            ' With the quotes removed, the name splits at the first " or ", and
                            ' the rest is split again for up to four fields: "'a or b or c'" gives
                            ' a, b and c.
                            Premier = Mid(Replace(LstArgs(I), "'", ""), 1, InStr(Replace(LstArgs(I), "'", ""), " or ") - 1)
                            second = Mid(Replace(LstArgs(I), "'", ""), InStr(Replace(LstArgs(I), "'", ""), " or ") + 4)
                            'S'il y a un 3eme
                            If InStr(second, " or ") > 0 Then
                                troisieme = Mid(Replace(second, "'", ""), InStr(Replace(second, "'", ""), " or ") + 4)
                                second = Mid(Replace(second, "'", ""), 1, InStr(Replace(second, "'", ""), " or ") - 1)
                                If InStr(troisieme, " or ") > 0 Then
                                    quatrieme = Mid(Replace(troisieme, "'", ""), InStr(Replace(troisieme, "'", ""), " or ") + 4)
                                    troisieme = Mid(Replace(troisieme, "'", ""), 1, InStr(Replace(troisieme, "'", ""), " or ") - 1)

                                End If

                            End If

                            ' When the value also contains " or ", each half goes to its own
                            ' field, and only Premier and second are used in this form.
                            If InStr(LstArgs(I + 1), " or ") > 0 Then
                                valeur = EchapperTexte(Mid(LstArgs(I + 1), 1, InStr(LstArgs(I + 1), " or ") - 1))
                                Dim valeur2 As String = EchapperTexte(Mid(LstArgs(I + 1), InStr(LstArgs(I + 1), " or ") + 4))

                                If Premier = "memo" Then valeur = DORROREL_Util.AnalyseChaine(valeur)
                                If second = "memo" Then valeur2 = DORROREL_Util.AnalyseChaine(valeur2)

                                ' A "*" in the value switches "=" to like, except for dnupro. For
                                ' example, Premier ccom and second x with value "A* or B" give (
                                ' ccom like "A*"  or x="B") ? .
                                Requete = Replace(Requete, "?", " ( " & Premier & IIf(InStr(valeur, "*") > 0 And Premier <> "dnupro", " like """, "=""") & valeur & """ " & " or " & second & IIf(InStr(valeur2, "*") > 0 And second <> "dnupro", " like """, "=""") & valeur2 & """) ? ")

                            Else
                                ' Without split values, the same whole value is tested against
                                ' each of the two, three or four fields, joined with or.
                                If quatrieme <> "" Then
                                    Requete = Replace(Requete, "?", " ( " & Premier & IIf(InStr(LstArgs(I + 1), "*") > 0 And Premier <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & second & IIf(InStr(LstArgs(I + 1), "*") > 0 And second <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & troisieme & IIf(InStr(LstArgs(I + 1), "*") > 0 And troisieme <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """  " & " or " & quatrieme & IIf(InStr(LstArgs(I + 1), "*") > 0 And quatrieme <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """) ? ")
                                ElseIf troisieme <> "" Then
                                    Requete = Replace(Requete, "?", " ( " & Premier & IIf(InStr(LstArgs(I + 1), "*") > 0 And Premier <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & second & IIf(InStr(LstArgs(I + 1), "*") > 0 And second <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & troisieme & IIf(InStr(LstArgs(I + 1), "*") > 0 And troisieme <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """) ? ")
                                Else
                                    Requete = Replace(Requete, "?", " ( " & Premier & IIf(InStr(LstArgs(I + 1), "*") > 0 And Premier <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & second & IIf(InStr(LstArgs(I + 1), "*") > 0 And second <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """) ? ")
                                End If
                            End If
                        Else
                            ' For a single quoted memo name, the value is first escaped and then
                            ' passed through DORROREL_Util.AnalyseChaine.
                            If LstArgs(I) = "'memo'" Or LstArgs(I) = "'parcelle.memo'" Then
                                valeur = DORROREL_Util.AnalyseChaine(EchapperTexte(LstArgs(I + 1)))
                            Else
                                valeur = EchapperTexte(LstArgs(I + 1))
                            End If
                            ' For example, 'ccom' with A*B gives ccom like "A*B" ? , and with an
                            ' empty value it gives ccom="" ? , which the null rule at the end
                            ' rewrites.
                            Requete = Replace(Requete, "?", Replace(LstArgs(I), "'", "") & IIf(InStr(LstArgs(I + 1), "*") > 0 And LstArgs(I) <> "'dnupro'", " like """, "=""") & valeur & """ ? ")
                        End If
                    Else
                        ' Unquoted names split only once at " or ", so at most two fields share
                        ' the parameters created here.
                        If InStr(LstArgs(I), " or ") > 0 Then
                            Premier = Mid(LstArgs(I), 1, InStr(LstArgs(I), " or ") - 1)
                            second = Mid(LstArgs(I), InStr(LstArgs(I), " or ") + 4)
                            If InStr(LstArgs(I + 1), " or ") > 0 Then
                                valeur = Mid(LstArgs(I + 1), 1, InStr(LstArgs(I + 1), " or ") - 1)
                                Dim valeur2 As String = Mid(LstArgs(I + 1), InStr(LstArgs(I + 1), " or ") + 4)
                                If Premier = "memo" Then valeur = DORROREL_Util.AnalyseChaine(valeur)
                                If second = "memo" Then valeur2 = DORROREL_Util.AnalyseChaine(valeur2)
                                ' Each half gets its own parameter: for values 5 or 6 the result
                                ' is (p=[Crit0] or q=[Crit1]) ? , and ValeursCritere receives 5
                                ' and 6 in that order.
                                Requete = Replace(Requete, "?", " (" & Premier & "=" & Parametre(valeur) & " or " & second & "=" & Parametre(valeur2) & ") ? ")
                            Else
                                Requete = Replace(Requete, "?", " (" & Premier & "=" & Parametre(LstArgs(I + 1)) & " or " & second & "=" & Parametre(LstArgs(I + 1)) & ") ? ")
                            End If

                        Else
                            If LstArgs(I) = "'memo'" Then
                                valeur = DORROREL_Util.AnalyseChaine(LstArgs(I + 1))
                            Else
                                If I + 1 <= UBound(LstArgs) Then
                                    valeur = LstArgs(I + 1)
                                Else
                                    ' la variable valeur n'est pas modifiée si arg est null; son etat precedente est conserve
                                End If

                            End If
                            ' For example, x with value 5 gives x=[Crit0] ? , and 5 is kept as
                            ' index 0 for MsJet_ExecReq.
                            Requete = Replace(Requete, "?", LstArgs(I) & "=" & Parametre(valeur) & " ? ")
                        End If
                    End If
                Else

                    ' The branches below repeat those of the first pair, with the same splitting
                    ' and like rules, adding only the " And " prefix.
                    If InStr(LstArgs(I), "'") > 0 Then
                        If InStr(LstArgs(I), " or ") > 0 Then
                            Premier = Mid(Replace(LstArgs(I), "'", ""), 1, InStr(Replace(LstArgs(I), "'", ""), " or ") - 1)
                            second = Mid(Replace(LstArgs(I), "'", ""), InStr(Replace(LstArgs(I), "'", ""), " or ") + 4)
                            'S'il y a un 3eme
                            If InStr(second, " or ") > 0 Then
                                troisieme = Mid(Replace(second, "'", ""), InStr(Replace(second, "'", ""), " or ") + 4)
                                second = Mid(Replace(second, "'", ""), 1, InStr(Replace(second, "'", ""), " or ") - 1)
                                If InStr(troisieme, " or ") > 0 Then
                                    quatrieme = Mid(Replace(troisieme, "'", ""), InStr(Replace(troisieme, "'", ""), " or ") + 4)
                                    troisieme = Mid(Replace(troisieme, "'", ""), 1, InStr(Replace(troisieme, "'", ""), " or ") - 1)

                                End If

                            End If

                            If InStr(LstArgs(I + 1), " or ") > 0 Then
                                valeur = EchapperTexte(Mid(LstArgs(I + 1), 1, InStr(LstArgs(I + 1), " or ") - 1))
                                Dim valeur2 As String = EchapperTexte(Mid(LstArgs(I + 1), InStr(LstArgs(I + 1), " or ") + 4))
                                If Premier = "memo" Then valeur = DORROREL_Util.AnalyseChaine(valeur)
                                If second = "memo" Then valeur2 = DORROREL_Util.AnalyseChaine(valeur2)
                                Requete = Replace(Requete, "?", " And ( " & Premier & IIf(InStr(valeur, "*") > 0 And Premier <> "dnupro", " like """, "=""") & valeur & """ " & " or " & second & IIf(InStr(valeur2, "*") > 0 And second <> "dnupro", " like """, "=""") & valeur2 & """) ? ")
                            Else
                                If quatrieme <> "" Then
                                    Requete = Replace(Requete, "?", " And ( " & Premier & IIf(InStr(LstArgs(I + 1), "*") > 0 And Premier <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & second & IIf(InStr(LstArgs(I + 1), "*") > 0 And second <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & troisieme & IIf(InStr(LstArgs(I + 1), "*") > 0 And troisieme <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """  " & " or " & quatrieme & IIf(InStr(LstArgs(I + 1), "*") > 0 And quatrieme <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """) ? ")
                                ElseIf troisieme <> "" Then
                                    Requete = Replace(Requete, "?", " And ( " & Premier & IIf(InStr(LstArgs(I + 1), "*") > 0 And Premier <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & second & IIf(InStr(LstArgs(I + 1), "*") > 0 And second <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & troisieme & IIf(InStr(LstArgs(I + 1), "*") > 0 And troisieme <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """) ? ")
                                Else
                                    Requete = Replace(Requete, "?", " And ( " & Premier & IIf(InStr(LstArgs(I + 1), "*") > 0 And Premier <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """ " & " or " & second & IIf(InStr(LstArgs(I + 1), "*") > 0 And second <> "dnupro", " like """, "=""") & EchapperTexte(LstArgs(I + 1)) & """) ? ")
                                End If

                            End If
                        Else
                            If LstArgs(I) = "'memo'" Or LstArgs(I) = "'parcelle.memo'" Then

                                valeur = DORROREL_Util.AnalyseChaine(EchapperTexte(LstArgs(I + 1)))
                            Else
                                valeur = EchapperTexte(LstArgs(I + 1))
                            End If
                            ' For example, a second pair 'ccom' with A*B following x=5 gives
                            ' x=[Crit0] ? becoming x=[Crit0]  And ccom like "A*B" ? .
                            Requete = Replace(Requete, "?", " And " & Replace(LstArgs(I), "'", "") & IIf(InStr(LstArgs(I + 1), "*") > 0 And LstArgs(I) <> "'dnupro'", " like """, "=""") & valeur & """ ? ")
                        End If
                    Else
                        If InStr(LstArgs(I), " or ") > 0 Then
                            Premier = Mid(LstArgs(I), 1, InStr(LstArgs(I), " or ") - 1)
                            second = Mid(LstArgs(I), InStr(LstArgs(I), " or ") + 4)
                            If InStr(LstArgs(I + 1), " or ") > 0 Then
                                valeur = Mid(LstArgs(I + 1), 1, InStr(LstArgs(I + 1), " or ") - 1)
                                Dim valeur2 As String = Mid(LstArgs(I + 1), InStr(LstArgs(I + 1), " or ") + 4)
                                If Premier = "memo" Then valeur = DORROREL_Util.AnalyseChaine(valeur)
                                If second = "memo" Then valeur2 = DORROREL_Util.AnalyseChaine(valeur2)
                                Requete = Replace(Requete, "?", " And (" & Premier & "=" & Parametre(valeur) & " or " & second & "=" & Parametre(valeur2) & ") ? ")
                            Else
                                Requete = Replace(Requete, "?", " And (" & Premier & "=" & Parametre(LstArgs(I + 1)) & " or " & second & "=" & Parametre(LstArgs(I + 1)) & ") ? ")
                            End If


                        Else
                            If LstArgs(I) = "'memo'" Then
                                valeur = DORROREL_Util.AnalyseChaine(LstArgs(I + 1))
                            Else
                                valeur = LstArgs(I + 1)
                            End If

                            ' In later pairs an empty value is stored as DBNull.Value rather than
                            ' as an empty string; the first pair stores the text as given.
                            Requete = Replace(Requete, "?", " And " & LstArgs(I) & "=" & Parametre(IIf(LstArgs(I + 1) = "", DBNull.Value, valeur)) & " ? ")
                        End If

                    End If
                End If

                ' NumCrit counts pairs, not parameters; the parameter indexes come from the size
                ' of ValeursCritere.
                NumCrit = NumCrit + 1
            Next
        End If
        ' Removes the trailing marker left by the last pair.
        Requete = Replace(Requete, "?", "")
        ' Any literal text criterion with an empty value, such as ccom="", becomes ccom is null;
        ' parameters are not affected, since they contain no "".
        Requete = Replace(Requete, "=""""", " is null ")
        ' Restored only after the markers are removed, so the literal question marks survive both
        ' earlier steps.
        MajCritere = Replace(Requete, "!!PTINTER!!", "?")
    End Function

    'garde la valeur d'un critère sans guillemets pour MsJet_ExecReq et rend le nom de son paramètre
    Private Function Parametre(ByVal valeur As Object) As String
        ' The list position of each value is the number in its name: the first value added is
        ' Crit0, the second Crit1.
        ValeursCritere.Add(valeur)
        Return "[Crit" & ValeursCritere.Count - 1 & "]"
    End Function

    'double les guillemets d'une valeur placée entre guillemets dans un critère
    Private Function EchapperTexte(ByVal texte As String) As String
        ' Nothing is returned unchanged instead of being sent to Replace; otherwise each " becomes
        ' "", so a value stays inside its surrounding double quotes.
        If texte Is Nothing Then Return texte
        Return Replace(texte, """", """""")
    End Function


End Module
