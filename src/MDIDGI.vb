' Declares members of a Windows Forms partial class with no logic of its own: designer-held
' controls (a tooltip, a context menu and eleven tab pages), public fields for the current
' commune, entity, screen name and record number, Win32 keyboard-state imports and three minute
' constants, all for the class's other parts to use.
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Drawing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MDIDGI
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	'Required by the 'Windows Forms designer'
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents mnuInterneSolmeVan As System.Windows.Forms.ContextMenuStrip
	Friend WithEvents TabEntiteProp As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteParc As System.Windows.Forms.TabPage
	Friend WithEvents TabEntitePDL As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteBati As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteVoie As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteTFRedevable As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteTHRedevable As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteTPContribuable As System.Windows.Forms.TabPage
	Friend WithEvents TabEntitePUBRedevable As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteIRRedevable As System.Windows.Forms.TabPage
	Friend WithEvents TabEntiteTEST As System.Windows.Forms.TabPage
#End Region

	'---------------------------------
	'SQL _ SQL _ SQL _ SQL _ Variables
	'---------------------------------

	Public DernCommune As String

	Public entite As ctlEntite
	Public entiteNumEnreg As Integer


	'Stockage du recent nom d'écran (lstNomEcran de la navigation)
	Public curNomEcran As String
	'Stockage du numero d'enregistrement dans l'ecran
	Public curNumEnr As Integer

	Const kNumlock As Short = &H90 'Touche Verrouillage numérique

	''' <summary>
	''' The low-order bit of the returned Short is the key's toggle state, so with kNumlock,
	''' GetKeyState(kNumlock) And 1 is 1 when Num Lock is on.
	''' </summary>
	Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short
	''' <summary>
	''' Takes a 256-byte array indexed by virtual-key code and replaces the calling thread's key
	''' states with it.
	''' </summary>
	Private Declare Function SetKeyboardState Lib "user32" (ByVal lpKeyState() As Byte) As Integer

	Const NB_MINUTES_COLLECTIVITE As Short = 15
	Const NB_MINUTES_SERVICE_CAD_TF_TH_TP As Short = 59
	Const NB_MINUTES_SERVICE_IR_PUB As Short = 15

End Class
