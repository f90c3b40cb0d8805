Option Strict Off
Option Explicit On
' Stand-in for the COM object InternetExplorer.Application (the Windows browser), made by
' CreateObject("InternetExplorer.Application") through its ProgId. Plain: it shows nothing,
' it keeps what it is told; LocationURL gives the last address it was sent to by Navigate.
' Only the members the program calls (Utilitaires.HTML_CreerObjet, HTML_OuvreDoc).
Imports System.Runtime.InteropServices

Namespace InternetExplorer

    <ProgId("InternetExplorer.Application")>
    Public Class Application

        Public Property Visible As Boolean
        Public Property AddressBar As Boolean = True
        Public Property MenuBar As Boolean = True
        Public Property StatusBar As Boolean = True
        Public ReadOnly Property LocationURL As String = ""

        ' The browser object itself, as its Application property gives.
        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public Sub Navigate(ByVal URL As String)
            _LocationURL = URL
        End Sub

    End Class

End Namespace
