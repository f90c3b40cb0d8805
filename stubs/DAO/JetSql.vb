' Part of the DAO stand-in: turns the Jet SQL that the program writes into SQLite SQL, and gives
' SQLite the Jet behaviours that it lacks (LIKE with * ? # [..], InStr, Left, Right, Len, &
' concatenation), comparing text without regard to case as Jet does.
Option Strict Off
Option Explicit On

Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace DAO

    Friend Module JetSql

        ' A name in brackets, a string literal ('..' or ".."), a (dotted) name, a number, a
        ' two-character operator, or any other single character.
        Private ReadOnly m_Jeton As New Regex("\[[^\]]*\]|'(?:[^']|'')*'|""(?:[^""]|"""")*""|[A-Za-z_][\w$]*(?:\.(?:[A-Za-z_][\w$]*|\*))*|\d+(?:\.\d+)?|<>|<=|>=|\S")

        Private ReadOnly m_MotsCles As String() = {"AND", "OR", "NOT", "IN", "ON", "WHERE", "FROM", "SELECT", "JOIN", "AS", "BY", "HAVING", "EXISTS", "DISTINCT", "IS", "LIKE", "BETWEEN"}

        Private m_Enregistrees As Boolean

        ' Each [name] of Parametres becomes the SQLite parameter @p and its position.
        Friend Function Traduire(ByVal Requete As String, Optional ByVal Parametres As List(Of String) = Nothing) As String
            Dim jetons As New List(Of String)
            For Each m As Match In m_Jeton.Matches(Requete)
                Dim k As Integer = If(Parametres Is Nothing, -1, Parametres.FindIndex(Function(n) String.Equals("[" & n & "]", m.Value, StringComparison.OrdinalIgnoreCase)))
                jetons.Add(If(k < 0, m.Value, "@p" & k))
            Next
            Dim i As Integer = 0
            Return String.Join(" ", Niveau(jetons, i).ToArray())
        End Function

        ' The names in brackets, each once, in their order.
        Friend Function Parametres(ByVal Requete As String) As List(Of String)
            Dim noms As New List(Of String)
            For Each m As Match In m_Jeton.Matches(Requete)
                Dim nom As String = m.Value.Trim("["c, "]"c)
                If m.Value.StartsWith("[") AndAlso Not noms.Exists(Function(n) String.Equals(n, nom, StringComparison.OrdinalIgnoreCase)) Then noms.Add(nom)
            Next
            Return noms
        End Function

        ' Reads the tokens up to the ")" that closes this level; a call or a bracketed group is one
        ' unit, so that a chain of & is made of whole units.
        Private Function Niveau(ByVal Jetons As List(Of String), ByRef I As Integer) As List(Of String)
            Dim unites As New List(Of String)
            Do While I < Jetons.Count AndAlso Jetons(I) <> ")"
                Dim j As String = Jetons(I)
                I += 1
                If j = "(" Then
                    Dim groupe As String = "(" & String.Join(" ", Niveau(Jetons, I).ToArray()) & ")"
                    I += 1
                    If unites.Count > 0 AndAlso EstNom(unites(unites.Count - 1)) Then
                        ' LEFT and RIGHT are join words to SQLite: those two calls take other names.
                        Dim nom As String = unites(unites.Count - 1)
                        If nom.ToUpperInvariant() = "LEFT" OrElse nom.ToUpperInvariant() = "RIGHT" Then nom = "jet" & nom
                        ' Jet's UCase is SQLite's upper.
                        If nom.ToUpperInvariant() = "UCASE" Then nom = "upper"
                        unites(unites.Count - 1) = nom & groupe
                    Else
                        unites.Add(groupe)
                    End If
                ElseIf j.StartsWith("""") Then
                    unites.Add("'" & j.Substring(1, j.Length - 2).Replace("""""", """").Replace("'", "''") & "'")
                ElseIf j.EndsWith("$") Then
                    unites.Add(j.TrimEnd("$"c))
                Else
                    unites.Add(j)
                End If
            Loop
            Return SansCasse(Concatenations(unites))
        End Function

        Private Function EstNom(ByVal Unite As String) As Boolean
            Return Regex.IsMatch(Unite, "^[A-Za-z_][\w.]*$") AndAlso Array.IndexOf(m_MotsCles, Unite.ToUpperInvariant()) < 0
        End Function

        ' a & b & c becomes jetcat(a, b, c): Null parts count as "", and only all-Null gives Null.
        Private Function Concatenations(ByVal Unites As List(Of String)) As List(Of String)
            Dim res As New List(Of String)
            Dim k As Integer = 0
            Do While k < Unites.Count
                If k + 2 < Unites.Count AndAlso Unites(k + 1) = "&" Then
                    Dim parts As New List(Of String) From {Unites(k)}
                    Do While k + 2 < Unites.Count AndAlso Unites(k + 1) = "&"
                        parts.Add(Unites(k + 2))
                        k += 2
                    Loop
                    res.Add("jetcat(" & String.Join(", ", parts.ToArray()) & ")")
                Else
                    res.Add(Unites(k))
                End If
                k += 1
            Loop
            Return res
        End Function

        ' Jet compares, sorts and sets apart text without regard to case: a literal or a parameter
        ' compared with = <> < >, every ORDER BY term and each plain column after SELECT DISTINCT
        ' take COLLATE NOCASE.
        Private Function SansCasse(ByVal Unites As List(Of String)) As List(Of String)
            Dim res As New List(Of String)
            Dim tri As Boolean = False
            Dim distinct As Boolean = False
            For k As Integer = 0 To Unites.Count - 1
                Dim u As String = Unites(k)
                Dim maj As String = u.ToUpperInvariant()
                Dim precedent As String = If(k > 0, Unites(k - 1).ToUpperInvariant(), "")
                Dim suivant As String = If(k + 1 < Unites.Count, Unites(k + 1).ToUpperInvariant(), ",")
                If maj = "FROM" Then distinct = False
                res.Add(u)
                If distinct AndAlso EstNom(u) AndAlso (precedent = "DISTINCT" OrElse precedent = ",") AndAlso (suivant = "," OrElse suivant = "FROM") Then
                    res.Add("COLLATE NOCASE AS " & u.Substring(u.LastIndexOf("."c) + 1))
                ElseIf (u.StartsWith("'") OrElse u.StartsWith("@")) AndAlso Array.IndexOf(New String() {"=", "<>", "<", ">", "<=", ">="}, precedent) >= 0 Then
                    res.Add("COLLATE NOCASE")
                ElseIf tri AndAlso Array.IndexOf(New String() {",", "ASC", "DESC"}, maj) < 0 AndAlso Array.IndexOf(New String() {",", "ASC", "DESC"}, suivant) >= 0 Then
                    res.Add("COLLATE NOCASE")
                End If
                If maj = "BY" AndAlso precedent = "ORDER" Then tri = True
                If maj = "DISTINCT" AndAlso precedent = "SELECT" Then distinct = True
            Next
            Return res
        End Function

        ' The Jet functions used inside the program's SQL that SQLite lacks or does otherwise
        ' (its LIKE knows only % and _, its instr is case-sensitive); IIf, LTrim and Trim exist in
        ' SQLite as iif, ltrim and trim.
        Friend Sub EnregistrerFonctions()
            If m_Enregistrees Then Return
            For Each t As Type In New Type() {GetType(JetLike), GetType(JetInStr), GetType(JetLeft), GetType(JetRight), GetType(JetLen), GetType(JetCat)}
                SqliteFunction.RegisterFunction(t)
            Next
            m_Enregistrees = True
        End Sub

        Private Function EstNul(ByVal Args() As Object) As Boolean
            For Each a As Object In Args
                If a Is Nothing OrElse IsDBNull(a) Then Return True
            Next
            Return False
        End Function

        ' x LIKE y reaches SQLite's like(y, x).
        <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetLike
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If EstNul(args) Then Return DBNull.Value
                Return If(CompilerServices.LikeOperator.LikeString(CStr(args(1)), CStr(args(0)), CompareMethod.Text), 1, 0)
            End Function
        End Class

        <SqliteFunction(Name:="instr", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetInStr
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If EstNul(args) Then Return DBNull.Value
                Return InStr(1, CStr(args(0)), CStr(args(1)), CompareMethod.Text)
            End Function
        End Class

        <SqliteFunction(Name:="jetleft", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetLeft
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                Return Strings.Left(CStr(args(0)), CInt(args(1)))
            End Function
        End Class

        <SqliteFunction(Name:="jetright", Arguments:=2, FuncType:=FunctionType.Scalar)>
        Private Class JetRight
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                Return Strings.Right(CStr(args(0)), CInt(args(1)))
            End Function
        End Class

        <SqliteFunction(Name:="len", Arguments:=1, FuncType:=FunctionType.Scalar)>
        Private Class JetLen
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                If IsDBNull(args(0)) Then Return DBNull.Value
                Return Len(CStr(args(0)))
            End Function
        End Class

        <SqliteFunction(Name:="jetcat", Arguments:=-1, FuncType:=FunctionType.Scalar)>
        Private Class JetCat
            Inherits SqliteFunction
            Public Overrides Function Invoke(ByVal args() As Object) As Object
                Dim texte As New StringBuilder()
                Dim nul As Boolean = True
                For Each a As Object In args
                    If Not IsDBNull(a) Then
                        texte.Append(CStr(a))
                        nul = False
                    End If
                Next
                If nul Then Return DBNull.Value
                Return texte.ToString()
            End Function
        End Class

    End Module

End Namespace
