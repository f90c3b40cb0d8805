' Stand-in for DAO (Microsoft Data Access Objects, the object library of the Jet database
' engine). Jet is not available here: the databases are SQLite files, opened through
' Mono.Data.Sqlite, and the Jet SQL that the program writes is turned into SQLite's by JetSql.
' Only the members the program calls are here.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace DAO

    Public Enum WorkspaceTypeEnum
        dbUseJet = 2
    End Enum

    Public Enum RecordsetTypeEnum
        dbOpenDynaset = 2
    End Enum

    Public Enum RecordsetOptionEnum
        dbReadOnly = 4
    End Enum

    Public Class DBEngine

        ''' <summary>
        ''' All four arguments are ignored here, so any user name and password are accepted; DAO
        ''' checks them against the workgroup's accounts and fails on a wrong pair.
        ''' </summary>
        Public Function CreateWorkspace(ByVal Name As String, ByVal UserName As String, ByVal Password As String, Optional ByVal UseType As Object = Nothing) As Workspace
            Return New Workspace()
        End Function

        ' Options (exclusive) has no meaning for SQLite; Connect (";pwd=...") is accepted and
        ' ignored, SQLite files having no password.
        Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Connect As Object = Nothing) As Database
            Return New Database(Name, CBool(If([ReadOnly], False)))
        End Function

    End Class

    Public Class Workspace

        Private m_Bases As New List(Of Database)

        Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing, Optional ByVal Connect As Object = Nothing) As Database
            Dim base As New Database(Name, CBool(If([ReadOnly], False)))
            m_Bases.Add(base)
            Return base
        End Function

        ' Closing a workspace closes the databases opened in it.
        Public Sub Close()
            For Each base As Database In m_Bases
                base.Close()
            Next
            m_Bases.Clear()
        End Sub

    End Class

    Public Class Database

        Private m_Cnx As SqliteConnection

        Friend Sub New(ByVal Name As String, ByVal LectureSeule As Boolean)
            Dim chemin As String = Name.Replace("\"c, "/"c)
            If Not File.Exists(chemin) Then Throw ErreurDAO(3024, "Could not find file '" & Name & "'.")
            JetSql.EnregistrerFonctions()
            Dim cnx As New SqliteConnectionStringBuilder()
            cnx.DataSource = chemin
            cnx("Read Only") = LectureSeule
            m_Cnx = New SqliteConnection(cnx.ConnectionString)
            m_Cnx.Open()
        End Sub

        ' Type, Options and LockEdit only choose among Jet's kinds of recordset: every recordset
        ' here holds all its rows and scrolls both ways.
        Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
            Using cmd As New SqliteCommand(JetSql.Traduire(Name), Connexion())
                Using lecteur As SqliteDataReader = cmd.ExecuteReader()
                    Return New Recordset(lecteur)
                End Using
            End Using
        End Function

        ' Only the temporary QueryDef (no name): it is not saved in the database.
        Public Function CreateQueryDef(Optional ByVal Name As String = "", Optional ByVal SQLText As String = "") As QueryDef
            ' A name that is given is ignored as well, whereas DAO saves a QueryDef created with a
            ' non-empty name in the database's QueryDefs.
            Return New QueryDef(Me, SQLText)
        End Function

        Public Sub Execute(ByVal Query As String, Optional ByVal Options As Object = Nothing)
            Using cmd As New SqliteCommand(JetSql.Traduire(Query), Connexion())
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            ' Recordsets already opened keep their rows and can still be read after this, whereas
            ' DAO closes a database's open recordsets with it.
            If m_Cnx IsNot Nothing Then m_Cnx.Dispose()
            m_Cnx = Nothing
        End Sub

        Friend Function Connexion() As SqliteConnection
            If m_Cnx Is Nothing Then Throw ErreurDAO(3420, "Object invalid or no longer set.")
            Return m_Cnx
        End Function

    End Class

    ' Jet takes each name in the SQL that is no field for a parameter; here they are the names in
    ' brackets ([Nom]), the program writing no field in brackets. Each is bound to SQLite.
    Public Class QueryDef

        Private m_Base As Database
        Private m_Sql As String
        Private m_Noms As List(Of String)
        Private m_Parametres As New Parameters()

        Friend Sub New(ByVal Base As Database, ByVal Sql As String)
            m_Base = Base
            m_Sql = Sql
            m_Noms = JetSql.Parametres(Sql)
            For Each nom As String In m_Noms
                m_Parametres.Ajouter(nom)
            Next
        End Sub

        Public ReadOnly Property Parameters() As Parameters
            Get
                Return m_Parametres
            End Get
        End Property

        Public Function OpenRecordset(Optional ByVal Type As Object = Nothing, Optional ByVal Options As Object = Nothing, Optional ByVal LockEdit As Object = Nothing) As Recordset
            Using cmd As New SqliteCommand(JetSql.Traduire(m_Sql, m_Noms), m_Base.Connexion())
                For i As Integer = 0 To m_Noms.Count - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(m_Parametres(i).Value, DBNull.Value))
                Next
                Using lecteur As SqliteDataReader = cmd.ExecuteReader()
                    Return New Recordset(lecteur)
                End Using
            End Using
        End Function

    End Class

    Public Class Parameters
        Implements IEnumerable

        Private m_Liste As New List(Of Parameter)

        Friend Sub Ajouter(ByVal Nom As String)
            m_Liste.Add(New Parameter(Nom))
        End Sub

        ' By 0-based position.
        Default Public ReadOnly Property Item(ByVal Index As Integer) As Parameter
            Get
                ' Only by position here; DAO's Parameters collection also finds a parameter by its
                ' name.
                Return m_Liste(Index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_Liste.GetEnumerator()
        End Function

    End Class

    Public Class Parameter

        Private m_Name As String

        Friend Sub New(ByVal Name As String)
            m_Name = Name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property

        Public Property Value() As Object

    End Class

    Public Class Recordset

        Private m_Lignes As New List(Of Object())
        Private m_Pos As Integer
        Private m_Fields As Fields

        ' Reads every row at once. Where two tables give a column the same name, each is named
        ' table.field, as Jet names them.
        Friend Sub New(ByVal lecteur As SqliteDataReader)
            Dim n As Integer = lecteur.FieldCount
            Dim noms(n - 1) As String
            Dim i, j As Integer
            For i = 0 To n - 1
                noms(i) = lecteur.GetName(i)
            Next
            Dim schema As DataTable = Nothing
            For i = 0 To n - 1
                For j = 0 To n - 1
                    If j <> i AndAlso String.Equals(lecteur.GetName(i), lecteur.GetName(j), StringComparison.OrdinalIgnoreCase) Then
                        If schema Is Nothing Then schema = lecteur.GetSchemaTable()
                        Dim table As Object = schema.Rows(i)("BaseTableName")
                        If Not IsDBNull(table) AndAlso CStr(table) <> "" Then noms(i) = CStr(table) & "." & noms(i)
                        Exit For
                    End If
                Next
            Next
            Do While lecteur.Read()
                Dim ligne(n - 1) As Object
                lecteur.GetValues(ligne)
                m_Lignes.Add(ligne)
            Loop
            m_Fields = New Fields(Me, noms)
        End Sub

        Public ReadOnly Property Fields() As Fields
            Get
                Return m_Fields
            End Get
        End Property

        Public ReadOnly Property EOF() As Boolean
            Get
                Return m_Pos >= Lignes.Count
            End Get
        End Property

        Public Sub MoveFirst()
            If Lignes.Count = 0 Then Throw ErreurDAO(3021, "No current record.")
            m_Pos = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw ErreurDAO(3021, "No current record.")
            m_Pos += 1
        End Sub

        Public Sub MovePrevious()
            If m_Pos < 0 OrElse Lignes.Count = 0 Then Throw ErreurDAO(3021, "No current record.")
            m_Pos -= 1
        End Sub

        ' 0-based; -1 when there is no current record.
        Public Property AbsolutePosition() As Integer
            Get
                If m_Pos < 0 OrElse m_Pos >= Lignes.Count Then Return -1
                Return m_Pos
            End Get
            Set(ByVal Value As Integer)
                If Value < 0 OrElse Value >= Lignes.Count Then Throw ErreurDAO(3001, "Invalid argument.")
                m_Pos = Value
            End Set
        End Property

        Public Sub Close()
            m_Lignes = Nothing
        End Sub

        Friend Function ValeurCourante(ByVal Index As Integer) As Object
            If m_Pos < 0 OrElse m_Pos >= Lignes.Count Then Throw ErreurDAO(3021, "No current record.")
            Return m_Lignes(m_Pos)(Index)
        End Function

        Private ReadOnly Property Lignes() As List(Of Object())
            Get
                If m_Lignes Is Nothing Then Throw ErreurDAO(3420, "Object invalid or no longer set.")
                Return m_Lignes
            End Get
        End Property

    End Class

    Public Class Fields

        Private m_Liste As New List(Of Field)

        Friend Sub New(ByVal Rs As Recordset, ByVal Noms() As String)
            For i As Integer = 0 To Noms.Length - 1
                m_Liste.Add(New Field(Rs, i, Noms(i)))
            Next
        End Sub

        ' By name, ignoring case, or by 0-based position.
        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    For Each f As Field In m_Liste
                        If String.Equals(f.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return f
                    Next
                ElseIf IsNumeric(Index) AndAlso CInt(Index) >= 0 AndAlso CInt(Index) < m_Liste.Count Then
                    Return m_Liste(CInt(Index))
                End If
                Throw ErreurDAO(3265, "Item not found in this collection.")
            End Get
        End Property

        Public ReadOnly Property Count() As Short
            Get
                Return CShort(m_Liste.Count)
            End Get
        End Property

    End Class

    Public Class Field

        Private m_Rs As Recordset
        Private m_Index As Integer
        Private m_Name As String

        Friend Sub New(ByVal Rs As Recordset, ByVal Index As Integer, ByVal Name As String)
            m_Rs = Rs
            m_Index = Index
            m_Name = Name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return m_Name
            End Get
        End Property

        ' The value in the current record; NULL reads as DBNull.
        Public ReadOnly Property Value() As Object
            Get
                ' Read-only here, so no value can be written back; DAO's Field.Value can also be
                ' set on an updatable recordset after Edit or AddNew.
                Return m_Rs.ValeurCourante(m_Index)
            End Get
        End Property

    End Class

    Friend Module ErreursDAO

        ' DAO reports its errors as COM errors whose HRESULT carries the error number.
        Friend Function ErreurDAO(ByVal Numero As Integer, ByVal Message As String) As COMException
            Return New COMException(Message, &H800A0000 Or Numero)
        End Function

    End Module

End Namespace
