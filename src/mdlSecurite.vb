Module mdlSecurite
    ' --------------------------------------------------------------------------------------
    '  Module de gestion des fonctions de sécurité
    ' --------------------------------------------------------------------------------------

    Public Structure SECURITY_ATTRIBUTES
        ''' <summary>
        ''' nLength must hold the structure size before the structure is passed to RegCreateKeyEx.
        ''' That size is 12 bytes for three 32-bit fields.
        ''' </summary>
        Dim nLength As Integer
        Dim lpSecurityDescriptor As Integer
        Dim bInheritHandle As Integer
    End Structure

    Private Const DECALCLE_MAX As Short = 170 ' déclaration d'un décalage ayant une valeur maximum
    Private Const DECALCLE_MIN As Short = 100 ' déclaration d'un décalage ayant une valeur minimum

    ' --------------------------------------------------------------------------------------
    '  Constantes relatives à l'API WINDOWS
    ' --------------------------------------------------------------------------------------
    ' Clés standards
    Public Const HKEY_CLASSES_ROOT As Integer = &H80000000
    Public Const HKEY_CURRENT_USER As Integer = &H80000001
    Public Const HKEY_LOCAL_MACHINE As Integer = &H80000002
    Public Const HKEY_USERS As Integer = &H80000003
    Public Const HKEY_PERFORMANCE_DATA As Integer = &H80000004
    ' Constantes Registre
    Private Const INFINITE As Integer = &HFFFF
    Private Const SYNCHRONIZE As Integer = &H100000
    ''' <summary>
    ''' The registry functions return 0 on success and a Win32 error code otherwise.
    ''' </summary>
    Public Const ERROR_SUCCESS As Short = 0
    Public Const READ_CONTROL As Integer = &H20000
    Public Const STANDARD_RIGHTS_ALL As Integer = &H1F0000
    Public Const KEY_QUERY_VALUE As Integer = &H1
    Public Const KEY_SET_VALUE As Integer = &H2
    Public Const KEY_CREATE_SUB_KEY As Integer = &H4
    Public Const KEY_ENUMERATE_SUB_KEYS As Integer = &H8
    Public Const KEY_NOTIFY As Integer = &H10
    Public Const KEY_CREATE_LINK As Integer = &H20
    Public Const STANDARD_RIGHTS_READ As Integer = &H20000
    Public Const STANDARD_RIGHTS_WRITE As Integer = &H20000
    Public Const KEY_ALL_ACCESS As Boolean = True
    Public Const KEY_READ As Boolean = True
    Public Const KEY_WRITE As Boolean = True
    ' Types de Données
    Public Const REG_NONE As Short = 0 ' pas de type de la valeur
    Public Const REG_SZ As Short = 1 ' Donnée de type chaîne terminée par caractère nul
    Public Const REG_EXPAND_SZ As Short = 2 ' Donnée de type chaîne Unicode terminée par caractère nul
    Public Const REG_BINARY As Short = 3 ' Type de donnée binaire non défini
    Public Const REG_DWORD As Short = 4 ' Type de donnée 32-bits nombre
    Public Const REG_DWORD_LITTLE_ENDIAN As Short = 4 ' Type de donnée 32-bits nombre (même que REG_DWORD)
    Public Const REG_DWORD_BIG_ENDIAN As Short = 5 ' Type de donnée 32-bits nombre
    Public Const REG_LINK As Short = 6 ' Lien Symbolique Unicode 
    Public Const REG_MULTI_SZ As Short = 7 ' Donnée Multiple-chaînes
    Public Const REG_RESOURCE_LIST As Short = 8 ' Liste de ressource de périphérique de hardware
    ' --------------------------------------------------------------------------------------
    '  Déclaration des fonctions de l'API WINDOWS
    ' --------------------------------------------------------------------------------------
    Public Declare Function RegCreateKeyEx Lib "advapi32.dll" Alias "RegCreateKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal Reserved As Integer, ByVal lpClass As String, ByVal dwOptions As Integer, ByVal samDesired As Integer, ByRef lpSecurityAttributes As SECURITY_ATTRIBUTES, ByRef phkResult As Integer, ByRef lpdwDisposition As Integer) As Integer
    Public Declare Function RegSetValueEx Lib "advapi32.dll" Alias "RegSetValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal Reserved As Integer, ByVal dwType As Integer, ByRef lpData As Object, ByVal cbData As Integer) As Integer
    Public Declare Function RegCloseKey Lib "advapi32.dll" (ByVal hKey As Integer) As Integer
    ''' <summary>
    ''' The "A" aliases pass strings as ANSI text.
    ''' </summary>
    Public Declare Function RegOpenKeyEx Lib "advapi32.dll" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
    Public Declare Function RegQueryValueEx Lib "advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByRef lpData As Object, ByRef lpcbData As Integer) As Integer
    Public Declare Function RegDeleteKey Lib "advapi32.dll" Alias "RegDeleteKeyA" (ByVal hKey As Integer, ByVal lpSubKey As String) As Integer
    ''' <summary>
    ''' The serial number comes back through the ByRef lpVolumeSerialNumber. Each name buffer must
    ''' be at least as long as the size passed with it.
    ''' </summary>
    Public Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer
    Public Declare Function GetSystemDirectory Lib "kernel32" Alias "GetSystemDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

    ''' <summary>
    ''' Returns the serial of the volume holding the Windows system directory, formatted as
    ''' "XXXX-XXXX". The value belongs to that volume, so formatting or replacing the disk changes
    ''' it.
    ''' </summary>
    Public Function RecupInfoClient() As String
        ' renvoi le code secu du pc client où s'exécute l'application 
        ' code securtite spécifique de la clé installée sur le pc
        Dim code_secu As String
        ' Code secu spécifique du pc : délégué à la function de répartition DRIVEINFO
        code_secu = DriveInfo()
        Return code_secu
    End Function

    ''' <summary>
    ''' No return type is declared, so under Option Strict Off the result is an Object holding a
    ''' String.
    ''' </summary>
    Public Function DriveInfo()
        ' fonction permettant de renvoyer le volume information du pc client
        ' Purpose: Display the volume, disk serial number, maximum component length,
        '      file system flags and file system name for a drive

        Dim sVolumeName As String
        Dim lVolumeSerialNumber As Integer
        Dim lMaximumComponentLength As Integer
        Dim lFileSystemFlags As Integer
        Dim sFileSystemNameBuffer As String
        Dim lret As Integer
        Dim sRoot As String

        ' The ANSI calls write into these strings, so they are pre-filled to full length. The
        ' sizes passed below must not exceed these lengths.
        sVolumeName = Space(15)
        sFileSystemNameBuffer = Space(32)
        sRoot = Space(255)

        lret = GetSystemDirectory(sRoot, 255)
        Dim troisplace As String
        ' The first three characters of the system directory, such as "C:\" from
        ' "C:\Windows\system32", form the root of its drive. GetVolumeInformation expects the
        ' trailing backslash.
        sRoot = Left(sRoot, 3)
        lret = GetVolumeInformation(sRoot, sVolumeName, Len(sVolumeName), lVolumeSerialNumber, lMaximumComponentLength, lFileSystemFlags, sFileSystemNameBuffer, Len(sFileSystemNameBuffer))
        ' Hex gives at most eight digits, and a negative serial comes out as its 32-bit two's
        ' complement. So after padding, the last eight characters always make eight digits. For
        ' example, serial &H1A2B gives "00001A2B" and then "0000-1A2B".
        troisplace = Right((New String("0", 8)) & Hex(lVolumeSerialNumber), 8)
        Return Left(troisplace, 4) & "-" & Right(troisplace, 4)

    End Function
End Module
