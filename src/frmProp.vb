Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmProp
	Inherits System.Windows.Forms.Form
    Dim redimFait As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.MdiParent = My.Forms.MDIDGI
        My.Forms.MDIDGI.Show()
    End Sub

    Private Sub frmProp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        redimFait = False
        MajCtrlTexte(Me, "PROP", "", False, redimFait, False)
    End Sub
    ''' <summary>
    ''' trt particuliers sur quelques champs
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PostTraitement()
        NomConjoint.Text = dnomus.Text
        PrenomConjoint.Text = dprnus.Text
        ' Only types "1", "2" and "3" reformat dlign4; any other value leaves it as typed.
        If gtyp4.Text = "1" Or gtyp4.Text = "3" Or gtyp4.Text = "2" Then
            dlign4.Text = FormaterAdrProp(dlign4.Text)
        End If
        ' UCase makes the test case-insensitive, so "morale" also clears dnirpp.
        If UCase(gtoper.Text) = "MORALE" Then
            dnirpp.Text = ""
        End If
        lbl_Ccocif.Visible = False
        Ccocif.Visible = False
        ' An empty dformjur keeps the existing dforme value instead of blanking it.
        If Not dformjur.Text = "" Then
            dforme.Text = dformjur.Text
        End If
    End Sub

#Region "autres"

#End Region

End Class
