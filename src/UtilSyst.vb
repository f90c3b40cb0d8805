''' <summary>
''' Wraps Win32 calls that list logical drives, resolve a drive letter to its network path and
''' measure a drive's free space. Both public measuring functions take sectors per cluster, bytes
''' per sector and free clusters from GetDiskFreeSpace and multiply them into a 32-bit Integer,
''' using 2000000000 when the product overflows. GetDiskSpaceFree switches the current drive to the
''' target, queries the current root and switches back. EspaceLibreDuDisque queries the root path
''' directly and leaves the current drive alone.
''' </summary>
Module UtilSyst


    'Deux declarations de DiskFreeSpace (Disque systeme)
    Private Declare Function WNetGetConnection Lib "mpr.dll" Alias "WNetGetConnectionA" (ByVal lpszLocalName As String, ByVal lpszRemoteName As String, ByRef cbRemoteName As Integer) As Integer
    Private Declare Function GetLogicalDriveStrings Lib "kernel32" Alias "GetLogicalDriveStringsA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer

    Public Declare Function GetDriveType Lib "kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Integer ' le type de lecteur (disquette, disque dur, cd-rom...)
    ''' <summary>
    ''' Fills its arguments in order with sectors per cluster, bytes per sector, free clusters and
    ''' total clusters. The callers below receive these into lngByBlock, lngByCluster, lngNumCluster
    ''' and lngDrivefreeBytes respectively.
    ''' </summary>
    Public Declare Function GetDiskFreeSpace Lib "kernel32" Alias "GetDiskFreeSpaceA" (ByVal lpRootPathName As String, ByRef lpSectorsPerCluster As Integer, ByRef lpBytesPerSector As Integer, ByRef lpNumberOfFreeClusters As Integer, ByRef lpTtoalNumberOfClusters As Integer) As Integer ' L'espace libre
    Public Const DRIVE_UNKNOWN As Short = 0
    Public Const DRIVE_ABSENT As Short = 1
    Public Const DRIVE_REMOVABLE As Short = 2
    Public Const DRIVE_FIXED As Short = 3
    Public Const DRIVE_REMOTE As Short = 4
    Public Const DRIVE_CDROM As Short = 5
    Public Const DRIVE_RAMDISK As Short = 6

    Public Const ERROR_BAD_DEVICE As Short = 1200
    Public Const ERROR_CONNECTION_UNAVAIL As Short = 1201
    Public Const ERROR_EXTENDED_ERROR As Short = 1208
    Public Const ERROR_MORE_DATA As Short = 234
    Public Const ERROR_NOT_SUPPORTED As Short = 50
    Public Const ERROR_NO_NET_OR_BAD_PATH As Short = 1203
    Public Const ERROR_NO_NETWORK As Short = 1222
    Public Const ERROR_NOT_CONNECTED As Short = 2250
    Public Const NO_ERROR As Short = 0

    Public Const gstrSEP_DRIVE As String = ":" ' Separateur Drive

    Public Const resDISKSPCERR As Short = 600

    ' Liste des lecteurs logiques
    Private Function fGetDrives() As String

        Dim lngReturn As Integer
        Dim strBuffer As New Compatibility.VB6.FixedLengthString(255)
        Dim lngSize As Integer

        ' The API writes each root such as "C:\" followed by a null, and returns the length used
        ' without the final null. Left drops the padding but keeps the nulls between roots, and a
        ' failed call returning 0 gives an empty string.
        lngSize = Len(strBuffer.Value)
        lngReturn = GetLogicalDriveStrings(lngSize, strBuffer.Value)
        fGetDrives = Left(strBuffer.Value, lngReturn)

    End Function

    ' Chemin réseau (UNC) d'un lecteur connecté
    Private Function fGetUNCPath(ByRef strDriveLetter As String) As String

        ' Any runtime error ends the function without setting its value. For example, a remote
        ' name with no null makes InStr return 0, so Mid gets a length of -1.
        On Error GoTo L1

        Dim strMsg As String
        Dim strLocalName As String
        Dim strRemoteName As String
        Dim lngRemoteName As Integer

        strLocalName = strDriveLetter
        strRemoteName = New String(" "c, 255)
        lngRemoteName = Len(strRemoteName)

        ' The branches only make strMsg non-empty. NO_ERROR and any code not listed leave it
        ' empty, so those results are parsed as a path.
        Select Case WNetGetConnection(strLocalName, strRemoteName, lngRemoteName)
            Case ERROR_BAD_DEVICE
                strMsg = "Error: Bad Device"
            Case ERROR_CONNECTION_UNAVAIL
                strMsg = "Error: Connection Un-Available"
            Case ERROR_EXTENDED_ERROR
                strMsg = "Error: Extended Error"
            Case ERROR_MORE_DATA
                strMsg = "Error: More Data"
            Case ERROR_NOT_SUPPORTED
                strMsg = "Error: Feature not Supported"
            Case ERROR_NO_NET_OR_BAD_PATH
                strMsg = "Error: No Network Available or Bad Path"
            Case ERROR_NO_NETWORK
                strMsg = "Error: No Network Available"
            Case ERROR_NOT_CONNECTED
                strMsg = "Error: Not Connected"
            Case NO_ERROR
        End Select

        If Len(strMsg) = 0 Then
            fGetUNCPath = Left(strRemoteName, lngRemoteName)
            ' Cuts at the first null, then ensures exactly one trailing backslash. For example,
            ' "\\srv\share" followed by a null and padding becomes "\\srv\share\".
            fGetUNCPath = Mid(fGetUNCPath, 1, InStr(fGetUNCPath, vbNullChar) - 1)
            fGetUNCPath = IIf(Right(fGetUNCPath, 1) = "\", fGetUNCPath, fGetUNCPath & "\")
        End If

L0:
        Exit Function

L1:
        Resume L0

    End Function

    Public Function GetDiskSpaceFree(ByVal strDrive As String) As Integer

        On Error Resume Next

        ' Holds the drive that was current before the call, so it can be restored at the end
        ' whether the measurement worked or not.
        Dim strCurDrive As String

        Dim lngReturn As Integer
        Dim lngByBlock As Integer
        Dim lngByCluster As Integer
        Dim lngNumCluster As Integer
        Dim lngDrivefreeBytes As Integer
        Dim LngTailleDispo As Integer

        ' On sauvegarde le nom du Drive actif
        strCurDrive = Left(CurDir(), 2)

        ' Strings
        If InStr(strDrive, gstrSEP_DRIVE) = 0 Or Len(strDrive) > 2 Then
            ' Exemple: H -> H:
            strDrive = Left(strDrive, 1) & gstrSEP_DRIVE
        End If

        ' On active le Drive

        ChDrive(strDrive)

        ' Erreur?

        If Err.Number <> 0 Or UCase(strDrive) <> UCase(Left(CurDir(), 2)) Then
            ' Reached when ChDrive raised an error or CurDir still starts with another drive. For
            ' example, "H" normalized to "H:" fails when no such drive exists. -1 is returned and
            ' triggers the message below.
            LngTailleDispo = -1
        Else
            ' Cette fois tout est OK le lecteur est valide

            ' On lance la fonction de recherche

            lngReturn = GetDiskFreeSpace(vbNullString, lngByBlock, lngByCluster, lngNumCluster, lngDrivefreeBytes)

            ' On calcule et on arrondi par défaut
            On Error Resume Next

            ' GetDiskFreeSpace was given a null root, so it measured the root of the current
            ' directory, which ChDrive just moved to strDrive. Example: 512 bytes × 8 sectors ×
            ' 100000 free clusters = 409600000.
            LngTailleDispo = lngByCluster * lngByBlock * lngNumCluster

            ' A product above 2147483647, such as 512 × 8 × 600000 = 2457600000, overflows. Resume
            ' Next skips the error, so the result becomes 2000000000.
            If Err.Number <> 0 Then
                LngTailleDispo = 2000000000
            End If
        End If
        If LngTailleDispo = -1 Then MsgBox("Erreur GetSpaceFree")

        GetDiskSpaceFree = LngTailleDispo

        ' On réactive le drive actif
        ChDrive(strCurDrive)

        ' Clears any error left by ChDrive or the overflow so the caller does not find it in Err.
        Err.Clear()
    End Function

    'DORROREL 7.8
    Public Function EspaceLibreDuDisque(ByRef disk As String) As Integer
        ' Measures the root of disk. Errors are ignored, so a failed call leaves 0 as the
        ' result, and a product above 2147483647 returns 2000000000.
        On Error Resume Next
        ' Only the first character of disk is used, so "d", "d:" and "data" all give the root
        ' "d:\".
        Dim EspaceLibre As Integer
        Dim lngByBlock As Integer
        Dim lngByCluster As Integer
        Dim lngNumCluster As Integer
        Dim lngDrivefreeBytes As Integer

        ' Exemple pour les disques locaux
        ' La citation est obligatoire
        GetDiskFreeSpace(Left(disk, 1) & gstrSEP_DRIVE & "\", lngByBlock, lngByCluster, lngNumCluster, lngDrivefreeBytes)
        ' Clearing here makes the check below reflect only an overflow in the multiplication.
        Err.Clear()

        ' On calcule et on arrondi par défaut
        EspaceLibre = lngByCluster * lngByBlock * lngNumCluster
        If Err.Number <> 0 Then
            EspaceLibre = 2000000000
        End If
        EspaceLibreDuDisque = EspaceLibre
    End Function


End Module
