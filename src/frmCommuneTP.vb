' Data-entry form for TP commune values, opened as a child window of the MDIDGI main form. Load
' sets up its control texts through MajCtrlTexte. PostTraitement records the year, zero-pads two
' code fields and hands the form to GestionTPCFE. privGestionTPCFE blanks groups of fields
' according to DestinataireCD.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports VB = Microsoft.VisualBasic

Friend Class frmCommuneTP
  Inherits System.Windows.Forms.Form

  Private redimFait As Boolean = False

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    MyBase.New()
    InitializeComponent()
    ' Showing the parent makes sure the MDI container is visible, so this child can appear inside
    ' it.
    Me.MdiParent = My.Forms.MDIDGI
    My.Forms.MDIDGI.Show()
  End Sub

  Private Sub frmCommuneTP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    MajCtrlTexte(Me, "TP", "A1", False, False, False)
  End Sub

  Public Sub PostTraitement()

    ' Any failing step is skipped, so GestionTPCFE is still reached.
    On Error Resume Next

    Var_globales.AnneeCD = ditp.Text

    ' Pads numeric codes to three digits, for example "7" becomes "007".
    If ctcngr.Text <> "" Then ctcngr.Text = VB6.Format(ctcngr.Text, "000")
    If ccocom.Text <> "" Then ccocom.Text = VB6.Format(ccocom.Text, "000")

    GestionTPCFE(Me)

  End Sub


  Public Sub privGestionTPCFE()
    ' "SERVICE" leaves every field untouched.
    Select Case DestinataireCD
      Case "SERVICE"
      Case "DEPARTEMENT", "REGION", "AUTRE"
        mbtp01.Text = ""
        mbtp02.Text = ""

        mbtp03.Text = ""
        mbtp04.Text = ""
        mbtp05.Text = ""

        mbtp06.Text = ""
        mbtp07.Text = ""
        mbtp08.Text = ""

        mbtp09.Text = ""
        mbtp10.Text = ""
        mbtp11.Text = ""

        mbtp12.Text = ""
        mbtp13.Text = ""
        mbtp14.Text = ""

        mbtp15.Text = ""
        mbtp16.Text = ""
        mbtp17.Text = ""

        mbtp18.Text = ""
        mbtp19.Text = ""
        mbtp20.Text = ""

        mbtp21.Text = ""
        mbtp22.Text = ""
        mbtp23.Text = ""

        mbtp24.Text = ""

        txcnt0.Text = ""
        txcns0.Text = ""
        txcnu0.Text = ""
        txcna0.Text = ""
        txcnz2.Text = ""
        txch2.Text = ""
        txch24.Text = ""
        txch1.Text = ""
        mndpdf.Text = ""
        mnchdf.Text = ""
        mnchf2.Text = ""
        mnchd.Text = ""
        mnchpa.Text = ""
        mnchf1.Text = ""
        txch0.Text = ""

        ' Only DEPARTEMENT and AUTRE get txch23 cleared here, while REGION keeps it.
        If DestinataireCD <> "REGION" Then
          txch23.Text = ""
        End If

      Case Else
        ' REGION is matched above, so txch23 is cleared for any value that reaches this branch.
        If DestinataireCD <> "REGION" Then
          txch23.Text = ""
        End If
    End Select


  End Sub


End Class
