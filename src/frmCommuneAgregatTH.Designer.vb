Partial Class frmCommuneAgregatTH
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = My.Forms.MDIDGI
        My.Forms.MDIDGI.Show()
    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents totbitsea As System.Windows.Forms.TextBox
    Public WithEvents totctsea As System.Windows.Forms.TextBox
    Public WithEvents totbitse As System.Windows.Forms.TextBox
    Public WithEvents totctse2 As System.Windows.Forms.TextBox
    Public WithEvents totPlaft As System.Windows.Forms.TextBox
    Public WithEvents paslissagetse As System.Windows.Forms.TextBox
    Public WithEvents paslissageic As System.Windows.Forms.TextBox
    Public WithEvents paslissagesynd As System.Windows.Forms.TextBox
    Public WithEvents paslissagecne As System.Windows.Forms.TextBox
    Public WithEvents paslissagegp As System.Windows.Forms.TextBox
    Public WithEvents paslissagegemapi As System.Windows.Forms.TextBox
    Public WithEvents totexorefth As System.Windows.Forms.TextBox
    Public WithEvents libgemapi As System.Windows.Forms.TextBox
    Public WithEvents totcgemapithlv As System.Windows.Forms.TextBox
    Public WithEvents totbgemapithlv As System.Windows.Forms.TextBox
    Public WithEvents totFrais As System.Windows.Forms.TextBox
    Public WithEvents totcgemapi As System.Windows.Forms.TextBox
    Public WithEvents totbgemapi As System.Windows.Forms.TextBox
    Public WithEvents codorigthlv As System.Windows.Forms.TextBox
    Public WithEvents totbicthlv As System.Windows.Forms.TextBox
    Public WithEvents totcicthlv As System.Windows.Forms.TextBox
    Public WithEvents totBTSEgp As System.Windows.Forms.TextBox
    Public WithEvents totCTSEgp As System.Windows.Forms.TextBox
    Public WithEvents totprelev15 As System.Windows.Forms.TextBox
    Public WithEvents totcsyndthlv As System.Windows.Forms.TextBox
    Public WithEvents totbsyndthlv As System.Windows.Forms.TextBox
    Public WithEvents totMERthlv As System.Windows.Forms.TextBox
    Public WithEvents totfraisthlv As System.Windows.Forms.TextBox
    Public WithEvents cotistotalthlv As System.Windows.Forms.TextBox
    Public WithEvents totccnethlv As System.Windows.Forms.TextBox
    Public WithEvents totbcnethlv As System.Windows.Forms.TextBox
    Public WithEvents TotPrelevthlv As System.Windows.Forms.TextBox
    Public WithEvents totCTSEn As System.Windows.Forms.TextBox
    Public WithEvents totBTSEn As System.Windows.Forms.TextBox
    Public WithEvents totDEGred As System.Windows.Forms.TextBox
    Public WithEvents totMerRed As System.Windows.Forms.TextBox
    Public WithEvents ifp As System.Windows.Forms.TextBox
    Public WithEvents libcom As System.Windows.Forms.TextBox
    Public WithEvents ccocom As System.Windows.Forms.TextBox
    Public WithEvents libInterCo As System.Windows.Forms.TextBox
    Public WithEvents libdir As System.Windows.Forms.TextBox
    Public WithEvents ccodep As System.Windows.Forms.TextBox
    Public WithEvents label11 As System.Windows.Forms.TextBox
    Public WithEvents typtrait As System.Windows.Forms.TextBox
    Public WithEvents numgrp As System.Windows.Forms.TextBox
    Public WithEvents typgrp As System.Windows.Forms.TextBox
    Public WithEvents text3 As System.Windows.Forms.TextBox
    Public WithEvents ccodir As System.Windows.Forms.TextBox
    Public WithEvents AnneeTrait As System.Windows.Forms.TextBox
    Public WithEvents dtmajo1 As System.Windows.Forms.TextBox
    Public WithEvents dtrecouv1 As System.Windows.Forms.TextBox
    Public WithEvents numrol1 As System.Windows.Forms.TextBox
    Public WithEvents numrol2 As System.Windows.Forms.TextBox
    Public WithEvents dtrecouv2 As System.Windows.Forms.TextBox
    Public WithEvents dtmajo2 As System.Windows.Forms.TextBox
    Public WithEvents TotPrelev As System.Windows.Forms.TextBox
    Public WithEvents totBCne As System.Windows.Forms.TextBox
    Public WithEvents totCCne As System.Windows.Forms.TextBox
    Public WithEvents totBSynd As System.Windows.Forms.TextBox
    Public WithEvents totCSynd As System.Windows.Forms.TextBox
    Public WithEvents totBIC As System.Windows.Forms.TextBox
    Public WithEvents totCIC As System.Windows.Forms.TextBox
    Public WithEvents totBDept As System.Windows.Forms.TextBox
    Public WithEvents totCDept As System.Windows.Forms.TextBox
    Public WithEvents totBTSE As System.Windows.Forms.TextBox
    Public WithEvents totCTSE As System.Windows.Forms.TextBox
    Public WithEvents totDegMUG As System.Windows.Forms.TextBox
    Public WithEvents totNV As System.Windows.Forms.TextBox
    Public WithEvents cotistotal As System.Windows.Forms.TextBox
    Public WithEvents totmths As System.Windows.Forms.TextBox
    Public WithEvents totMER As System.Windows.Forms.TextBox
    Public WithEvents _Label1_39 As System.Windows.Forms.Label
    Public WithEvents _Label1_38 As System.Windows.Forms.Label
    Public WithEvents _Label1_17 As System.Windows.Forms.Label
    Public WithEvents _Label1_37 As System.Windows.Forms.Label
    Public WithEvents _Label1_36 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_20 As System.Windows.Forms.Label
    Public WithEvents _Label1_34 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label1_33 As System.Windows.Forms.Label

End Class
