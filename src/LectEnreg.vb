Module LectEnreg

    Function DORROREL_PrendreValeur(ByRef valeur As Object) As String

        'Cette fonction retourne une chaine de caractère contenant la valeur correspondant à l'objet
        'valeur passé en argument.
        'valeur peut-être soit un objet DAO champs d'une table Access(cas le plus général) ou
        'une zone de text ou une combo box ou une liste box suivant ce qui a été demandé à la
        'routine d'extraction qui a rempli la structure de propriétés de l'objet
        On Error Resume Next

        Dim retval As String

        If valeur Is Nothing Then 'cas d'un label ou d'un cadre faisant office de titre
            Return ""
        End If
        ' Objects with a Value property, such as DAO fields, are read through Value, and DBNull or
        ' Nothing gives an empty string. Anything else falls back to ToString.
        If ObjHasProperty(valeur, "Value") Then
            'C'est un objet DAO
            If IsDBNull(valeur.Value) Then
                Return ""
            End If
            If (valeur.Value) Is Nothing Then
                retval = ""
            Else
                retval = (valeur.Value).ToString()
            End If
        Else
            retval = valeur.ToString
        End If

        Return retval


    End Function

    ''' <summary>
    ''' Loads EquivalenceListe into CollEquivalence, keyed by file, field, record and code. It
    ''' returns False only when the query gives no recordset.
    ''' </summary>
    Function DORROREL_CollEquivalence() As Boolean
        On Error Resume Next
        Dim req As String
        Dim rs As DAO.Recordset

        Dim champs As String
        Dim equival As String

        req = "Select NomFichier, NomChamps, Enr, Code, Valeur" + " from EquivalenceListe"

        rs = MsJet_ExecReq(BdADmin, req)
        If rs Is Nothing Then
            Return False
        End If
        Do While Not rs.EOF
            ' Null columns count as empty before upper-casing. For example, bati, nat, 10 and a
            ' give the key BATINAT10A.
            champs = UCase(IIf(IsDBNull(rs.Fields.Item(0).Value), "", rs.Fields.Item(0).Value.ToString) _
                        & IIf(IsDBNull(rs.Fields.Item(1).Value), "", rs.Fields.Item(1).Value.ToString) _
                        & IIf(IsDBNull(rs.Fields.Item(2).Value), "", rs.Fields.Item(2).Value.ToString) _
                        & IIf(IsDBNull(rs.Fields.Item(3).Value), "", rs.Fields.Item(3).Value.ToString))


            ' Only the first row for a key is kept, and later duplicates are skipped.
            If Not CollEquivalence.Contains(champs) Then
                equival = IIf(IsDBNull(rs.Fields.Item(4).Value), "", rs.Fields.Item(4).Value.ToString)
                ' une fois le champs formaté on l'ajoute à la liste auxiliaire s'il n'y est pas déjà.
                CollEquivalence.Add(equival, champs)
            End If
            rs.MoveNext()
        Loop
        rs.Close()
        Return True
    End Function

    ''' <summary>
    ''' Marks hidden fields in CollNonVisible. The key order is file, record, field, unlike the
    ''' equivalence key, and the text is not upper-cased.
    ''' </summary>
    Sub DORROREL_CollChampsNonVisible()
        On Error Resume Next
        Dim req As String
        Dim rs As DAO.Recordset

        req = "Select NomFichier, Enr, NomChamps From NonVisible"
        rs = MsJet_ExecReq(BdADmin, req)
        If rs Is Nothing Then
            Exit Sub
        End If

        Do While Not rs.EOF
            ' A repeated key makes Add fail, and Resume Next moves on, so the first entry stays.
            CollNonVisible.Add(True, rs.Fields.Item(0).Value & rs.Fields.Item(1).Value & rs.Fields.Item(2).Value)
            rs.MoveNext()
        Loop
        rs.Close()
    End Sub

    ''' <summary>
    ''' Fills the name, format and nature tables from three description tables. Any error ends the
    ''' routine silently and can leave the tables partly filled.
    ''' </summary>
    Sub DORROREL_CreerTableNomChamps()
        Dim req As String
        Dim Reqf As String
        Dim rs As DAO.Recordset
        Dim rsf As DAO.Recordset
        Dim String1 As String
        Dim StringNT As String
        Dim StringNF As String
        Dim rsn As DAO.Recordset
        Dim Reqn As String

        ReDim TbNomChamps(50)
        ReDim TbFormatChamps(50)
        ReDim TbNatureChamps(50)

        On Error GoTo Errcreertable

        req = "select fic,codenr,memo from DescriptionTable order by fic,codenr"
        'on crée la table dans l'ordre d'apparition dans le fichier des ddes de dorrorel
        Reqf = "select fic,codenr,memo from DescriptionFormat order by fic,codenr"

        Reqn = "select fic,codenr,memo from DescriptionNature order by fic,codenr"

        rs = MsJet_ExecReq(BdADmin, req)
        rsf = MsJet_ExecReq(BdADmin, Reqf)
        rsn = MsJet_ExecReq(BdADmin, Reqn)

        Dim i As Integer

        'création du tableau de paramètres des champs
        Do Until rs.EOF
            'Redimensionnement de la table si nécessaire
            If i > UBound(TbNomChamps) Then
                ' All three arrays grow together by 50 slots once full. At i = 51 the upper bound
                ' becomes 101.
                ReDim Preserve TbNomChamps(i + 50)
                ReDim Preserve TbFormatChamps(i + 50)
                ReDim Preserve TbNatureChamps(i + 50)
            End If

            TbNomChamps(i).CodeEnreg = DORROREL_PrendreValeur(rs.Fields.Item("codenr"))

            TbNomChamps(i).CodeFic = (rs.Fields.Item("fic").Value).ToString

            String1 = (rs.Fields.Item("memo").Value).ToString
            ' The memo holds parameters separated by $.
            TbNomChamps(i).TbParam = Split(String1, "$")

            ' The three recordsets advance in step, so row i of each table must describe the same
            ' fic and codenr. The shared order by clause keeps them aligned.
            TbFormatChamps(i).CodeEnreg = DORROREL_PrendreValeur(rsf.Fields.Item("codenr"))
            TbFormatChamps(i).CodeFic = (rsf.Fields.Item("fic").Value).ToString
            StringNF = (rsf.Fields.Item("memo").Value).ToString
            TbFormatChamps(i).TbParam = Split(StringNF, "$")

            TbNatureChamps(i).CodeEnreg = DORROREL_PrendreValeur(rsn.Fields.Item("codenr"))
            TbNatureChamps(i).CodeFic = (rsn.Fields.Item("fic").Value).ToString
            StringNT = (rsn.Fields.Item("memo").Value).ToString
            TbNatureChamps(i).TbParam = Split(StringNT, "$")


            i += 1
            rs.MoveNext()
            rsf.MoveNext()
            rsn.MoveNext()
        Loop
        rs.Close()
        rsf.Close()
        rsn.Close()

        ' Trims the arrays to the rows read. With no rows the bound is -1, which gives empty
        ' arrays.
        ReDim Preserve TbNomChamps(i - 1)
        ReDim Preserve TbFormatChamps(i - 1)
        ReDim Preserve TbNatureChamps(i - 1)

        Exit Sub
        Resume Next

Errcreertable:
        'On affiche pas
        On Error GoTo -1
        On Error Resume Next
        If Not rs Is Nothing Then rs.Close()
        If Not rsf Is Nothing Then rsf.Close()
        If Not rsn Is Nothing Then rsn.Close()
    End Sub

End Module
