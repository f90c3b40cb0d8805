Partial Class frmCotisIFER
    Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = MDIDGI
        MDIDGI.Show()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents bn10ad As System.Windows.Forms.TextBox
    Public WithEvents nbsn10 As System.Windows.Forms.TextBox
    Public WithEvents txeimr As System.Windows.Forms.TextBox
    Public WithEvents mctpmr As System.Windows.Forms.TextBox
    Public WithEvents lbl_iferquaterA As System.Windows.Forms.Label
    Public WithEvents frm_iferquaterA As Panel
    Public WithEvents mntpm8 As System.Windows.Forms.TextBox
    Public WithEvents mntpm9 As System.Windows.Forms.TextBox
    Public WithEvents nbsn09 As System.Windows.Forms.TextBox
    Public WithEvents nbsn08 As System.Windows.Forms.TextBox
    Public WithEvents mnsnr2 As System.Windows.Forms.TextBox
    Public WithEvents mnsnr4 As System.Windows.Forms.TextBox
    Public WithEvents mnsnr3 As System.Windows.Forms.TextBox
    Public WithEvents mnsnr1 As System.Windows.Forms.TextBox
    Public WithEvents nbsnr2 As System.Windows.Forms.TextBox
    Public WithEvents nbsnr3 As System.Windows.Forms.TextBox
    Public WithEvents nbsnr4 As System.Windows.Forms.TextBox
    Public WithEvents nbsnr1 As System.Windows.Forms.TextBox
    Public WithEvents mosnfg As System.Windows.Forms.TextBox
    Public WithEvents bn10af As System.Windows.Forms.TextBox
    Public WithEvents mntprp As System.Windows.Forms.TextBox
    Public WithEvents nbsn06 As System.Windows.Forms.TextBox
    Public WithEvents nbsn07 As System.Windows.Forms.TextBox
    Public WithEvents nbsn05 As System.Windows.Forms.TextBox
    Public WithEvents mntpm1 As System.Windows.Forms.TextBox
    Public WithEvents mntpm3 As System.Windows.Forms.TextBox
    Public WithEvents mntpm4 As System.Windows.Forms.TextBox
    Public WithEvents mntpm2 As System.Windows.Forms.TextBox
    Public WithEvents mntpm5 As System.Windows.Forms.TextBox
    Public WithEvents mntpm7 As System.Windows.Forms.TextBox
    Public WithEvents mntpm6 As System.Windows.Forms.TextBox
    Public WithEvents nbsn01 As System.Windows.Forms.TextBox
    Public WithEvents nbsn04 As System.Windows.Forms.TextBox
    Public WithEvents nbsn03 As System.Windows.Forms.TextBox
    Public WithEvents nbsn02 As System.Windows.Forms.TextBox
    Public WithEvents _Label4_100 As System.Windows.Forms.Label
    Public WithEvents lbl_anneeparcourskm As System.Windows.Forms.Label
    Public WithEvents _Label5_32 As System.Windows.Forms.Label
    Public WithEvents _Label5_21 As System.Windows.Forms.Label
    Public WithEvents _Label5_24 As System.Windows.Forms.Label
    Public WithEvents _Label5_9 As System.Windows.Forms.Label
    Public WithEvents _Label5_6 As System.Windows.Forms.Label
    Public WithEvents _Label5_14 As System.Windows.Forms.Label
    Public WithEvents _Label5_13 As System.Windows.Forms.Label
    Public WithEvents _Label5_17 As System.Windows.Forms.Label
    Public WithEvents _Label5_18 As System.Windows.Forms.Label
    Public WithEvents _Label5_19 As System.Windows.Forms.Label
    Public WithEvents _Label5_20 As System.Windows.Forms.Label
    Public WithEvents _Label5_15 As System.Windows.Forms.Label
    Public WithEvents _Label5_16 As System.Windows.Forms.Label
    Public WithEvents _Label5_10 As System.Windows.Forms.Label
    Public WithEvents lbl_mntpmr As System.Windows.Forms.Label
    Public WithEvents titre_cotisation As System.Windows.Forms.Label
    Public WithEvents _Label5_5 As System.Windows.Forms.Label
    Public WithEvents _Label5_7 As System.Windows.Forms.Label
    Public WithEvents _Label5_8 As System.Windows.Forms.Label
    Public WithEvents titre_elementsAssiette As System.Windows.Forms.Label
    Public WithEvents _Label5_29 As System.Windows.Forms.Label
    Public WithEvents _Label5_28 As System.Windows.Forms.Label
    Public WithEvents _Label5_27 As System.Windows.Forms.Label
    Public WithEvents _Label5_26 As System.Windows.Forms.Label
    Public WithEvents _Label5_25 As System.Windows.Forms.Label
    Public WithEvents _Label5_23 As System.Windows.Forms.Label
    Public WithEvents _Label5_22 As System.Windows.Forms.Label
    Public WithEvents _Label4_5 As System.Windows.Forms.Label
    Public WithEvents _Label5_2 As System.Windows.Forms.Label
    Public WithEvents _Label5_0 As System.Windows.Forms.Label
    Public WithEvents _Label5_3 As System.Windows.Forms.Label
    Public WithEvents _Label5_4 As System.Windows.Forms.Label
    Public WithEvents _Label5_11 As System.Windows.Forms.Label
    Public WithEvents _Label5_12 As System.Windows.Forms.Label
    Public WithEvents titre_IFER_quaterA As System.Windows.Forms.Label
    Public WithEvents _Label5_30 As System.Windows.Forms.Label
    Public WithEvents titre_tarifUnitaire As System.Windows.Forms.Label
    Public WithEvents frmIFERquaterA As Panel
    Public WithEvents morgoep2 As TextBox
    Public WithEvents mocnoep2 As TextBox
    Public WithEvents motpoep2 As TextBox
    Public WithEvents bn10ae As TextBox
    Public WithEvents quetge As TextBox
#End Region 
End Class
