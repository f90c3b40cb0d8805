Partial Class frmCotisTP
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        redimFait = False
        InitializeComponent()
        Me.MdiParent = My.Forms.MDIDGI
        My.Forms.MDIDGI.Show()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents bx001c As System.Windows.Forms.TextBox
    Public WithEvents mttppl As System.Windows.Forms.TextBox
    Public WithEvents moexrc As System.Windows.Forms.TextBox
    Public WithEvents moexmi As System.Windows.Forms.TextBox
    Public WithEvents bn10n As System.Windows.Forms.TextBox
    Public WithEvents mntpif As System.Windows.Forms.TextBox
    Public WithEvents motpp9 As System.Windows.Forms.TextBox
    Public WithEvents motpc9 As System.Windows.Forms.TextBox
    Public WithEvents mntpct As System.Windows.Forms.TextBox
    Public WithEvents bn02n As System.Windows.Forms.TextBox
    Public WithEvents lbl_mttppl As System.Windows.Forms.Label
    Public WithEvents lbl_moexmi As System.Windows.Forms.Label
    Public WithEvents lbl_moexrc As System.Windows.Forms.Label
    Public WithEvents _titreSynthCotis_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents lbl_bn02n As System.Windows.Forms.Label
    Public WithEvents lbl_motpc9 As System.Windows.Forms.Label
    Public WithEvents lbl_mntpct As System.Windows.Forms.Label
    Public WithEvents lbl_motpp9 As System.Windows.Forms.Label
    Public WithEvents lbl_mntpif As System.Windows.Forms.Label
    Public WithEvents lbl_bn10n As System.Windows.Forms.Label
    Public WithEvents cadre_totaux As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents frmSynthCotis As System.Windows.Forms.Panel
    Public WithEvents mntp19p1 As System.Windows.Forms.TextBox
    Public WithEvents mctpav As System.Windows.Forms.TextBox
    Public WithEvents mochlm As System.Windows.Forms.TextBox
    Public WithEvents mntplm As System.Windows.Forms.TextBox
    Public WithEvents mntpli As System.Windows.Forms.TextBox
    Public WithEvents mnchli As System.Windows.Forms.TextBox
    Public WithEvents mntpxl As System.Windows.Forms.TextBox
    Public WithEvents mocnle As System.Windows.Forms.TextBox
    Public WithEvents mocnlg As System.Windows.Forms.TextBox
    Public WithEvents mocnls As System.Windows.Forms.TextBox
    Public WithEvents mocnlt As System.Windows.Forms.TextBox
    Public WithEvents mocule As System.Windows.Forms.TextBox
    Public WithEvents motp55 As System.Windows.Forms.TextBox
    Public WithEvents motp45 As System.Windows.Forms.TextBox
    Public WithEvents mntpxm As System.Windows.Forms.TextBox
    Public WithEvents mntpxi As System.Windows.Forms.TextBox
    Public WithEvents motp41 As System.Windows.Forms.TextBox
    Public WithEvents mctpbm As System.Windows.Forms.TextBox
    Public WithEvents mntpx As System.Windows.Forms.TextBox
    Public WithEvents motpx As System.Windows.Forms.TextBox
    Public WithEvents motp38 As System.Windows.Forms.TextBox
    Public WithEvents mnchfi As System.Windows.Forms.TextBox
    Public WithEvents mntpfg As System.Windows.Forms.TextBox
    Public WithEvents mnchdp1 As System.Windows.Forms.TextBox
    Public WithEvents mochcm As System.Windows.Forms.TextBox
    Public WithEvents motp42 As System.Windows.Forms.TextBox
    Public WithEvents mnchfm As System.Windows.Forms.TextBox
    Public WithEvents motp37 As System.Windows.Forms.TextBox
    Public WithEvents motp30 As System.Windows.Forms.TextBox
    Public WithEvents motp31 As System.Windows.Forms.TextBox
    Public WithEvents motp32 As System.Windows.Forms.TextBox
    Public WithEvents motp35 As System.Windows.Forms.TextBox
    Public WithEvents motpct As System.Windows.Forms.TextBox
    Public WithEvents _Label3_10 As System.Windows.Forms.Label
    Public WithEvents _Label3_11 As System.Windows.Forms.Label
    Public WithEvents _Label3_9 As System.Windows.Forms.Label
    Public WithEvents _Label3_8 As System.Windows.Forms.Label
    Public WithEvents _Label3_7 As System.Windows.Forms.Label
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_32 As System.Windows.Forms.Label
    Public WithEvents _Label3_30 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents lbl_mctpbm As System.Windows.Forms.Label
    Public WithEvents _Label3_100 As System.Windows.Forms.Label
    Public WithEvents _Label4_101 As System.Windows.Forms.Label
    Public WithEvents lbl_motpx As System.Windows.Forms.Label
    Public WithEvents _Label3_101 As System.Windows.Forms.Label
    Public WithEvents _Label3_98 As System.Windows.Forms.Label
    Public WithEvents _Label3_96 As System.Windows.Forms.Label
    Public WithEvents _Label3_95 As System.Windows.Forms.Label
    Public WithEvents _Label3_92 As System.Windows.Forms.Label
    Public WithEvents _Label3_91 As System.Windows.Forms.Label
End Class
