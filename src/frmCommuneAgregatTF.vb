' Declares the controls that make up one dialog form, as the field half of a designer-generated
' partial class: sixteen text boxes, many labels, a panel, four rectangle shapes, and the shape
' container that draws them. The fields are only declared here, so every one is Nothing until
' another part of the class creates it. Option Strict Off lets the whole file use late binding and
' implicit narrowing conversions.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ZalmeTra.Utils.Tools
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmCommuneAgregatTF
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public and declared without WithEvents, so no Handles clause can bind to this tooltip's
    ''' events.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These ten text boxes come in pairs whose names differ only in the b or c after "tot" and
    ''' share the last letter. Being WithEvents, reassigning any of them rewires its Handles methods
    ''' to the new instance.
    ''' </summary>
    Friend WithEvents totbunbs As System.Windows.Forms.TextBox
    Friend WithEvents totcunbs As System.Windows.Forms.TextBox
    Friend WithEvents totbunbi As System.Windows.Forms.TextBox
    Friend WithEvents totcunbi As System.Windows.Forms.TextBox
    Friend WithEvents totbunbd As System.Windows.Forms.TextBox
    Friend WithEvents totcunbd As System.Windows.Forms.TextBox
    Friend WithEvents totbunbr As System.Windows.Forms.TextBox
    Friend WithEvents totcunbr As System.Windows.Forms.TextBox
    Friend WithEvents totcunbf As System.Windows.Forms.TextBox
    Friend WithEvents totbunbf As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numeric suffixes of the _Label1_N labels are neither contiguous nor declared in order.
    ''' Nothing in these declarations ties a suffix to a position or index.
    ''' </summary>
    Friend WithEvents _Label1_39 As System.Windows.Forms.Label
    Friend WithEvents _Label1_38 As System.Windows.Forms.Label
    Friend WithEvents _Label1_73 As System.Windows.Forms.Label
    Friend WithEvents _Label1_40 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel despite its prefix. Any controls placed inside it are moved, hidden and disabled
    ''' together with it.
    ''' </summary>
    Friend WithEvents frmUN As System.Windows.Forms.Panel
    ''' <summary>
    ''' Six more totals fields, apart from the paired block above.
    ''' </summary>
    Friend WithEvents totDegECF As System.Windows.Forms.TextBox
    Friend WithEvents totDegJAET As System.Windows.Forms.TextBox
    Friend WithEvents totDegJACL As System.Windows.Forms.TextBox
    Friend WithEvents totNV As System.Windows.Forms.TextBox
    Friend WithEvents totFrais As System.Windows.Forms.TextBox
    Friend WithEvents totMER As System.Windows.Forms.TextBox
    Friend WithEvents _Label1_15 As System.Windows.Forms.Label
    Friend WithEvents _Label1_14 As System.Windows.Forms.Label
    Friend WithEvents _Label1_13 As System.Windows.Forms.Label
    Friend WithEvents _Label1_11 As System.Windows.Forms.Label
    Friend WithEvents _Label1_44 As System.Windows.Forms.Label
    Friend WithEvents _Label1_33 As System.Windows.Forms.Label
    Friend WithEvents _Label1_30 As System.Windows.Forms.Label
    Friend WithEvents _Label1_28 As System.Windows.Forms.Label
    Friend WithEvents _Label1_31 As System.Windows.Forms.Label
    Friend WithEvents _Label1_32 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four _Surface_N shapes (0 to 3) are declared out of numeric order, and declaration order
    ''' has no effect on layout.
    ''' </summary>
    Friend WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents _Label1_42 As System.Windows.Forms.Label
    Friend WithEvents _Label1_35 As System.Windows.Forms.Label
    Friend WithEvents _Label1_0 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents _Label1_26 As System.Windows.Forms.Label
    Friend WithEvents _Label1_24 As System.Windows.Forms.Label
    Friend WithEvents _Label1_21 As System.Windows.Forms.Label
    Friend WithEvents _Label1_2 As System.Windows.Forms.Label
    Friend WithEvents _Label1_20 As System.Windows.Forms.Label
    Friend WithEvents lblTitre As System.Windows.Forms.Label
    Friend WithEvents lblccocom As System.Windows.Forms.Label
    Friend WithEvents lbllibcom As System.Windows.Forms.Label
    Friend WithEvents lblnumrol As System.Windows.Forms.Label
    Friend WithEvents _Label1_5 As System.Windows.Forms.Label
    Friend WithEvents _Label1_6 As System.Windows.Forms.Label
    Friend WithEvents _Label1_7 As System.Windows.Forms.Label
    Friend WithEvents _Label1_8 As System.Windows.Forms.Label
    Friend WithEvents _Label1_9 As System.Windows.Forms.Label
    Friend WithEvents _Label1_10 As System.Windows.Forms.Label
    Friend WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents _Label1_25 As System.Windows.Forms.Label
    Friend WithEvents _Label1_23 As System.Windows.Forms.Label
    Friend WithEvents _Label1_22 As System.Windows.Forms.Label
    Friend WithEvents _Label1_19 As System.Windows.Forms.Label
    Friend WithEvents _Label1_18 As System.Windows.Forms.Label
    Friend WithEvents _Label1_17 As System.Windows.Forms.Label
    Friend WithEvents _Label1_16 As System.Windows.Forms.Label
    Friend WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents _Label1_1 As System.Windows.Forms.Label
    Friend WithEvents _Label1_4 As System.Windows.Forms.Label
    Friend WithEvents _Label1_12 As System.Windows.Forms.Label
    Friend WithEvents _Label1_41 As System.Windows.Forms.Label
    Friend WithEvents _Label1_34 As System.Windows.Forms.Label
    Friend WithEvents _Label1_37 As System.Windows.Forms.Label
    Friend WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    ''' <summary>
    ''' The VB6-compatibility LabelArray lets one event handler serve several labels, receiving the
    ''' index of the label that raised the event.
    ''' </summary>
    Friend WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Surface As RectangleShapeArray
    ''' <summary>
    ''' PowerPacks shapes can only be drawn when hosted in a ShapeContainer on the form, so the
    ''' rectangle shapes above depend on this field.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer

    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as False for each new form instance.
    ''' </summary>
    Dim redimFait As Boolean

End Class
