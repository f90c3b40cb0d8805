Partial Friend Class frmIRRedevable
    Inherits System.Windows.Forms.Form
#Region "Modification Dispositions"
#Region "Membres déclaration"

    Public WithEvents lbl_CTDAB As Label

    Public WithEvents lbl_NIDA As Label

    Public WithEvents lbl_CIDEE As Label

    Public WithEvents lbl_LTDACT As Label

    Public WithEvents lbl_LTDAR1 As Label

    Public WithEvents lbl_LNCOC2 As Label

    Public WithEvents _lbl1_0 As Label

    Public WithEvents _lbl1_45 As Label

    Public WithEvents _lbl1_39 As Label

    Public WithEvents _lbl1_38 As Label

    Public WithEvents _lbl1_37 As Label

    Public WithEvents _lbl1_36 As Label

    Public WithEvents _lbl1_35 As Label

    Public WithEvents _lbl1_34 As Label

    Public WithEvents _lbl1_33 As Label

    Public WithEvents _lbl1_32 As Label

    Public WithEvents _lbl1_31 As Label

    Public WithEvents _lbl1_30 As Label

    Public WithEvents _lbl1_29 As Label

    Public WithEvents lblTitre As Label

    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape

    Public WithEvents Line1 As ZalmeTra.LineShapeArray

    Public WithEvents lbl As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

    Public WithEvents lbl1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

    Public WithEvents lbl2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray

    Public WithEvents Surface As ZalmeTra.RectangleShapeArray

    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
#End Region

#End Region
End Class
