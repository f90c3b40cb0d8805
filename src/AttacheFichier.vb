' Keeps the shared settings for attaching files and turns them into the XML request used by the
' attachment routines, next to thin wrappers and native declarations. parametresXMLFichierAttacher
' reads the public G_Attache fields and escapes the values. It also adds trailing backslashes to
' the directory array in place and may shorten the caller's case identifier before embedding it.
' The wrappers forward to CountAtt, AttacherFichier and Attachement with a fixed last argument.
' crypterB64 and decrypterB64 convert strings to byte arrays around the native calls. With Option
' Strict Off, late binding and implicit narrowing compile.
Option Strict OFF
Module AttacheFichier

    Public Declare Function GetProcAddress Lib "kernel32" (ByVal hModule As Integer, ByVal lpProcName As String) As Integer
    Public Declare Function LoadLibrary Lib "kernel32" Alias _
            "LoadLibraryA" (ByVal lpLibFileName As String) As Integer
    Public Declare Function CreateThread Lib "kernel32" ( _
                    ByRef lpThreadAttributes As Integer, _
                    ByVal dwStackSize As Integer, _
                    ByRef lpStartAddress As Integer, _
                    <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AsAny)> ByRef lpParameter As Object, _
                    ByVal dwCreationFlags As Integer, _
                    ByRef lpThreadId As Integer) As Integer
    Public Declare Function WaitForSingleObject Lib "kernel32" (ByVal hHandle As Integer, ByVal dwMilliseconds As Integer) As Integer
    Public Declare Function GetExitCodeThread Lib "kernel32" (ByVal hThread As Integer, ByRef lpExitCode As Integer) As Integer
    Public Declare Sub ExitThread Lib "kernel32" (ByVal dwExitCode As Integer)
    Public Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
    Public Declare Function FreeLibrary Lib "kernel32" (ByVal hLibModule As Integer) As Integer
    ''' <summary>
    ''' loadProcInDLL declares a local with the same name, so its module handle reaches callers only
    ''' through the return value.
    ''' </summary>
    Public varDLL As Integer
    Public Const pwdLogin As String = "abcdefghi0123456789"
    Public Const pwdMdp As String = "lmnopqrst9876543210"
    ''' <summary>
    ''' Must be allocated before parametresXMLFichierAttacher runs, because UBound is taken on it
    ''' directly.
    ''' </summary>
    Public G_AttacheRepFic() As String
    ''' <summary>
    ''' Inserted into the Taille element as is, without escaping.
    ''' </summary>
    Public G_AttacheTailleFic As String
    Public G_AttacheCodeInstructeur As Boolean
    Public G_AttacheCompression As Boolean
    Public G_AttacheCryptage As Boolean
    Public G_AttacheAttFic As Boolean
    Public Declare Function SetCurrentDirectory Lib "kernel32" Alias "SetCurrentDirectoryA" (ByVal lpPathName As String) As Integer

    ''' <summary>
    ''' Returns the module handle rather than a procedure address. The result is 0 when both loads
    ''' fail, and also when an error sends control to the handler, since no value is assigned there.
    ''' </summary>
    Public Function loadProcInDLL(ByRef fichier As String, ByRef proc As String) As Integer

        On Error GoTo L0

        Dim varDLL As Integer
        Dim dllExport As Integer
        Dim ich As String = My.Application.Info.DirectoryPath & "\" & fichier


        varDLL = LoadLibrary(ich)
        ' Falls back to the bare name, which lets Windows apply its normal DLL search order.
        If varDLL = 0 Then varDLL = LoadLibrary(fichier)
        dllExport = GetProcAddress(varDLL, proc)
        If Not dllExport = 0 Then
            Dim funcDLL As Integer
            funcDLL = dllExport
        End If

        loadProcInDLL = varDLL
        Exit Function

L0:
        Erreur("loadProcInDLL", Err.Number, Err.Description)
    End Function

    Public Function CompterFichiersAttaches(ByRef xml As String) As Integer
        ' xml is passed ByRef, so any change the callee makes reaches the caller.
        Return CountAtt(xml, False)
    End Function
    Public Function AppelAttacherFichier(ByRef xml As String, ByRef fileName As String, ByRef FileTitle As String, ByRef FileCat As String, ByRef FileComment As String) As Integer
        Return AttacherFichier(xml, fileName, FileTitle, FileCat, FileComment, 0)
    End Function
    Public Sub AppelAttachement(ByRef xml As String)
        Attachement(xml, 0)
    End Sub

    Public Function parametresXMLFichierAttacher(ByRef sNomDossier As String, ByRef sHabil As String) As String
        Dim tRepertoire, sCryptage, sCompression, Habilitation As String
        Dim iCpt As Integer

        ' "0" maps to Rien and "1" to Lecture; "2", an empty string and any other value map to
        ' Ecriture.
        Select Case sHabil
            Case "0"
                Habilitation = "Rien"
            Case "1"
                Habilitation = "Lecture"
            Case "2"
                Habilitation = "Ecriture"
            Case Else
                Habilitation = "Ecriture"
        End Select
        'Parcours du tableau contenant les répertoires ascociés aux types de cites
        For iCpt = 0 To UBound(G_AttacheRepFic)
            ' Modifies the global array itself, so the backslash remains for later calls; the
            ' check keeps repeated calls from adding a second one.
            If Right(G_AttacheRepFic(iCpt), 1) <> "\" Then G_AttacheRepFic(iCpt) = G_AttacheRepFic(iCpt) & "\"
            ' tRepertoire starts as Nothing, which concatenates as an empty string; one entry
            ' "D:\Docs" yields "<Repertoire>D:\Docs\</Repertoire>".
            tRepertoire += "<Repertoire>" & System.Security.SecurityElement.Escape(G_AttacheRepFic(iCpt)) & "</Repertoire>"
        Next
        'Tests sur les variables de compression et de cryptage
        If G_AttacheCryptage Then sCryptage = "oui" Else sCryptage = "non"
        If G_AttacheCompression Then sCompression = "oui" Else sCompression = "non"

        Dim tTemp() As String
        'Test pour la modification d'enregistrement (code instructeur)
        If Not G_AttacheCodeInstructeur And sNomDossier <> "" Then
            tTemp = Split(sNomDossier)
            If Not UBound(tTemp) < 3 Then
                If Len(tTemp(3)) = 5 Then
                    sNomDossier = Replace(sNomDossier, tTemp(3), Right(tTemp(3), 4))
                End If
            End If
        End If

        'Renvoi de la chaine XML contenant les informations à traite au module d'attachement 
        Return "<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""no"" ?>" _
                 & "<AttacheFichier>" & "<Application><NomAppli>DROITS DE CITES</NomAppli></Application>" _
                 & "<Identifiant>" & System.Security.SecurityElement.Escape(sNomDossier) & "</Identifiant>" _
                 & "<Habilitation>" & Habilitation & "</Habilitation>" _
                 & tRepertoire _
                 & "<Compression Niveau=""1"" Password = """ & System.Security.SecurityElement.Escape(sNomDossier) & """>" & sCompression & "</Compression>" _
                 & "<Cryptage Type=""1"" Password = """ & System.Security.SecurityElement.Escape(sNomDossier) & """>" & sCryptage & "</Cryptage>" _
                 & "<Taille>" & G_AttacheTailleFic & "</Taille>" _
                 & "</AttacheFichier>"

    End Function

    Public Function crypterB64(ByRef chaineACrypter As String, ByRef mdp As String) As String
        ' Declaring (1024) gives indices 0 to 1024, which is 1025 bytes, while 1024 is the size
        ' passed to the native call.
        Dim tabBytechaineACryptee(1024) As Byte
        Dim tabBytechaine() As Byte
        Dim tabByteMdp() As Byte

        tabBytechaine = StringToByte(chaineACrypter)
        tabByteMdp = StringToByte(mdp)
        Dim i As Integer = chaineversBase64Crypte(tabBytechaine(0), tabByteMdp(0), tabBytechaineACryptee(0), 1024)
        Return byteToString(tabBytechaineACryptee)
    End Function

    Public Function decrypterB64(ByRef chaineADecrypter As String, ByRef mdp As String) As String
        ' Uses the same 1025-byte buffer with 1024 passed as the size, mirroring crypterB64.
        Dim tabBytechaineDecryptee(1024) As Byte
        Dim tabBytechaine() As Byte
        Dim tabByteMdp() As Byte
        tabBytechaine = StringToByte(chaineADecrypter)
        tabByteMdp = StringToByte(mdp)
        Dim i As Integer = decrypteChaineBase64(tabBytechaine(0), tabByteMdp(0), tabBytechaineDecryptee(0), 1024)
        Return byteToString(tabBytechaineDecryptee)
    End Function

    ''' <summary>
    ''' The text uses the current Err.Number, so the call must happen while Err still holds the
    ''' error, as in loadProcInDLL's handler.
    ''' </summary>
    Public Sub Erreur(ByRef sNomFonction As String, ByRef sErrNumber As Integer, ByRef sErrDescription As String)
        MsgBox("Erreur d'extraction : " + sErrDescription & "(" & Err.Number & ")", vbCritical)
    End Sub

End Module
