Partial Class frmCommuneAgregatTF
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        'Ajout¿ pour la MDI
        Me.MdiParent = MDIDGI
        MDIDGI.Show()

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

    Public WithEvents stotlissageg As System.Windows.Forms.TextBox
    Public WithEvents stotlissageh As System.Windows.Forms.TextBox
    Public WithEvents stotlissageom As System.Windows.Forms.TextBox
    Public WithEvents stotlissagegp As System.Windows.Forms.TextBox
    Public WithEvents stotlissagef As System.Windows.Forms.TextBox
    Public WithEvents Text14 As System.Windows.Forms.TextBox
    Public WithEvents stotlissagec As System.Windows.Forms.TextBox
    Public WithEvents totlissageom As System.Windows.Forms.TextBox
    Public WithEvents stotlissages As System.Windows.Forms.TextBox
    Public WithEvents stotlissagei As System.Windows.Forms.TextBox
    Public WithEvents stotlissaged As System.Windows.Forms.TextBox
    Public WithEvents totlissageh As System.Windows.Forms.TextBox
    Public WithEvents totlissagec As System.Windows.Forms.TextBox
    Public WithEvents totlissages As System.Windows.Forms.TextBox
    Public WithEvents totlissagei As System.Windows.Forms.TextBox
    Public WithEvents totlissaged As System.Windows.Forms.TextBox
    Public WithEvents totlissagegp As System.Windows.Forms.TextBox
    Public WithEvents totlissagef As System.Windows.Forms.TextBox
    Public WithEvents totlissageg As System.Windows.Forms.TextBox
    Public WithEvents totBORE As System.Windows.Forms.TextBox
    Public WithEvents totCORE As System.Windows.Forms.TextBox
    Public WithEvents totbbh As System.Windows.Forms.TextBox
    Public WithEvents totcbh As System.Windows.Forms.TextBox
    Public WithEvents totbbg As System.Windows.Forms.TextBox
    Public WithEvents totcbg As System.Windows.Forms.TextBox
    Public WithEvents totbng As System.Windows.Forms.TextBox
    Public WithEvents totcng As System.Windows.Forms.TextBox
    Public WithEvents totcoteomi As System.Windows.Forms.TextBox
    Public WithEvents toptaxteomi As System.Windows.Forms.TextBox
    Public WithEvents totbntatfpnb As System.Windows.Forms.TextBox
    Public WithEvents totcntatfpnb As System.Windows.Forms.TextBox
    Public WithEvents cmd_UNBati As System.Windows.Forms.Button
    Public WithEvents totcotisun As System.Windows.Forms.TextBox
    Public WithEvents totBBF As System.Windows.Forms.TextBox
    Public WithEvents totCBF As System.Windows.Forms.TextBox
    Public WithEvents totBNF As System.Windows.Forms.TextBox
    Public WithEvents totCNF As System.Windows.Forms.TextBox
    Public WithEvents ccpper As System.Windows.Forms.TextBox
    Public WithEvents totDFCAAA As System.Windows.Forms.TextBox
    Public WithEvents totCNCAAA As System.Windows.Forms.TextBox
    Public WithEvents totCNCA As System.Windows.Forms.TextBox
    Public WithEvents totBNCAAA As System.Windows.Forms.TextBox
    Public WithEvents totBNCA As System.Windows.Forms.TextBox
    Public WithEvents totCORD As System.Windows.Forms.TextBox
    Public WithEvents totBORD As System.Windows.Forms.TextBox
    Public WithEvents totCORC As System.Windows.Forms.TextBox
    Public WithEvents totBORC As System.Windows.Forms.TextBox
    Public WithEvents totCORB As System.Windows.Forms.TextBox
    Public WithEvents totBORB As System.Windows.Forms.TextBox
    Public WithEvents totCOP As System.Windows.Forms.TextBox
    Public WithEvents totBOP As System.Windows.Forms.TextBox
    Public WithEvents totCORA As System.Windows.Forms.TextBox
    Public WithEvents totBORA As System.Windows.Forms.TextBox
    Public WithEvents totcntsegp As System.Windows.Forms.TextBox
    Public WithEvents totnbtsegp As System.Windows.Forms.TextBox
    Public WithEvents totCNE As System.Windows.Forms.TextBox
    Public WithEvents totBNE As System.Windows.Forms.TextBox
    Public WithEvents totCND As System.Windows.Forms.TextBox
    Public WithEvents totBND As System.Windows.Forms.TextBox
    Public WithEvents totCNI As System.Windows.Forms.TextBox
    Public WithEvents totBNI As System.Windows.Forms.TextBox
    Public WithEvents totCNS As System.Windows.Forms.TextBox
    Public WithEvents totBNS As System.Windows.Forms.TextBox
    Public WithEvents totCNC As System.Windows.Forms.TextBox
    Public WithEvents totBNC As System.Windows.Forms.TextBox
    Public WithEvents totcbtsegp As System.Windows.Forms.TextBox
    Public WithEvents totbbtsegp As System.Windows.Forms.TextBox
    Public WithEvents totCBE As System.Windows.Forms.TextBox
    Public WithEvents totBBE As System.Windows.Forms.TextBox
    Public WithEvents totCBD As System.Windows.Forms.TextBox
    Public WithEvents totBBD As System.Windows.Forms.TextBox
    Public WithEvents totCBI As System.Windows.Forms.TextBox
    Public WithEvents totBBI As System.Windows.Forms.TextBox
    Public WithEvents totCBS As System.Windows.Forms.TextBox
    Public WithEvents totBBS As System.Windows.Forms.TextBox
    Public WithEvents totCBC As System.Windows.Forms.TextBox
    Public WithEvents totBBC As System.Windows.Forms.TextBox
    Public WithEvents ccocom As System.Windows.Forms.TextBox
    Public WithEvents libcom As System.Windows.Forms.TextBox
    Public WithEvents serierole As System.Windows.Forms.TextBox
    Public WithEvents totbunc As System.Windows.Forms.TextBox
    Public WithEvents totcunbc As System.Windows.Forms.TextBox
End Class
