Option Strict Off
Option Explicit On

Partial Class frmCommuneAgregatTP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The debugger steps over this constructor and Dispose rather than stopping inside them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Setting MdiParent makes this form a child window of MDIDGI. Windows Forms throws
        ' ArgumentException here if MDIDGI is not an MDI container, so it must be one before any
        ' instance is created.
        Me.MdiParent = MDIDGI
        ' The parent is shown so the child has a visible window to appear in. Calling Show on an
        ' already visible form has no further effect, so creating several of these forms is fine.
        MDIDGI.Show()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, not during finalization. Managed
        ' objects are released only in that case.
        If Disposing Then
            ' components stays Nothing when the designer created nothing that needs the container,
            ' so it has to be checked first.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base class is always called, even when Disposing is False, so the form's window
        ' handle and child controls are still released.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' These fields are Public WithEvents, so other code can fill the fields directly and attach
    ''' handlers with Handles clauses.
    ''' </summary>
    Public WithEvents mntp19 As System.Windows.Forms.TextBox
    Public WithEvents mocnlt As System.Windows.Forms.TextBox
    Public WithEvents mocnle As System.Windows.Forms.TextBox
    Public WithEvents mocnlg As System.Windows.Forms.TextBox
    Public WithEvents mocnls As System.Windows.Forms.TextBox
    Public WithEvents mnchli As System.Windows.Forms.TextBox
    Public WithEvents mochlm As System.Windows.Forms.TextBox
    Public WithEvents mocule As System.Windows.Forms.TextBox
    Public WithEvents morglf As System.Windows.Forms.TextBox
    Public WithEvents vbetfr As System.Windows.Forms.TextBox
    Public WithEvents mnbsif As System.Windows.Forms.TextBox
    Public WithEvents morgif As System.Windows.Forms.TextBox
    Public WithEvents mnbsge As System.Windows.Forms.TextBox
    Public WithEvents mocuge As System.Windows.Forms.TextBox
    Public WithEvents moetra As System.Windows.Forms.TextBox
    Public WithEvents moetrc As System.Windows.Forms.TextBox
    Public WithEvents vbetf As System.Windows.Forms.TextBox
    Public WithEvents mnbsci As System.Windows.Forms.TextBox
    Public WithEvents motpcd As System.Windows.Forms.TextBox
    Public WithEvents nbchdf As System.Windows.Forms.TextBox
    Public WithEvents mochcm As System.Windows.Forms.TextBox
    Public WithEvents mnbscm As System.Windows.Forms.TextBox
    Public WithEvents mnchci As System.Windows.Forms.TextBox
    Public WithEvents mocncs As System.Windows.Forms.TextBox
    Public WithEvents mocncg As System.Windows.Forms.TextBox
    Public WithEvents mocnce As System.Windows.Forms.TextBox
    Public WithEvents mocnct As System.Windows.Forms.TextBox
    Public WithEvents mobssy As System.Windows.Forms.TextBox
    Public WithEvents mnbsgp As System.Windows.Forms.TextBox
    Public WithEvents mnbsts As System.Windows.Forms.TextBox
    Public WithEvents mnbsco As System.Windows.Forms.TextBox
    Public WithEvents _Label1_18 As System.Windows.Forms.Label
    Public WithEvents _Label1_77 As System.Windows.Forms.Label
    Public WithEvents _Label1_76 As System.Windows.Forms.Label
    Public WithEvents _Label1_59 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_79 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label1_67 As System.Windows.Forms.Label
    Public WithEvents _Label1_61 As System.Windows.Forms.Label
    Public WithEvents _Label1_78 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _Label1_64 As System.Windows.Forms.Label
    Public WithEvents _Label1_63 As System.Windows.Forms.Label
    Public WithEvents _Label1_60 As System.Windows.Forms.Label
    Public WithEvents _Label1_58 As System.Windows.Forms.Label
    Public WithEvents _Label1_56 As System.Windows.Forms.Label
    Public WithEvents _Label1_84 As System.Windows.Forms.Label
    Public WithEvents _Label1_57 As System.Windows.Forms.Label
    Public WithEvents _Label1_83 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label1_80 As System.Windows.Forms.Label
    Public WithEvents _Label1_62 As System.Windows.Forms.Label
    Public WithEvents _Surface_10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Label1_53 As System.Windows.Forms.Label
    Public WithEvents _Surface_11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents frmGenCFE As System.Windows.Forms.Panel
    Public WithEvents mocnoe As System.Windows.Forms.TextBox
    Public WithEvents morgoe As System.Windows.Forms.TextBox
    Public WithEvents mocnfp As System.Windows.Forms.TextBox
    Public WithEvents mocufp As System.Windows.Forms.TextBox
    Public WithEvents modpg2 As System.Windows.Forms.TextBox
    Public WithEvents modph1 As System.Windows.Forms.TextBox
    Public WithEvents modpf2 As System.Windows.Forms.TextBox
    Public WithEvents modpf1 As System.Windows.Forms.TextBox
    Public WithEvents modpe1 As System.Windows.Forms.TextBox
    Public WithEvents modpd2 As System.Windows.Forms.TextBox
    Public WithEvents modpd1 As System.Windows.Forms.TextBox
    Public WithEvents mocug2 As System.Windows.Forms.TextBox
    Public WithEvents mocuh1 As System.Windows.Forms.TextBox
    Public WithEvents mocute As System.Windows.Forms.TextBox
    Public WithEvents mocuf2 As System.Windows.Forms.TextBox
    Public WithEvents mocuf1 As System.Windows.Forms.TextBox
    Public WithEvents mocue1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Field initializers run after MyBase.New and before the rest of the constructor, so this is
    ''' False in every new instance.
    ''' </summary>
    Dim redimFait As Boolean = False

End Class
