Partial Class MDIDGI
    Inherits System.Windows.Forms.Form

    Public WithEvents TPnaf As System.Windows.Forms.TextBox
    Public WithEvents TPcontribuable As System.Windows.Forms.TextBox
    Public WithEvents TPsatp As System.Windows.Forms.TextBox
    Public WithEvents TPactivite As System.Windows.Forms.TextBox
    Public WithEvents TPfacture As System.Windows.Forms.TextBox
    Public WithEvents TPsiret As System.Windows.Forms.TextBox
    Public WithEvents TPcicb As System.Windows.Forms.TextBox
    Public WithEvents _Label2_49 As System.Windows.Forms.Label
    Public WithEvents _Label2_48 As System.Windows.Forms.Label
    Public WithEvents _Label2_47 As System.Windows.Forms.Label
    Public WithEvents _Label2_46 As System.Windows.Forms.Label
    Public WithEvents _Label2_35 As System.Windows.Forms.Label
    Public WithEvents _Label2_28 As System.Windows.Forms.Label
    Public WithEvents _Label2_34 As System.Windows.Forms.Label
    Public WithEvents _Label2_33 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lbl_TPfacture As System.Windows.Forms.Label
    Public WithEvents lblTPsiret As System.Windows.Forms.Label
    Public WithEvents _Label2_26 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lbl_TPNic As System.Windows.Forms.Label
    Public WithEvents frmRechentiteTP As System.Windows.Forms.Panel
    Public WithEvents pctRech As System.Windows.Forms.Panel
    Public WithEvents Picture1 As System.Windows.Forms.PictureBox
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents pctCacher As System.Windows.Forms.Panel
    Public WithEvents CommandBar As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents cmdRechPlus As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents lbl_THRedevable As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
