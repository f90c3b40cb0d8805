' Page hosted in the MDIDGI window. On load it fills its text controls from "IR" paragraphs "01"
' and then "20". It runs the IR post-processing on request and links back to frmPage9IR for the
' same record.
Option Strict Off
Option Explicit On
Friend Class frmPage9bIR
	Inherits System.Windows.Forms.Form
	
    Private redimFait As Boolean
	
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
        Me.MdiParent = MDIDGI
        MDIDGI.Show()
    End Sub
    Private Sub frmPage9bIR_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim parag As String
        Dim surfaceNom As String

        ' Reset on every load, then handed to both MajCtrlTexte calls, so the two paragraph fills
        ' share one flag.
        redimFait = False

        surfaceNom = "IR"
        parag = "01"

        MajCtrlTexte(Me, surfaceNom, parag, False, redimFait, False)

        surfaceNom = "IR"
        parag = "20"

        MajCtrlTexte(Me, surfaceNom, parag, False, redimFait, False)

    End Sub
    Public Sub PostTraitement()

        PostTraitementIR(Me)

    End Sub

    Private Sub PagePrecedente_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PagePrecedente.Click

        ' Reopens the preceding page on MDIDGI's current record number.
        MDIDGI.ChargeEcran("frmPage9IR", MDIDGI.curNumEnr)

    End Sub
End Class
