''' <summary>
''' Child form of MDIDGI, which the constructor makes its MDI parent and shows; each load resets
''' redimFait to False, then calls MajCtrlTexte with "BATI" and "36".
''' </summary>
Friend Class frmImpPEV
    Inherits System.Windows.Forms.Form


    Private redimFait As Boolean


    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        MdiParent = MDIDGI
        MDIDGI.Show()
    End Sub

    Private Sub frmImpPEV_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        redimFait = False

        MajCtrlTexte(Me, "BATI", "36", False, redimFait, False)

    End Sub
End Class
