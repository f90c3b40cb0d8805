' Declares user32 and kernel32 entry points, with the constants and structures they fill, and
' builds a few helpers on them. SysMenuHandler has the shape of a window procedure. It handles
' WM_SYSCOMMAND for the custom About item and for the close command, and passes every other
' message to the procedure in lProcOld through CallWindowProc. LibereMenuSys writes lProcOld back
' as the form's window procedure, so lProcOld must hold the earlier procedure before the handler
' runs and before it is released. GetTempPath relies on AddBackslash to return a directory that
' ends in a backslash.
Imports System.Runtime
Module ApicDec

    Public Declare Function GetSystemMenu Lib "user32" (ByVal hwnd As Integer, ByVal bRevert As Integer) As Integer
    Public Declare Function AppendMenu Lib "user32" Alias "AppendMenuA" (ByVal hMenu As Integer, ByVal wFlags As Integer, ByVal wIDNewItem As Integer, ByVal lpNewItem As String) As Integer
    Public Declare Function CallWindowProc Lib "user32" Alias "CallWindowProcA" (ByVal lpPrevWndFunc As Integer, ByVal hwnd As Integer, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer

    Private Const MF_STRING As Integer = &H0
    Private Const MF_GRAYED As Integer = &H1
    ''' <summary>
    ''' Command identifier of the added system menu item; SysMenuHandler compares the wParam of
    ''' WM_SYSCOMMAND against it.
    ''' </summary>
    Private Const IDM_APROPOS As Integer = 1010
    Private Const MF_SEPARATOR As Integer = &H800
    ''' <summary>
    ''' Index given to SetWindowLong to replace a window's procedure address; the Short value widens
    ''' to -4 for the Integer parameter.
    ''' </summary>
    Private Const GWL_WNDPROC As Short = (-4)
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const WM_CLOSE As Integer = &H10
    Private Declare Function PostMessage Lib "user32" Alias "PostMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.AsAny)> ByRef lParam As Object) As Integer
    ''' <summary>
    ''' Procedure that SysMenuHandler forwards unhandled messages to and that LibereMenuSys puts
    ''' back, so both depend on it being set first.
    ''' </summary>
    Private lProcOld As Integer

    Public Declare Sub GlobalMemoryStatus Lib "kernel32" (ByRef lpBuffer As MEMORYSTATUS)
    Public Declare Function GetDiskFreeSpace Lib "kernel32" Alias "GetDiskFreeSpaceA" (ByVal lpRootPathName As String, ByRef lpSectorsPerCluster As Integer, ByRef lpBytesPerSector As Integer, ByRef lpNumberOfFreeClusters As Integer, ByRef lpTtoalNumberOfClusters As Integer) As Integer
    ''' <summary>
    ''' GetVersionEx reads dwOSVersionInfoSize before filling the structure, so callers set that
    ''' field to the structure size first.
    ''' </summary>
    Public Declare Function GetVersionEx Lib "kernel32" Alias "GetVersionExA" (ByRef lpVersionInformation As OSVERSIONINFO) As Integer
    Public Declare Sub GetSystemInfo Lib "kernel32" (ByRef lpSystemInfo As SYSTEM_INFO)
    ''' <summary>
    ''' These ANSI calls write into the String passed in, so the caller must supply a string already
    ''' nSize characters long, for example from Space$.
    ''' </summary>
    Public Declare Function GetSystemDirectory Lib "kernel32" Alias "GetSystemDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    Public Declare Function GetCurrentDirectory Lib "kernel32" Alias "GetCurrentDirectoryA" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer
    Public Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    Public Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String, ByVal cch As Integer) As Integer
    Public Declare Function GetWindowTextLength Lib "user32" Alias "GetWindowTextLengthA" (ByVal hwnd As Integer) As Integer
    Public Declare Function GetActiveWindow Lib "user32" () As Integer
    Public Declare Function GetVersion Lib "kernel32" () As Integer
    Private Declare Function GetTempPathA Lib "kernel32" (ByVal nBufferLength As Integer, ByVal lpBuffer As String) As Integer
    Public Const SW_HIDE As Short = 0
    Public Const SW_SHOWNORMAL As Short = 1
    Public Const SW_SHOWMINIMIZED As Short = 2
    Public Const SW_SHOWMAXIMIZED As Short = 3
    Public Const SW_SHOWNOACTIVATE As Short = 4
    Public Const SW_SHOW As Short = 5
    Public Const SW_MINIMIZE As Short = 6
    Public Const SW_SHOWMINNOACTIVE As Short = 7
    Public Const SW_SHOWNA As Short = 8
    Public Const SW_RESTORE As Short = 9
    Public Const SW_SHOWDEFAULT As Short = 10
    Public Const VER_PLATFORM_WIN32_NT As Short = 2
    Public Const VER_PLATFORM_WIN32_WINDOWS As Short = 1
    Public Const VER_PLATFORM_WIN32s As Short = 0
    Public Structure OSVERSIONINFO
        Dim dwOSVersionInfoSize As Integer
        Dim dwMajorVersion As Integer
        Dim dwMinorVersion As Integer
        Dim dwBuildNumber As Integer
        Dim dwPlatformId As Integer
        ''' <summary>
        ''' The 128 characters are marshalled inline, which gives five 4-byte fields plus 128 bytes,
        ''' the 148-byte layout the ANSI call expects.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, sizeconst:=128)> _
        <VBFixedString(128)> Dim szCSDVersion() As Char
    End Structure
    Public Structure MEMORYSTATUS
        Dim dwLength As Integer
        Dim dwMemoryLoad As Integer
        Dim dwTotalPhys As Integer
        Dim dwAvailPhys As Integer
        Dim dwTotalPageFile As Integer
        Dim dwAvailPageFile As Integer
        Dim dwTotalVirtual As Integer
        Dim dwAvailVirtual As Integer
    End Structure
    Public Structure SYSTEM_INFO
        Dim dwOemID As Integer
        Dim dwPageSize As Integer
        Dim lpMinimumApplicationAddress As Integer
        Dim lpMaximumApplicationAddress As Integer
        Dim dwActiveProcessorMask As Integer
        Dim dwNumberOrfProcessors As Integer
        Dim dwProcessorType As Integer
        Dim dwAllocationGranularity As Integer
        Dim dwReserved As Integer
    End Structure
    ''' <summary>
    ''' Guarantees one trailing backslash: "C:\Temp" gives "C:\Temp\", "C:\Temp\" is returned
    ''' unchanged, and an empty or Nothing string gives "\".
    ''' </summary>
    Public Function AddBackslash(ByRef s As String) As String

        If Len(s) > 0 Then
            If Right$(s, 1) <> "\" Then
                AddBackslash = s + "\"
            Else
                AddBackslash = s
            End If
        Else
            AddBackslash = "\"
        End If

    End Function
    ''' <summary>
    ''' Uses two calls. With size 0 the API returns the length it needs, including the terminating
    ''' null. The buffer is then allocated and filled, and Left drops the null slot. For "C:\Temp\"
    ''' the first call returns 9, nine spaces are allocated, and Left keeps 8 characters.
    ''' </summary>
    Public Function GetTempPath() As String
        Dim retour As String
        Dim taille As Short
        Dim récup As String = ""

        taille = GetTempPathA(0, récup)
        retour = Space$(taille)
        GetTempPathA(taille, retour)
        récup = Left(retour, taille - 1)
        GetTempPath = AddBackslash(récup)

    End Function

    ''' <summary>
    ''' ShowDialog blocks, so this procedure returns 1 for the About item only after the dialog is
    ''' closed.
    ''' </summary>
    Public Function SysMenuHandler(ByVal hwnd As Integer, ByVal iMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

        If iMsg = WM_SYSCOMMAND Then

            If wParam = IDM_APROPOS Then

                frmAbout.ShowDialog()
                Return (1)

            ElseIf wParam = &HF060 Then
                ' &HF060 is the SC_CLOSE system command. A WM_CLOSE is posted to the window, and
                ' the command is marked as handled so the previous procedure never sees it.
                PostMessage(hwnd, WM_CLOSE, 0, 0)
                Return (0)

            End If
        End If

        ' Every message not consumed above, including other system commands, reaches the previous
        ' procedure, so the form keeps its normal behaviour.
        Return (CallWindowProc(lProcOld, hwnd, iMsg, wParam, lParam))

    End Function

    ''' <summary>
    ''' Writes lProcOld back exactly as stored, after which messages no longer pass through
    ''' SysMenuHandler.
    ''' </summary>
    Public Sub LibereMenuSys(ByRef formname As Form)

        SetWindowLong(formname.Handle.ToInt32, GWL_WNDPROC, lProcOld)

    End Sub

End Module
