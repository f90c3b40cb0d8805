Partial Class frmCotisIFERH
    Inherits System.Windows.Forms.Form

#Region "Code généré par le Concepteur Windows Form "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.MdiParent = MDIDGI
        MDIDGI.Show()
    End Sub

    'Form remplace la méthode dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents mntpsj9 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj8 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj7 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj27 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj26 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj25 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj27_ As System.Windows.Forms.TextBox
    Public WithEvents mntpsj26_ As System.Windows.Forms.TextBox
    Public WithEvents mntpsj25_ As System.Windows.Forms.TextBox
    Public WithEvents mntpsj15 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj14 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj13 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj21 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj20 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj19 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj12_ As System.Windows.Forms.TextBox
    Public WithEvents mntpsj11_ As System.Windows.Forms.TextBox
    Public WithEvents mntpsj10_ As System.Windows.Forms.TextBox
    Public WithEvents mntpsj6 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj5 As System.Windows.Forms.TextBox
    Public WithEvents mntpsj4 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr9 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr8 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr7 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr27 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr26 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr25 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr27_ As System.Windows.Forms.TextBox
    Public WithEvents qutpsr26_ As System.Windows.Forms.TextBox
    Public WithEvents qutpsr25_ As System.Windows.Forms.TextBox
    Public WithEvents qutpsr15 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr14 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr13 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr21 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr20 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr19 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr12_ As System.Windows.Forms.TextBox
    Public WithEvents qutpsr11_ As System.Windows.Forms.TextBox
    Public WithEvents qutpsr10_ As System.Windows.Forms.TextBox
    Public WithEvents qutpsr6 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr5 As System.Windows.Forms.TextBox
    Public WithEvents qutpsr4 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr9 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr8 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr7 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr27 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr26 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr25 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr27_ As System.Windows.Forms.TextBox
    Public WithEvents qurpsr26_ As System.Windows.Forms.TextBox
    Public WithEvents qurpsr25_ As System.Windows.Forms.TextBox
    Public WithEvents qurpsr15 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr14 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr13 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr21 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr20 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr19 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr12_ As System.Windows.Forms.TextBox
    Public WithEvents qurpsr11_ As System.Windows.Forms.TextBox
    Public WithEvents qurpsr10_ As System.Windows.Forms.TextBox
    Public WithEvents qurpsr6 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr5 As System.Windows.Forms.TextBox
    Public WithEvents qurpsr4 As System.Windows.Forms.TextBox
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents _tarif_h_34 As System.Windows.Forms.Label
    Public WithEvents _lbl_droitcommun_lignes_12 As System.Windows.Forms.Label
    Public WithEvents _lbl_droitcommun_12 As System.Windows.Forms.Label
    Public WithEvents _lbl_droitcommun_5 As System.Windows.Forms.Label
    Public WithEvents _lbl_droitcommun_9 As System.Windows.Forms.Label
    Public WithEvents _tarif_h_25 As System.Windows.Forms.Label
    Public WithEvents _lbl_droitcommun_7 As System.Windows.Forms.Label
    Public WithEvents _tarif_h_19 As System.Windows.Forms.Label
    Public WithEvents _tarif_h_16 As System.Windows.Forms.Label
    Public WithEvents _lbl_droitcommun_lignes_9 As System.Windows.Forms.Label
    Public WithEvents _lbl_droitcommun_lignes_7 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
#End Region 
End Class
