Option Strict Off
Option Explicit On
' Stand-in for the COM object Scripting.FileSystemObject (the Windows scripting runtime),
' made by CreateObject("Scripting.FileSystemObject") through its ProgId. Only the members
' the program calls (Mdl_crypto.DecrypterFichierCommande): OpenTextFile for reading, then
' ReadLine and Close on the text stream, GetFile and Delete on the file, on real files.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject

        ' IOMode 1 is ForReading, the only mode the program opens with. With Create True a
        ' missing file is made empty first.
        Public Function OpenTextFile(ByVal FileName As String, Optional ByVal IOMode As Integer = 1, Optional ByVal Create As Boolean = False) As TextStream
            If IOMode <> 1 Then Throw New NotSupportedException("OpenTextFile: IOMode " & IOMode)
            If Create AndAlso Not IO.File.Exists(FileName) Then IO.File.Create(FileName).Close()
            Return New TextStream(New StreamReader(FileName))
        End Function

        Public Function GetFile(ByVal FilePath As String) As Scripting.File
            If Not IO.File.Exists(FilePath) Then Throw New FileNotFoundException("File not found", FilePath)
            Return New Scripting.File(FilePath)
        End Function

    End Class

    Public Class TextStream

        Private ReadOnly lecteur As StreamReader

        Friend Sub New(ByVal lecteur As StreamReader)
            Me.lecteur = lecteur
        End Sub

        ' Past the last line it fails, as "Input past end of file" does.
        Public Function ReadLine() As String
            Dim ligne As String = lecteur.ReadLine()
            If ligne Is Nothing Then Throw New EndOfStreamException("Input past end of file")
            Return ligne
        End Function

        Public Sub Close()
            lecteur.Close()
        End Sub

    End Class

    Public Class File

        Private ReadOnly chemin As String

        Friend Sub New(ByVal chemin As String)
            Me.chemin = chemin
        End Sub

        Public Sub Delete(Optional ByVal Force As Boolean = False)
            IO.File.Delete(chemin)
        End Sub

    End Class

End Namespace
