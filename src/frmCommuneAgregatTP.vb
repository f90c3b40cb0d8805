' Declares part of a Windows form: a tooltip, eight tab pages whose events can be handled, and
' three class-level Boolean flags tied to removing unneeded tabs, which start False on each new
' form.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCommuneAgregatTP
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The tab pages come in pairs: a commune or CFE page and an IFER page for each of the base,
    ''' HR, ZAE and Eolien groupings.
    ''' </summary>
    Friend WithEvents TabAgregatsCFE As System.Windows.Forms.TabPage
    Friend WithEvents TabAgregatsIFER As System.Windows.Forms.TabPage
    Friend WithEvents TabAgregatsCommuneHR As System.Windows.Forms.TabPage
    Friend WithEvents TabAgregatsIFERHR As System.Windows.Forms.TabPage
    Friend WithEvents TabAgregatsCommuneZAE As System.Windows.Forms.TabPage
    Friend WithEvents TabAgregatsIFERZAE As System.Windows.Forms.TabPage
    Friend WithEvents TabAgregatsCommuneEolien As System.Windows.Forms.TabPage
    Friend WithEvents TabAgregatsIFEREolien As System.Windows.Forms.TabPage

#Region "Déclaration des variables"
    ' Suppression des Onglets inutiles
    Dim removedODone As Boolean
    ''' <summary>
    ''' These fields are visible to every partial declaration of this class.
    ''' </summary>
    Dim removedZDone As Boolean
    Dim removedHDone As Boolean
#End Region
End Class
