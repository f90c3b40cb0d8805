Friend Class frmImpSUF
    Inherits System.Windows.Forms.Form


    Private redimFait As Boolean


    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()
        MdiParent = MDIDGI
        MDIDGI.Show()
    End Sub

    Private Sub frmImpSUF_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        redimFait = False

        MajCtrlTexte(Me, "NBAT", "36", False, redimFait, False)

    End Sub

    Public Sub PostTraitement()
        ' Text that is not a number leaves the field unchanged.
        On Error Resume Next
        ' Math.Round sends halves to the even number; AwayFromZero rounds them up instead, so 2.5
        ' gives 3, not 2.
        If majposacom.Text <> "" Then majposacom.Text = CStr(Math.Round(CDbl(majposacom.Text), MidpointRounding.AwayFromZero))
    End Sub
End Class
