' Declares the entry points of the native AttacheFichier library and several user32 and shell32
' functions, and holds shared path, name and archive option strings. loadDLL loads the library,
' trying the application folder before the default search. StringToByte and byteToString convert
' between strings and zero-terminated byte buffers, which suit the declarations that take ByRef
' Byte parameters. The remaining helpers change a window's Z-order or show state, or replace the
' system arrow cursor.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Module ModAttache

    Public cheminStockage As String ' Chemin de stockage des programmes attahés

    Public nomAppli As String 'Nom de l'application d'attachement
    Public nomSchema As String 'Nom du schéma hydraulique

    '========== OPTION DE COMPRESSION GLOBALE
    Public Cryptage_opt As String 'Niveau de cryptage de l'archivage (Mot de passe)
    Public Compression_opt As String 'Niveau de compression de l'archivage

    ''' <summary>
    ''' Module-level Declare statements need no prior LoadLibrary call, since the runtime binds each
    ''' one by library name on its first call.
    ''' </summary>
    Public Declare Sub Attachement Lib "AttacheFichier" (ByVal s As String, ByVal f As Integer)

    Public Declare Function CountAtt Lib "AttacheFichier.dll" Alias "Count" (ByVal s As String, ByVal f As Boolean) As Integer

    Public Declare Sub AppiaDLL Lib "AttacheFichier.dll" ()

    Public Declare Function AttachementMDI Lib "AttacheFichier" (ByVal s As String, ByVal f As Integer, ByVal pParent As Integer) As Integer

    Public Declare Function AttacherFichier Lib "AttacheFichier" (ByVal s As String, ByVal fileName As String, ByVal fileLib As String, ByVal FileCat As String, ByVal FileComment As String, ByVal f As Integer) As Integer

    ''' <summary>
    ''' A ByRef Byte parameter passes the address of a single byte, so callers give the first
    ''' element of a buffer; StringToByte builds such buffers with a trailing zero.
    ''' </summary>
    Declare Function ExtraireFichierLib Lib "AttacheFichier" (ByRef s As Byte, ByRef fileLib As Byte, ByRef fileTemp As Byte, ByVal f As Integer) As Integer
    Declare Function ExtraireFichierNum Lib "AttacheFichier" (ByVal s As String, ByVal fileNumber As Integer, ByVal seekBefore As Integer, ByVal seekAfter As Integer, ByRef fileTemp As Byte, ByVal f As Integer) As Integer
    Public Declare Function AttachementMDIetOuvrir Lib "AttacheFichier" Alias "AttachementMDIetOuvrir" (ByVal s As String, ByVal hwnd As Integer, ByVal fileName As String, ByVal fileLib As String, ByVal FileCat As String, ByVal FileComment As String, ByVal f As Integer) As Integer
    Public Declare Sub ReleaseAttacheFichier Lib "AttacheFichier" Alias "Release" ()
    ''' <summary>
    ''' This is the ANSI ShellExecuteA, so every string goes out as a single-byte LPStr; the result
    ''' is the function's return code, and values above 32 mean success.
    ''' </summary>
    Declare Function ShellExecute Lib "SHELL32.DLL" Alias "ShellExecuteA" (ByVal hwnd As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpOperation As String, ByVal lpFile As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpParameters As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    '===========================================================================================
    '==================================== LE CASTOR ============================================

    Declare Function m_Path_CompFic Lib "AttacheFichier" (ByVal cheminArch As String, ByVal nomArch As String, ByVal cheminFic As String, ByVal NomFic As String, ByVal pwd As String, ByVal compLevel As Integer, ByVal fullPath As Byte) As Byte
    Declare Function m_CompFic Lib "AttacheFichier" (ByVal cheminArch As String, ByVal NomFic As String, ByVal pwd As String, ByVal compLevel As Integer, ByVal fullPath As Byte) As Byte

    Declare Function m_Path_ExtractFicArchive Lib "AttacheFichier" (ByVal cheminArch As String, ByVal nomArch As String, ByVal nomFic_aExtraire As String, ByVal cheminSortie As String, ByVal nomFicSortie As String, ByVal pwd As String) As Integer
    Declare Function m_ExtractFicArchive Lib "AttacheFichier" (ByVal cheminArch As String, ByVal nomFic_aExtraire As String, ByVal cheminSortie As String, ByVal nomFicSortie As String, ByVal pwd As String) As Integer

    '===========================================================================================
    '=========================== Module de chargement de fichiers ==============================
    Declare Function Base64CompresseeVersFichier Lib "AttacheFichier" (ByRef base64 As Byte, ByRef repExtraction As Byte, ByRef fichierRetour As Byte, ByVal buffLen As Integer) As Integer
    Declare Function chaineBase64VersFichier Lib "AttacheFichier" (ByRef base64 As Byte, ByRef fichierRetour As Byte, ByVal buffLen As Integer) As Integer
    Declare Function FichierVersBase64Compressee Lib "AttacheFichier" (ByRef pathFic As Byte, ByRef NomFic As Byte, ByRef repCompression As Byte, ByRef fichierRetour As Byte) As Integer

    '===========================================================================================
    '=================================== Module de cryptage ====================================
    Declare Function chaineversBase64Crypte Lib "AttacheFichier" (ByRef chaine As Byte, ByRef motDePasse As Byte, ByRef buffRetour As Byte, ByVal buffLen As Integer) As Integer
    Declare Function decrypteChaineBase64 Lib "AttacheFichier" (ByRef chaine As Byte, ByRef motDePasse As Byte, ByRef buffRetour As Byte, ByVal buffLen As Integer) As Integer

    '===========================================================================================
    '===================================== Module d'écran ======================================
    Declare Function AfficherBusy Lib "AttacheFichier" () As Integer
    Declare Function MasquerBusy Lib "AttacheFichier" () As Integer

    '===========================================================================================
    '=================================== Mapping des fonctions =================================

    '========================= Méthode de chargement de la libarie =============================
    Public Function loadDLL(ByRef fichier As String) As Integer
        ' Tries the copy in the executable's folder first; a zero handle means the load failed.
        loadDLL = AttacheFichier.LoadLibrary(My.Application.Info.DirectoryPath & "\" & fichier)
        If loadDLL = 0 Then
            ' Falls back to the bare name, so Windows resolves it through its normal DLL search
            ' order; the result is still zero if both attempts fail.
            loadDLL = AttacheFichier.LoadLibrary(fichier)
        End If
    End Function

    Public Const SWP_NOMOVE As Integer = 2
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_SHOWWINDOW As Integer = &H40
    Public Const SWP_NOACTIVATE As Integer = &H10
    Public Const HWND_TOPMOST As Short = -1
    Public Const HWND_NOTOPMOST As Short = -2
    Public Const WS_MINIMIZEBOX As Short = 2
    Public Const WS_MAXIMIZEBOX As Short = 3
    ''' <summary>
    ''' System cursor identifiers: the first is the id of the standard arrow that SetSystemCursor
    ''' replaces, the second is the id of the standard wait cursor.
    ''' </summary>
    Public Const OCR_NORMAL As Short = 32512
    Public Const IDC_WAIT As Short = 32514
    Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Declare Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

    Private Declare Function SetSystemCursor Lib "user32" (ByVal hcur As Integer, ByVal id As Integer) As Integer
    Private Declare Function LoadCursor Lib "user32" Alias "LoadCursorA" (ByVal hInstance As Integer, ByVal lpCursorName As Integer) As Integer
    Private Declare Function DestroyCursor Lib "user32" (ByVal hCursor As Integer) As Integer
    Private Declare Function CopyIcon Lib "user32" (ByVal hIcon As Integer) As Integer
    Sub FormOnTop(ByRef handle As Integer, ByRef OnTop As Boolean)
        Dim swph_location As Integer
        ' Combined value is 2 Or 1 Or &H40 Or &H10 = &H53. NOMOVE and NOSIZE make SetWindowPos
        ' ignore the zero position and size below, and NOACTIVATE keeps focus where it is, so only
        ' the Z-order changes.
        Const swp_sw As Short = SWP_NOMOVE Or SWP_NOSIZE Or SWP_SHOWWINDOW Or SWP_NOACTIVATE
        Select Case OnTop
            Case False
                swph_location = HWND_NOTOPMOST
            Case True
                swph_location = HWND_TOPMOST
        End Select
        ' HWND_TOPMOST keeps the window above all non-topmost windows even when inactive;
        ' HWND_NOTOPMOST puts it back among the ordinary windows.
        SetWindowPos(handle, swph_location, 0, 0, 0, 0, swp_sw)
    End Sub

    Public Sub FormMaximize(ByRef handle As Integer)
        ShowWindow(handle, SW_SHOWMAXIMIZED)
    End Sub

    Public Sub FormMinimize(ByRef handle As Integer)
        ShowWindow(handle, SW_SHOWMINIMIZED)
    End Sub

    Public Function byteToString(ByRef buff() As Byte) As String
        Dim i As Integer = 0
        byteToString = ""

        ' Stops at the first zero byte or at index UBound, so the last element is never copied;
        ' for {65, 66, 0, 0} the result is "AB".
        Do While buff(i) <> 0 And i < UBound(buff)
            ' Each byte becomes one character through Chr, so the text follows the system ANSI
            ' code page.
            byteToString = byteToString & Chr(buff(i))
            i += 1
        Loop
    End Function


    Public Function StringToByte(ByRef buff As String) As Byte()
        Dim i As Integer = 0
        Dim bytebuff() As Byte
        ' Sizes the array to Len + 1 elements, so the last one stays zero as the terminator; for
        ' "AB" the result is {65, 66, 0}.
        ReDim Preserve bytebuff(Len(buff))

        For i = 1 To Len(buff)
            ' Asc gives the ANSI code of each character, one byte per character.
            bytebuff(i - 1) = Asc(Mid(buff, i, 1))
        Next i

        StringToByte = VB6.CopyArray(bytebuff)
    End Function

    ''' <summary>
    ''' Replaces the system-wide normal arrow with the system cursor whose id is passed, such as
    ''' IDC_WAIT; no value is assigned, so the function returns Nothing.
    ''' </summary>
    Public Function MouseCursor(ByRef CursorType As Integer)
        Dim handle As Integer
        ' The shared system cursor from LoadCursor is copied, because SetSystemCursor takes over
        ' and destroys the handle it is given.
        handle = CopyIcon(LoadCursor(0, CursorType))
        If SetSystemCursor(handle, OCR_NORMAL) = 0 Then
            ' On failure the system has not taken the copy, so it is freed here to avoid leaking
            ' the handle.
            DestroyCursor(handle)
        End If
    End Function

End Module
