' Stand-in for Printing.Compatibility.VB6.Printer of Microsoft.VisualBasic.PowerPacks (the Visual
' Basic Power Packs), which cannot be had here: the VB6 Printer object, as far as the program uses
' it, that is its page orientation, kept in the page settings of a .NET print document.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

    Public Enum PrinterObjectConstants
        vbPRORPortrait = 1
        vbPRORLandscape = 2
    End Enum

    Public Class Printer
        Private ReadOnly m_Document As New PrintDocument()

        Public Property Orientation() As Short
            Get
                Return If(m_Document.DefaultPageSettings.Landscape, PrinterObjectConstants.vbPRORLandscape, PrinterObjectConstants.vbPRORPortrait)
            End Get
            Set(ByVal Valeur As Short)
                m_Document.DefaultPageSettings.Landscape = (Valeur = PrinterObjectConstants.vbPRORLandscape)
            End Set
        End Property
    End Class

End Namespace
