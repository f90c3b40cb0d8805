Partial Class frmIRRedevable
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        MdiParent = My.Forms.MDIDGI
        My.Forms.MDIDGI.Show()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents NBEFCI As System.Windows.Forms.TextBox
    Public WithEvents NBEFCH As System.Windows.Forms.TextBox
    Public WithEvents ltafb1 As System.Windows.Forms.TextBox
    Public WithEvents cpafr As System.Windows.Forms.TextBox
    Public WithEvents ltafr1 As System.Windows.Forms.TextBox
    Public WithEvents ctafb As System.Windows.Forms.TextBox
    Public WithEvents niaf As System.Windows.Forms.TextBox
    Public WithEvents DateAFT As System.Windows.Forms.TextBox
    Public WithEvents AnneeAFT As System.Windows.Forms.TextBox
    Public WithEvents ccodir As System.Windows.Forms.TextBox
    Public WithEvents ccodep As System.Windows.Forms.TextBox
    Public WithEvents NTCD1 As System.Windows.Forms.TextBox
    Public WithEvents LICIA4 As System.Windows.Forms.TextBox
    Public WithEvents LICIA3 As System.Windows.Forms.TextBox
    Public WithEvents LSSA As System.Windows.Forms.TextBox
    Public WithEvents LSCD As System.Windows.Forms.TextBox
    Public WithEvents LDSAJ2 As System.Windows.Forms.TextBox
    Public WithEvents LDSAJ1 As System.Windows.Forms.TextBox
    Public WithEvents zgl1av As System.Windows.Forms.TextBox
    Public WithEvents zgl2av As System.Windows.Forms.TextBox
    Public WithEvents LTDAP As System.Windows.Forms.TextBox
    Public WithEvents LTDABP As System.Windows.Forms.TextBox
    Public WithEvents CIDEC As System.Windows.Forms.TextBox
    Public WithEvents NBEFCF As System.Windows.Forms.TextBox
    Public WithEvents NBEFCG As System.Windows.Forms.TextBox
    Public WithEvents NBEFCJ As System.Windows.Forms.TextBox
    Public WithEvents NBEFCN As System.Windows.Forms.TextBox
    Public WithEvents NBEFCR As System.Windows.Forms.TextBox
    Public WithEvents NBIRPZ As System.Windows.Forms.TextBox
    Public WithEvents CODEF As System.Windows.Forms.TextBox
    Public WithEvents DNEFH1 As System.Windows.Forms.TextBox
    Public WithEvents txtDateEdition As System.Windows.Forms.TextBox
    Public WithEvents LSSEMI As System.Windows.Forms.TextBox
    Public WithEvents DNCOAN As System.Windows.Forms.TextBox
    Public WithEvents NDCOKD As System.Windows.Forms.TextBox
    Public WithEvents ZGXYZ As System.Windows.Forms.TextBox
    Public WithEvents MOIRC1 As System.Windows.Forms.TextBox
    Public WithEvents MBSGC As System.Windows.Forms.TextBox
    Public WithEvents MOIRC2 As System.Windows.Forms.TextBox
    Public WithEvents MNSGAN As System.Windows.Forms.TextBox
    Public WithEvents MOIRC3 As System.Windows.Forms.TextBox
    Public WithEvents MNSGNG As System.Windows.Forms.TextBox
    Public WithEvents MOIRC4 As System.Windows.Forms.TextBox
    Public WithEvents MNIRAC As System.Windows.Forms.TextBox
    Public WithEvents MOIRC5 As System.Windows.Forms.TextBox
    Public WithEvents CIDAOR As System.Windows.Forms.TextBox
    Public WithEvents LCCOT As System.Windows.Forms.TextBox
    Public WithEvents LNCOC As System.Windows.Forms.TextBox
    Public WithEvents LNCOS2 As System.Windows.Forms.TextBox
    Public WithEvents LTAFP As System.Windows.Forms.TextBox
    Public WithEvents LTEVH2 As System.Windows.Forms.TextBox
    Public WithEvents LTDEAF As System.Windows.Forms.TextBox
    Public WithEvents LTDACT As System.Windows.Forms.TextBox
    Public WithEvents NUDOTR As System.Windows.Forms.TextBox
    Public WithEvents CEIRN As System.Windows.Forms.TextBox
    Public WithEvents DPDI4H As System.Windows.Forms.TextBox
    Public WithEvents DPDIMH As System.Windows.Forms.TextBox
    Public WithEvents DPDIJH As System.Windows.Forms.TextBox
    Public WithEvents MNCLBB As System.Windows.Forms.TextBox
    Public WithEvents MOIRCB As System.Windows.Forms.TextBox
    Public WithEvents MNCLBA As System.Windows.Forms.TextBox
    Public WithEvents MOIRCA As System.Windows.Forms.TextBox
    Public WithEvents MNRBPE As System.Windows.Forms.TextBox
    Public WithEvents MNRBTC As System.Windows.Forms.TextBox
    Public WithEvents MNRBAF As System.Windows.Forms.TextBox
    Public WithEvents COCOB As System.Windows.Forms.TextBox
    Public WithEvents COCOG As System.Windows.Forms.TextBox
    Public WithEvents NCCOB As System.Windows.Forms.TextBox
    Public WithEvents NCCOK As System.Windows.Forms.TextBox
    Public WithEvents LNCOBQ As System.Windows.Forms.TextBox
    Public WithEvents NDEPKD As System.Windows.Forms.TextBox
    Public WithEvents CCEPEC As System.Windows.Forms.TextBox
    Public WithEvents NDEPD As System.Windows.Forms.TextBox
    Public WithEvents CICOIM As System.Windows.Forms.TextBox
    Public WithEvents DPDIJE As System.Windows.Forms.TextBox
    Public WithEvents DPDIME As System.Windows.Forms.TextBox
    Public WithEvents DPDI4E As System.Windows.Forms.TextBox
    Public WithEvents MOIRC8 As System.Windows.Forms.TextBox
    Public WithEvents MNRDNG As System.Windows.Forms.TextBox
    Public WithEvents MOIRC7 As System.Windows.Forms.TextBox
End Class
