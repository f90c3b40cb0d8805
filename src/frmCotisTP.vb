' Declares fields for a Windows Forms form: a public tooltip, two tab pages and a private Boolean
' flag.
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCotisTP
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses in the class bind to these tab pages' events.
    ''' </summary>
    Friend WithEvents TabSyntheseCotis As System.Windows.Forms.TabPage
    Friend WithEvents TabCotisCFETCCITCMA As System.Windows.Forms.TabPage
    Private redimFait As Boolean
End Class
