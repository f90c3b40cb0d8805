Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCotisIFERH
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ToolTip1 is Public while every other control field here is Friend, so code outside the
    ''' assembly can reach it through this form.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip



    Friend WithEvents lbl_droitcommun_lignes As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents tarif_h As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    ''' <summary>
    ''' Surface is typed as RectangleShapeArray without a namespace, so it resolves through ZalmeTra
    ''' or the imported namespaces rather than through the PowerPacks prefix used for the shapes
    ''' themselves.
    ''' </summary>
    Friend WithEvents Surface As RectangleShapeArray
    ''' <summary>
    ''' Each ShapeContainer hosts the shapes of one surface, so this form has three of them for
    ''' _Surface_0 to _Surface_2.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
#End Region
End Class
