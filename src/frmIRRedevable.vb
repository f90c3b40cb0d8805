' Part of a Windows form class that holds the designer's component container, a public tooltip and
' a private Boolean flag, which starts as False.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks

Partial Friend Class frmIRRedevable
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region

    Private redimFait As Boolean
End Class
