''' <summary>
''' Opens the administration database through BD_AccesMsJet and keeps the result in the shared
''' BdADmin, alongside the ANSI kernel32 functions for reading and writing INI profile keys and
''' sections and a public flag. The workspace must open before the database, and any failure on that
''' path ends in a message box and a False result.
''' </summary>
Module DORROREL_Commun

    Public Continuer As Boolean

    ''' <summary>
    ''' Win32 copies the value into ReturnString, so the caller must pass a string already sized to
    ''' at least NumBytes characters.
    ''' </summary>
    Declare Function OSGetPrivateProfileString Lib "kernel32" Alias _
    "GetPrivateProfileStringA" (ByVal AppName As String, ByVal KeyName _
    As String, ByVal keydefault As String, ByVal ReturnString As _
    String, ByVal NumBytes As Short, ByVal fileName As String) _
    As Short

    Declare Function OSWritePrivateProfileString Lib "kernel32" Alias _
    "WritePrivateProfileStringA" (ByVal AppName As String, ByVal _
    KeyName As String, ByVal keydefault As String, ByVal fileName _
    As String) As Short

    Declare Function OSGetPrivateProfileSection Lib "kernel32" Alias _
    "GetPrivateProfileSectionA" (ByVal lpAppName As String, ByVal _
    lpReturnedString As String, ByVal nSize As Integer, ByVal _
    lpFileName As String) As Short

    Declare Function OSWritePrivateProfileSection Lib "kernel32" Alias _
    "WritePrivateProfileSectionA" (ByVal lpAppName As String, ByVal _
    lpString As String, ByVal lpFileName As String) As Integer

    Function BD_ConnexionBdAdm(ByRef bdadm As String) As Boolean
        ' Any runtime error raised while opening the workspace or database jumps to L1.
        On Error GoTo L1
        Dim err_msjet As Short
        ' A nonzero code from the workspace skips the database open and goes to the failure
        ' branch.
        err_msjet = BD_AccesMsJet.MsJet_OpenWorkSpace()
        If (err_msjet = 0) Then
            BdADmin = BD_AccesMsJet.MsJet_OpenDatabase(bdadm, True, True, ";pwd=PASSWORD_PLACEHOLDER")
            If BdADmin Is Nothing Then GoTo L1
            BD_ConnexionBdAdm = True
        Else
L1:
            MsgBox("Problème d'ouverture de base : " & Err.Description)
            BD_ConnexionBdAdm = False
        End If
    End Function

End Module
