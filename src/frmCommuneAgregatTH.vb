' Designer-generated part of a Windows form that holds its component container, a public tooltip
' and two Boolean flags.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCommuneAgregatTH
	Inherits System.Windows.Forms.Form
#Region "Fixed Statements"
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region
    ''' <summary>
    ''' Dim at class level makes this field private to the form; it starts as False.
    ''' </summary>
    Dim redimFait As Boolean

    Public TSEautresTHLV As Boolean
End Class
