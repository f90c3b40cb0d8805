Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Module Mdl_mapDLL
	
	Public Declare Function GetProcAddress Lib "kernel32" (ByVal hModule As Integer, ByVal lpProcName As String) As Integer
	Public Declare Function LoadLibrary Lib "kernel32" Alias "LoadLibraryA" (ByVal lpLibFileName As String) As Integer
	Public Declare Function CreateThread Lib "kernel32" (ByRef lpThreadAttributes As Integer, ByVal dwStackSize As Integer, ByRef lpStartAddress As Integer, <MarshalAs(UnmanagedType.AsAny)> ByRef lpParameter As Object, ByVal dwCreationFlags As Integer, ByRef lpThreadId As Integer) As Integer
	Public Declare Function WaitForSingleObject Lib "kernel32" (ByVal hHandle As Integer, ByVal dwMilliseconds As Integer) As Integer
	Public Declare Function GetExitCodeThread Lib "kernel32" (ByVal hThread As Integer, ByRef lpExitCode As Integer) As Integer
	Public Declare Sub ExitThread Lib "kernel32" (ByVal dwExitCode As Integer)
	Public Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
	Public Declare Function FreeLibrary Lib "kernel32" (ByVal hLibModule As Integer) As Integer
	
	
	Public Sub unloadDLL(ByRef hMod As Integer)
		
		On Error Resume Next
		
		If hMod Then
			FreeLibrary(hMod)
		End If
	End Sub
End Module
