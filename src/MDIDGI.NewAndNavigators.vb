' Declares the MDI parent form's constructor, its disposal, and the public fields that hold its
' menus, buttons, panels, labels and ctlEntite controls, plus the shared clsNavigateur instance.
' The constructor runs the base Form setup before InitializeComponent, so the form is ready when
' the fields are filled. Each control field is declared WithEvents, so any handler bound to it
' with a Handles clause follows whatever object is assigned to that field. Option Strict Off
' allows late binding and implicit narrowing conversions throughout the class.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIDGI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters: MyBase.New must complete before InitializeComponent. Otherwise the
    ''' designer code would be building controls on a form that is not yet constructed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A Disposing value of True means explicit disposal, so the managed components container is
    ''' released. False skips that step. The Nothing check covers a form whose container was never
    ''' created, and the base call always runs last.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Déclaration d'une instance de clsNavigateur
    Public Navigateur As New clsNavigateur
    ''' <summary>
    ''' Each menu item is a WithEvents field. Assigning a different item rebinds any Handles clauses
    ''' to it, and assigning Nothing detaches them.
    ''' </summary>
    Public WithEvents mnuApropos As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuService As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuVille As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuColloc As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuDepart As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRegion As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This field is a ContextMenuStrip, unlike its ToolStripMenuItem neighbours. It is a separate
    ''' popup menu rather than an entry of MainMenu1.
    ''' </summary>
    Public WithEvents mnuInterneDGFiP As System.Windows.Forms.ContextMenuStrip
    Public WithEvents mnu6034 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu6035 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu60346035 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents lblInfo As System.Windows.Forms.Label
    ''' <summary>
    ''' Picture5 and pctHisto are Panel containers despite their picture-style names.
    ''' </summary>
    Public WithEvents Picture5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each underscore-and-index name is a separate Button field, not an element of a control
    ''' array. Code that iterates over them must therefore name each field.
    ''' </summary>
    Public WithEvents _cmdRechPlus_3 As System.Windows.Forms.Button
    Public WithEvents _CommandBar_5 As System.Windows.Forms.Button
    Public WithEvents _CommandBar_3 As System.Windows.Forms.Button
    Public WithEvents _cmdRechPlus_2 As System.Windows.Forms.Button
    Public WithEvents _cmdRechPlus_1 As System.Windows.Forms.Button
    Public WithEvents cmdRechSuiv As System.Windows.Forms.Button
    Public WithEvents cmdRechPrec As System.Windows.Forms.Button
    Public WithEvents _cmdRechPlus_0 As System.Windows.Forms.Button
    Public WithEvents _CommandBar_2 As System.Windows.Forms.Button
    Public WithEvents lblRech As System.Windows.Forms.Label
    Public WithEvents pctHisto As System.Windows.Forms.Panel
    ''' <summary>
    ''' Every ctlEntite field holds its own instance. Its events reach only the handlers bound to
    ''' that field through Handles.
    ''' </summary>
    Public WithEvents entitePEV As ctlEntite
    Public WithEvents entiteTFCommuneAgregat As ctlEntite
    Public WithEvents entiteIRPage7 As ctlEntite
    Public WithEvents entiteIRPage6 As ctlEntite
    Public WithEvents entiteTFCommune As ctlEntite
    Public WithEvents entiteTFBati As ctlEntite
    Public WithEvents entiteTFNonbati As ctlEntite
    Public WithEvents entiteTFRedevable As ctlEntite
    Public WithEvents entiteVoie As ctlEntite
    Public WithEvents entiteLot As ctlEntite
    Public WithEvents entitePDL As ctlEntite
    Public WithEvents entiteProp As ctlEntite
    Public WithEvents entiteDep As ctlEntite
    Public WithEvents entiteDNH As ctlEntite
    Public WithEvents entiteDHA As ctlEntite
    Public WithEvents entiteImpPEV As ctlEntite
    Public WithEvents entiteExoPEV As ctlEntite
    Public WithEvents entiteBati As ctlEntite
    Public WithEvents entiteImpSUF As ctlEntite
    Public WithEvents entiteParc As ctlEntite
    Public WithEvents entiteTHCommune As ctlEntite
    Public WithEvents entiteTHDetail As ctlEntite
    Public WithEvents entiteTHRedevable As ctlEntite
    Public WithEvents entiteTPContribuable As ctlEntite
    Public WithEvents entiteTPCommune As ctlEntite
    Public WithEvents entiteTPCotis As ctlEntite
    Public WithEvents entiteTPBases As ctlEntite
    Public WithEvents entitePUBRedevable As ctlEntite
    Public WithEvents entiteIRRedevable As ctlEntite
    Public WithEvents entiteIRPage2 As ctlEntite
    Public WithEvents entiteIRPage3 As ctlEntite
    Public WithEvents entiteIRPage4 As ctlEntite
    Public WithEvents entiteTHCommuneAgregat As ctlEntite
    Public WithEvents entiteTHoccupants As ctlEntite
    Public WithEvents entiteTPCommuneAgregat As ctlEntite
    Public WithEvents entiteTHDetailTHLV As ctlEntite
    Public WithEvents entiteIRPage9 As ctlEntite
    Public WithEvents entiteIRPage8 As ctlEntite
    Public WithEvents entiteIRPage1 As ctlEntite
    Public WithEvents entiteIRPage5 As ctlEntite
    Public WithEvents entiteExoSUF As ctlEntite
    Public WithEvents entiteSUF As ctlEntite
    Public WithEvents entiteTHAbattements As ctlEntite
    Public WithEvents entiteTPCotisIFER As ctlEntite
    Public WithEvents entiteTPCotisIFERH As ctlEntite
    Public WithEvents entiteTHAbattementsReforme As ctlEntite

End Class
