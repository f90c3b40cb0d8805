' Stand-in for FixedLengthString of Microsoft.VisualBasic.Compatibility.VB6 (the Visual Basic 6
' compatibility library), which cannot be had here: a string of a set length, as VB6's
' "String * n". A new one holds n null characters; a value set is padded with spaces or cut to n.
Option Strict Off
Option Explicit On

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FixedLengthString
        Private ReadOnly m_Longueur As Integer
        Private m_Valeur As String

        Public Sub New(ByVal MaxChars As Integer)
            m_Longueur = MaxChars
            m_Valeur = New String(ChrW(0), MaxChars)
        End Sub

        Public Property Value() As String
            Get
                Return m_Valeur
            End Get
            Set(ByVal Valeur As String)
                If Valeur Is Nothing Then Valeur = ""
                If Valeur.Length >= m_Longueur Then
                    m_Valeur = Valeur.Substring(0, m_Longueur)
                Else
                    m_Valeur = Valeur.PadRight(m_Longueur)
                End If
            End Set
        End Property
    End Class

End Namespace
