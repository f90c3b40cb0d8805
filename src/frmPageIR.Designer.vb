<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPageIR
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = MDIDGI
		MDIDGI.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents PageSuivante As System.Windows.Forms.Button
	Public WithEvents L1C1 As System.Windows.Forms.TextBox
	Public WithEvents L1C2 As System.Windows.Forms.TextBox
	Public WithEvents L1C3 As System.Windows.Forms.TextBox
	Public WithEvents L1C4 As System.Windows.Forms.TextBox
	Public WithEvents L1C5 As System.Windows.Forms.TextBox
	Public WithEvents L2C1 As System.Windows.Forms.TextBox
	Public WithEvents L2C2 As System.Windows.Forms.TextBox
	Public WithEvents L2C3 As System.Windows.Forms.TextBox
	Public WithEvents L2C4 As System.Windows.Forms.TextBox
	Public WithEvents L2C5 As System.Windows.Forms.TextBox
	Public WithEvents L3C1 As System.Windows.Forms.TextBox
	Public WithEvents L3C2 As System.Windows.Forms.TextBox
	Public WithEvents L3C3 As System.Windows.Forms.TextBox
	Public WithEvents L3C4 As System.Windows.Forms.TextBox
	Public WithEvents L3C5 As System.Windows.Forms.TextBox
	Public WithEvents L4C1 As System.Windows.Forms.TextBox
	Public WithEvents L4C2 As System.Windows.Forms.TextBox
	Public WithEvents L4C3 As System.Windows.Forms.TextBox
	Public WithEvents L4C4 As System.Windows.Forms.TextBox
	Public WithEvents L4C5 As System.Windows.Forms.TextBox
	Public WithEvents L5C1 As System.Windows.Forms.TextBox
	Public WithEvents L5C2 As System.Windows.Forms.TextBox
	Public WithEvents L5C3 As System.Windows.Forms.TextBox
	Public WithEvents L5C4 As System.Windows.Forms.TextBox
	Public WithEvents L5C5 As System.Windows.Forms.TextBox
	Public WithEvents L6C1 As System.Windows.Forms.TextBox
	Public WithEvents L6C2 As System.Windows.Forms.TextBox
	Public WithEvents L6C3 As System.Windows.Forms.TextBox
	Public WithEvents L6C4 As System.Windows.Forms.TextBox
	Public WithEvents L6C5 As System.Windows.Forms.TextBox
	Public WithEvents L7C1 As System.Windows.Forms.TextBox
	Public WithEvents L7C2 As System.Windows.Forms.TextBox
	Public WithEvents L7C3 As System.Windows.Forms.TextBox
	Public WithEvents L7C4 As System.Windows.Forms.TextBox
	Public WithEvents L7C5 As System.Windows.Forms.TextBox
	Public WithEvents L8C1 As System.Windows.Forms.TextBox
	Public WithEvents L8C2 As System.Windows.Forms.TextBox
	Public WithEvents L8C3 As System.Windows.Forms.TextBox
	Public WithEvents L8C4 As System.Windows.Forms.TextBox
	Public WithEvents L8C5 As System.Windows.Forms.TextBox
	Public WithEvents L9C1 As System.Windows.Forms.TextBox
	Public WithEvents L9C2 As System.Windows.Forms.TextBox
	Public WithEvents L9C3 As System.Windows.Forms.TextBox
	Public WithEvents L9C4 As System.Windows.Forms.TextBox
	Public WithEvents L9C5 As System.Windows.Forms.TextBox
	Public WithEvents L10C1 As System.Windows.Forms.TextBox
	Public WithEvents L10C2 As System.Windows.Forms.TextBox
	Public WithEvents L10C3 As System.Windows.Forms.TextBox
	Public WithEvents L10C4 As System.Windows.Forms.TextBox
	Public WithEvents L10C5 As System.Windows.Forms.TextBox
	Public WithEvents L11C1 As System.Windows.Forms.TextBox
	Public WithEvents L11C2 As System.Windows.Forms.TextBox
	Public WithEvents L11C3 As System.Windows.Forms.TextBox
	Public WithEvents L11C4 As System.Windows.Forms.TextBox
	Public WithEvents L11C5 As System.Windows.Forms.TextBox
	Public WithEvents L12C1 As System.Windows.Forms.TextBox
	Public WithEvents L12C2 As System.Windows.Forms.TextBox
	Public WithEvents L12C3 As System.Windows.Forms.TextBox
	Public WithEvents L12C4 As System.Windows.Forms.TextBox
	Public WithEvents L12C5 As System.Windows.Forms.TextBox
	Public WithEvents L13C1 As System.Windows.Forms.TextBox
	Public WithEvents L13C2 As System.Windows.Forms.TextBox
	Public WithEvents L13C3 As System.Windows.Forms.TextBox
	Public WithEvents L13C4 As System.Windows.Forms.TextBox
	Public WithEvents L13C5 As System.Windows.Forms.TextBox
	Public WithEvents L14C1 As System.Windows.Forms.TextBox
	Public WithEvents L14C2 As System.Windows.Forms.TextBox
	Public WithEvents L14C3 As System.Windows.Forms.TextBox
	Public WithEvents L14C4 As System.Windows.Forms.TextBox
	Public WithEvents L14C5 As System.Windows.Forms.TextBox
	Public WithEvents L15C1 As System.Windows.Forms.TextBox
	Public WithEvents L15C2 As System.Windows.Forms.TextBox
	Public WithEvents L15C3 As System.Windows.Forms.TextBox
	Public WithEvents L15C4 As System.Windows.Forms.TextBox
	Public WithEvents L15C5 As System.Windows.Forms.TextBox
	Public WithEvents L16C1 As System.Windows.Forms.TextBox
	Public WithEvents L16C2 As System.Windows.Forms.TextBox
	Public WithEvents L16C3 As System.Windows.Forms.TextBox
	Public WithEvents L16C4 As System.Windows.Forms.TextBox
	Public WithEvents L16C5 As System.Windows.Forms.TextBox
	Public WithEvents L17C1 As System.Windows.Forms.TextBox
	Public WithEvents L17C2 As System.Windows.Forms.TextBox
	Public WithEvents L17C3 As System.Windows.Forms.TextBox
	Public WithEvents L17C4 As System.Windows.Forms.TextBox
	Public WithEvents L17C5 As System.Windows.Forms.TextBox
	Public WithEvents L18C1 As System.Windows.Forms.TextBox
	Public WithEvents L18C2 As System.Windows.Forms.TextBox
	Public WithEvents L18C3 As System.Windows.Forms.TextBox
	Public WithEvents L18C4 As System.Windows.Forms.TextBox
	Public WithEvents L18C5 As System.Windows.Forms.TextBox
	Public WithEvents L19C1 As System.Windows.Forms.TextBox
	Public WithEvents L19C2 As System.Windows.Forms.TextBox
	Public WithEvents L19C3 As System.Windows.Forms.TextBox
	Public WithEvents L19C4 As System.Windows.Forms.TextBox
	Public WithEvents L19C5 As System.Windows.Forms.TextBox
	Public WithEvents L20C1 As System.Windows.Forms.TextBox
	Public WithEvents L20C2 As System.Windows.Forms.TextBox
	Public WithEvents L20C3 As System.Windows.Forms.TextBox
	Public WithEvents L20C4 As System.Windows.Forms.TextBox
	Public WithEvents L20C5 As System.Windows.Forms.TextBox
	Public WithEvents L21C1 As System.Windows.Forms.TextBox
	Public WithEvents L21C2 As System.Windows.Forms.TextBox
	Public WithEvents L21C3 As System.Windows.Forms.TextBox
	Public WithEvents L21C4 As System.Windows.Forms.TextBox
	Public WithEvents L21C5 As System.Windows.Forms.TextBox
	Public WithEvents L22C1 As System.Windows.Forms.TextBox
	Public WithEvents L22C2 As System.Windows.Forms.TextBox
	Public WithEvents L22C3 As System.Windows.Forms.TextBox
	Public WithEvents L22C4 As System.Windows.Forms.TextBox
	Public WithEvents L22C5 As System.Windows.Forms.TextBox
	Public WithEvents L23C1 As System.Windows.Forms.TextBox
	Public WithEvents L23C2 As System.Windows.Forms.TextBox
	Public WithEvents L23C3 As System.Windows.Forms.TextBox
	Public WithEvents L23C4 As System.Windows.Forms.TextBox
	Public WithEvents L23C5 As System.Windows.Forms.TextBox
	Public WithEvents L24C1 As System.Windows.Forms.TextBox
	Public WithEvents L24C2 As System.Windows.Forms.TextBox
	Public WithEvents L24C3 As System.Windows.Forms.TextBox
	Public WithEvents L24C4 As System.Windows.Forms.TextBox
	Public WithEvents L24C5 As System.Windows.Forms.TextBox
	Public WithEvents L25C1 As System.Windows.Forms.TextBox
	Public WithEvents L25C2 As System.Windows.Forms.TextBox
	Public WithEvents L25C3 As System.Windows.Forms.TextBox
	Public WithEvents L25C4 As System.Windows.Forms.TextBox
	Public WithEvents L25C5 As System.Windows.Forms.TextBox
	Public WithEvents L26C1 As System.Windows.Forms.TextBox
	Public WithEvents L26C2 As System.Windows.Forms.TextBox
	Public WithEvents L26C3 As System.Windows.Forms.TextBox
	Public WithEvents L26C4 As System.Windows.Forms.TextBox
	Public WithEvents L26C5 As System.Windows.Forms.TextBox
	Public WithEvents L27C1 As System.Windows.Forms.TextBox
	Public WithEvents L27C2 As System.Windows.Forms.TextBox
	Public WithEvents L27C3 As System.Windows.Forms.TextBox
	Public WithEvents L27C4 As System.Windows.Forms.TextBox
	Public WithEvents L27C5 As System.Windows.Forms.TextBox
	Public WithEvents L28C1 As System.Windows.Forms.TextBox
	Public WithEvents L28C2 As System.Windows.Forms.TextBox
	Public WithEvents L28C3 As System.Windows.Forms.TextBox
	Public WithEvents L28C4 As System.Windows.Forms.TextBox
	Public WithEvents L28C5 As System.Windows.Forms.TextBox
	Public WithEvents L29C1 As System.Windows.Forms.TextBox
	Public WithEvents L29C2 As System.Windows.Forms.TextBox
	Public WithEvents L29C3 As System.Windows.Forms.TextBox
	Public WithEvents L29C4 As System.Windows.Forms.TextBox
	Public WithEvents L29C5 As System.Windows.Forms.TextBox
	Public WithEvents L30C1 As System.Windows.Forms.TextBox
	Public WithEvents L30C2 As System.Windows.Forms.TextBox
	Public WithEvents L30C3 As System.Windows.Forms.TextBox
	Public WithEvents L30C4 As System.Windows.Forms.TextBox
	Public WithEvents L30C5 As System.Windows.Forms.TextBox
	Public WithEvents L31C1 As System.Windows.Forms.TextBox
	Public WithEvents L31C2 As System.Windows.Forms.TextBox
	Public WithEvents L31C3 As System.Windows.Forms.TextBox
	Public WithEvents L31C4 As System.Windows.Forms.TextBox
	Public WithEvents L31C5 As System.Windows.Forms.TextBox
	Public WithEvents L32C1 As System.Windows.Forms.TextBox
	Public WithEvents L32C2 As System.Windows.Forms.TextBox
	Public WithEvents L32C3 As System.Windows.Forms.TextBox
	Public WithEvents L32C4 As System.Windows.Forms.TextBox
	Public WithEvents L32C5 As System.Windows.Forms.TextBox
	Public WithEvents L33C1 As System.Windows.Forms.TextBox
	Public WithEvents L33C2 As System.Windows.Forms.TextBox
	Public WithEvents L33C3 As System.Windows.Forms.TextBox
	Public WithEvents L33C4 As System.Windows.Forms.TextBox
	Public WithEvents L33C5 As System.Windows.Forms.TextBox
	Public WithEvents L34C1 As System.Windows.Forms.TextBox
	Public WithEvents L34C2 As System.Windows.Forms.TextBox
	Public WithEvents L34C3 As System.Windows.Forms.TextBox
	Public WithEvents L34C4 As System.Windows.Forms.TextBox
	Public WithEvents L34C5 As System.Windows.Forms.TextBox
	Public WithEvents L35C1 As System.Windows.Forms.TextBox
	Public WithEvents L35C2 As System.Windows.Forms.TextBox
	Public WithEvents L35C3 As System.Windows.Forms.TextBox
	Public WithEvents L35C4 As System.Windows.Forms.TextBox
	Public WithEvents L35C5 As System.Windows.Forms.TextBox
	Public WithEvents L36C1 As System.Windows.Forms.TextBox
	Public WithEvents L36C2 As System.Windows.Forms.TextBox
	Public WithEvents L36C3 As System.Windows.Forms.TextBox
	Public WithEvents L36C4 As System.Windows.Forms.TextBox
	Public WithEvents L36C5 As System.Windows.Forms.TextBox
	Public WithEvents L37C1 As System.Windows.Forms.TextBox
	Public WithEvents L37C2 As System.Windows.Forms.TextBox
	Public WithEvents L37C3 As System.Windows.Forms.TextBox
	Public WithEvents L37C4 As System.Windows.Forms.TextBox
	Public WithEvents L37C5 As System.Windows.Forms.TextBox
	Public WithEvents L38C1 As System.Windows.Forms.TextBox
	Public WithEvents L38C2 As System.Windows.Forms.TextBox
	Public WithEvents L38C3 As System.Windows.Forms.TextBox
	Public WithEvents L38C4 As System.Windows.Forms.TextBox
	Public WithEvents L38C5 As System.Windows.Forms.TextBox
	Public WithEvents L39C1 As System.Windows.Forms.TextBox
	Public WithEvents L39C2 As System.Windows.Forms.TextBox
	Public WithEvents L39C3 As System.Windows.Forms.TextBox
	Public WithEvents L39C4 As System.Windows.Forms.TextBox
	Public WithEvents L39C5 As System.Windows.Forms.TextBox
	Public WithEvents L40C1 As System.Windows.Forms.TextBox
	Public WithEvents L40C2 As System.Windows.Forms.TextBox
	Public WithEvents L40C3 As System.Windows.Forms.TextBox
	Public WithEvents L40C4 As System.Windows.Forms.TextBox
	Public WithEvents L40C5 As System.Windows.Forms.TextBox
	Public WithEvents L41C1 As System.Windows.Forms.TextBox
	Public WithEvents L41C2 As System.Windows.Forms.TextBox
	Public WithEvents L41C3 As System.Windows.Forms.TextBox
	Public WithEvents L41C4 As System.Windows.Forms.TextBox
	Public WithEvents L41C5 As System.Windows.Forms.TextBox
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents Surface As ZalmeTra.RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me.PageSuivante = New System.Windows.Forms.Button
		Me.L1C1 = New System.Windows.Forms.TextBox
		Me.L1C2 = New System.Windows.Forms.TextBox
		Me.L1C3 = New System.Windows.Forms.TextBox
		Me.L1C4 = New System.Windows.Forms.TextBox
		Me.L1C5 = New System.Windows.Forms.TextBox
		Me.L2C1 = New System.Windows.Forms.TextBox
		Me.L2C2 = New System.Windows.Forms.TextBox
		Me.L2C3 = New System.Windows.Forms.TextBox
		Me.L2C4 = New System.Windows.Forms.TextBox
		Me.L2C5 = New System.Windows.Forms.TextBox
		Me.L3C1 = New System.Windows.Forms.TextBox
		Me.L3C2 = New System.Windows.Forms.TextBox
		Me.L3C3 = New System.Windows.Forms.TextBox
		Me.L3C4 = New System.Windows.Forms.TextBox
		Me.L3C5 = New System.Windows.Forms.TextBox
		Me.L4C1 = New System.Windows.Forms.TextBox
		Me.L4C2 = New System.Windows.Forms.TextBox
		Me.L4C3 = New System.Windows.Forms.TextBox
		Me.L4C4 = New System.Windows.Forms.TextBox
		Me.L4C5 = New System.Windows.Forms.TextBox
		Me.L5C1 = New System.Windows.Forms.TextBox
		Me.L5C2 = New System.Windows.Forms.TextBox
		Me.L5C3 = New System.Windows.Forms.TextBox
		Me.L5C4 = New System.Windows.Forms.TextBox
		Me.L5C5 = New System.Windows.Forms.TextBox
		Me.L6C1 = New System.Windows.Forms.TextBox
		Me.L6C2 = New System.Windows.Forms.TextBox
		Me.L6C3 = New System.Windows.Forms.TextBox
		Me.L6C4 = New System.Windows.Forms.TextBox
		Me.L6C5 = New System.Windows.Forms.TextBox
		Me.L7C1 = New System.Windows.Forms.TextBox
		Me.L7C2 = New System.Windows.Forms.TextBox
		Me.L7C3 = New System.Windows.Forms.TextBox
		Me.L7C4 = New System.Windows.Forms.TextBox
		Me.L7C5 = New System.Windows.Forms.TextBox
		Me.L8C1 = New System.Windows.Forms.TextBox
		Me.L8C2 = New System.Windows.Forms.TextBox
		Me.L8C3 = New System.Windows.Forms.TextBox
		Me.L8C4 = New System.Windows.Forms.TextBox
		Me.L8C5 = New System.Windows.Forms.TextBox
		Me.L9C1 = New System.Windows.Forms.TextBox
		Me.L9C2 = New System.Windows.Forms.TextBox
		Me.L9C3 = New System.Windows.Forms.TextBox
		Me.L9C4 = New System.Windows.Forms.TextBox
		Me.L9C5 = New System.Windows.Forms.TextBox
		Me.L10C1 = New System.Windows.Forms.TextBox
		Me.L10C2 = New System.Windows.Forms.TextBox
		Me.L10C3 = New System.Windows.Forms.TextBox
		Me.L10C4 = New System.Windows.Forms.TextBox
		Me.L10C5 = New System.Windows.Forms.TextBox
		Me.L11C1 = New System.Windows.Forms.TextBox
		Me.L11C2 = New System.Windows.Forms.TextBox
		Me.L11C3 = New System.Windows.Forms.TextBox
		Me.L11C4 = New System.Windows.Forms.TextBox
		Me.L11C5 = New System.Windows.Forms.TextBox
		Me.L12C1 = New System.Windows.Forms.TextBox
		Me.L12C2 = New System.Windows.Forms.TextBox
		Me.L12C3 = New System.Windows.Forms.TextBox
		Me.L12C4 = New System.Windows.Forms.TextBox
		Me.L12C5 = New System.Windows.Forms.TextBox
		Me.L13C1 = New System.Windows.Forms.TextBox
		Me.L13C2 = New System.Windows.Forms.TextBox
		Me.L13C3 = New System.Windows.Forms.TextBox
		Me.L13C4 = New System.Windows.Forms.TextBox
		Me.L13C5 = New System.Windows.Forms.TextBox
		Me.L14C1 = New System.Windows.Forms.TextBox
		Me.L14C2 = New System.Windows.Forms.TextBox
		Me.L14C3 = New System.Windows.Forms.TextBox
		Me.L14C4 = New System.Windows.Forms.TextBox
		Me.L14C5 = New System.Windows.Forms.TextBox
		Me.L15C1 = New System.Windows.Forms.TextBox
		Me.L15C2 = New System.Windows.Forms.TextBox
		Me.L15C3 = New System.Windows.Forms.TextBox
		Me.L15C4 = New System.Windows.Forms.TextBox
		Me.L15C5 = New System.Windows.Forms.TextBox
		Me.L16C1 = New System.Windows.Forms.TextBox
		Me.L16C2 = New System.Windows.Forms.TextBox
		Me.L16C3 = New System.Windows.Forms.TextBox
		Me.L16C4 = New System.Windows.Forms.TextBox
		Me.L16C5 = New System.Windows.Forms.TextBox
		Me.L17C1 = New System.Windows.Forms.TextBox
		Me.L17C2 = New System.Windows.Forms.TextBox
		Me.L17C3 = New System.Windows.Forms.TextBox
		Me.L17C4 = New System.Windows.Forms.TextBox
		Me.L17C5 = New System.Windows.Forms.TextBox
		Me.L18C1 = New System.Windows.Forms.TextBox
		Me.L18C2 = New System.Windows.Forms.TextBox
		Me.L18C3 = New System.Windows.Forms.TextBox
		Me.L18C4 = New System.Windows.Forms.TextBox
		Me.L18C5 = New System.Windows.Forms.TextBox
		Me.L19C1 = New System.Windows.Forms.TextBox
		Me.L19C2 = New System.Windows.Forms.TextBox
		Me.L19C3 = New System.Windows.Forms.TextBox
		Me.L19C4 = New System.Windows.Forms.TextBox
		Me.L19C5 = New System.Windows.Forms.TextBox
		Me.L20C1 = New System.Windows.Forms.TextBox
		Me.L20C2 = New System.Windows.Forms.TextBox
		Me.L20C3 = New System.Windows.Forms.TextBox
		Me.L20C4 = New System.Windows.Forms.TextBox
		Me.L20C5 = New System.Windows.Forms.TextBox
		Me.L21C1 = New System.Windows.Forms.TextBox
		Me.L21C2 = New System.Windows.Forms.TextBox
		Me.L21C3 = New System.Windows.Forms.TextBox
		Me.L21C4 = New System.Windows.Forms.TextBox
		Me.L21C5 = New System.Windows.Forms.TextBox
		Me.L22C1 = New System.Windows.Forms.TextBox
		Me.L22C2 = New System.Windows.Forms.TextBox
		Me.L22C3 = New System.Windows.Forms.TextBox
		Me.L22C4 = New System.Windows.Forms.TextBox
		Me.L22C5 = New System.Windows.Forms.TextBox
		Me.L23C1 = New System.Windows.Forms.TextBox
		Me.L23C2 = New System.Windows.Forms.TextBox
		Me.L23C3 = New System.Windows.Forms.TextBox
		Me.L23C4 = New System.Windows.Forms.TextBox
		Me.L23C5 = New System.Windows.Forms.TextBox
		Me.L24C1 = New System.Windows.Forms.TextBox
		Me.L24C2 = New System.Windows.Forms.TextBox
		Me.L24C3 = New System.Windows.Forms.TextBox
		Me.L24C4 = New System.Windows.Forms.TextBox
		Me.L24C5 = New System.Windows.Forms.TextBox
		Me.L25C1 = New System.Windows.Forms.TextBox
		Me.L25C2 = New System.Windows.Forms.TextBox
		Me.L25C3 = New System.Windows.Forms.TextBox
		Me.L25C4 = New System.Windows.Forms.TextBox
		Me.L25C5 = New System.Windows.Forms.TextBox
		Me.L26C1 = New System.Windows.Forms.TextBox
		Me.L26C2 = New System.Windows.Forms.TextBox
		Me.L26C3 = New System.Windows.Forms.TextBox
		Me.L26C4 = New System.Windows.Forms.TextBox
		Me.L26C5 = New System.Windows.Forms.TextBox
		Me.L27C1 = New System.Windows.Forms.TextBox
		Me.L27C2 = New System.Windows.Forms.TextBox
		Me.L27C3 = New System.Windows.Forms.TextBox
		Me.L27C4 = New System.Windows.Forms.TextBox
		Me.L27C5 = New System.Windows.Forms.TextBox
		Me.L28C1 = New System.Windows.Forms.TextBox
		Me.L28C2 = New System.Windows.Forms.TextBox
		Me.L28C3 = New System.Windows.Forms.TextBox
		Me.L28C4 = New System.Windows.Forms.TextBox
		Me.L28C5 = New System.Windows.Forms.TextBox
		Me.L29C1 = New System.Windows.Forms.TextBox
		Me.L29C2 = New System.Windows.Forms.TextBox
		Me.L29C3 = New System.Windows.Forms.TextBox
		Me.L29C4 = New System.Windows.Forms.TextBox
		Me.L29C5 = New System.Windows.Forms.TextBox
		Me.L30C1 = New System.Windows.Forms.TextBox
		Me.L30C2 = New System.Windows.Forms.TextBox
		Me.L30C3 = New System.Windows.Forms.TextBox
		Me.L30C4 = New System.Windows.Forms.TextBox
		Me.L30C5 = New System.Windows.Forms.TextBox
		Me.L31C1 = New System.Windows.Forms.TextBox
		Me.L31C2 = New System.Windows.Forms.TextBox
		Me.L31C3 = New System.Windows.Forms.TextBox
		Me.L31C4 = New System.Windows.Forms.TextBox
		Me.L31C5 = New System.Windows.Forms.TextBox
		Me.L32C1 = New System.Windows.Forms.TextBox
		Me.L32C2 = New System.Windows.Forms.TextBox
		Me.L32C3 = New System.Windows.Forms.TextBox
		Me.L32C4 = New System.Windows.Forms.TextBox
		Me.L32C5 = New System.Windows.Forms.TextBox
		Me.L33C1 = New System.Windows.Forms.TextBox
		Me.L33C2 = New System.Windows.Forms.TextBox
		Me.L33C3 = New System.Windows.Forms.TextBox
		Me.L33C4 = New System.Windows.Forms.TextBox
		Me.L33C5 = New System.Windows.Forms.TextBox
		Me.L34C1 = New System.Windows.Forms.TextBox
		Me.L34C2 = New System.Windows.Forms.TextBox
		Me.L34C3 = New System.Windows.Forms.TextBox
		Me.L34C4 = New System.Windows.Forms.TextBox
		Me.L34C5 = New System.Windows.Forms.TextBox
		Me.L35C1 = New System.Windows.Forms.TextBox
		Me.L35C2 = New System.Windows.Forms.TextBox
		Me.L35C3 = New System.Windows.Forms.TextBox
		Me.L35C4 = New System.Windows.Forms.TextBox
		Me.L35C5 = New System.Windows.Forms.TextBox
		Me.L36C1 = New System.Windows.Forms.TextBox
		Me.L36C2 = New System.Windows.Forms.TextBox
		Me.L36C3 = New System.Windows.Forms.TextBox
		Me.L36C4 = New System.Windows.Forms.TextBox
		Me.L36C5 = New System.Windows.Forms.TextBox
		Me.L37C1 = New System.Windows.Forms.TextBox
		Me.L37C2 = New System.Windows.Forms.TextBox
		Me.L37C3 = New System.Windows.Forms.TextBox
		Me.L37C4 = New System.Windows.Forms.TextBox
		Me.L37C5 = New System.Windows.Forms.TextBox
		Me.L38C1 = New System.Windows.Forms.TextBox
		Me.L38C2 = New System.Windows.Forms.TextBox
		Me.L38C3 = New System.Windows.Forms.TextBox
		Me.L38C4 = New System.Windows.Forms.TextBox
		Me.L38C5 = New System.Windows.Forms.TextBox
		Me.L39C1 = New System.Windows.Forms.TextBox
		Me.L39C2 = New System.Windows.Forms.TextBox
		Me.L39C3 = New System.Windows.Forms.TextBox
		Me.L39C4 = New System.Windows.Forms.TextBox
		Me.L39C5 = New System.Windows.Forms.TextBox
		Me.L40C1 = New System.Windows.Forms.TextBox
		Me.L40C2 = New System.Windows.Forms.TextBox
		Me.L40C3 = New System.Windows.Forms.TextBox
		Me.L40C4 = New System.Windows.Forms.TextBox
		Me.L40C5 = New System.Windows.Forms.TextBox
		Me.L41C1 = New System.Windows.Forms.TextBox
		Me.L41C2 = New System.Windows.Forms.TextBox
		Me.L41C3 = New System.Windows.Forms.TextBox
		Me.L41C4 = New System.Windows.Forms.TextBox
		Me.L41C5 = New System.Windows.Forms.TextBox
		Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.lblTitre = New System.Windows.Forms.Label
		Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
		Me.SuspendLayout()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'frmPageIR
		'
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Text = "REDEVABLE"
		Me.ClientSize = New System.Drawing.Size(878, 762)
		Me.Location = New System.Drawing.Point(0, 0)
		Me.AutoScroll = True
		Me.ShowInTaskbar = False
		Me.Name = "frmPageIR"
		'
		'PageSuivante
		'
		Me.PageSuivante.Text = "suite avis >"
		Me.PageSuivante.Size = New System.Drawing.Size(97, 17)
		Me.PageSuivante.Location = New System.Drawing.Point(530, 2)
		Me.PageSuivante.TabIndex = 206
		Me.PageSuivante.Name = "PageSuivante"
		'
		'L1C1
		'
		Me.L1C1.Size = New System.Drawing.Size(347, 18)
		Me.L1C1.Location = New System.Drawing.Point(2, 20)
		Me.L1C1.Name = "L1C1"
		'
		'L1C2
		'
		Me.L1C2.Size = New System.Drawing.Size(68, 18)
		Me.L1C2.Location = New System.Drawing.Point(347, 20)
		Me.L1C2.Name = "L1C2"
		'
		'L1C3
		'
		Me.L1C3.Size = New System.Drawing.Size(68, 18)
		Me.L1C3.Location = New System.Drawing.Point(415, 20)
		Me.L1C3.Name = "L1C3"
		'
		'L1C4
		'
		Me.L1C4.Size = New System.Drawing.Size(68, 18)
		Me.L1C4.Location = New System.Drawing.Point(482, 20)
		Me.L1C4.Name = "L1C4"
		'
		'L1C5
		'
		Me.L1C5.Size = New System.Drawing.Size(68, 18)
		Me.L1C5.Location = New System.Drawing.Point(549, 20)
		Me.L1C5.Name = "L1C5"
		'
		'L2C1
		'
		Me.L2C1.Size = New System.Drawing.Size(347, 18)
		Me.L2C1.Location = New System.Drawing.Point(2, 38)
		Me.L2C1.Name = "L2C1"
		'
		'L2C2
		'
		Me.L2C2.Size = New System.Drawing.Size(68, 18)
		Me.L2C2.Location = New System.Drawing.Point(347, 38)
		Me.L2C2.Name = "L2C2"
		'
		'L2C3
		'
		Me.L2C3.Size = New System.Drawing.Size(68, 18)
		Me.L2C3.Location = New System.Drawing.Point(415, 38)
		Me.L2C3.Name = "L2C3"
		'
		'L2C4
		'
		Me.L2C4.Size = New System.Drawing.Size(68, 18)
		Me.L2C4.Location = New System.Drawing.Point(482, 38)
		Me.L2C4.Name = "L2C4"
		'
		'L2C5
		'
		Me.L2C5.Size = New System.Drawing.Size(68, 18)
		Me.L2C5.Location = New System.Drawing.Point(549, 38)
		Me.L2C5.Name = "L2C5"
		'
		'L3C1
		'
		Me.L3C1.Size = New System.Drawing.Size(347, 18)
		Me.L3C1.Location = New System.Drawing.Point(2, 56)
		Me.L3C1.Name = "L3C1"
		'
		'L3C2
		'
		Me.L3C2.Size = New System.Drawing.Size(68, 18)
		Me.L3C2.Location = New System.Drawing.Point(347, 56)
		Me.L3C2.Name = "L3C2"
		'
		'L3C3
		'
		Me.L3C3.Size = New System.Drawing.Size(68, 18)
		Me.L3C3.Location = New System.Drawing.Point(415, 56)
		Me.L3C3.Name = "L3C3"
		'
		'L3C4
		'
		Me.L3C4.Size = New System.Drawing.Size(68, 18)
		Me.L3C4.Location = New System.Drawing.Point(482, 56)
		Me.L3C4.Name = "L3C4"
		'
		'L3C5
		'
		Me.L3C5.Size = New System.Drawing.Size(68, 18)
		Me.L3C5.Location = New System.Drawing.Point(549, 56)
		Me.L3C5.Name = "L3C5"
		'
		'L4C1
		'
		Me.L4C1.Size = New System.Drawing.Size(347, 18)
		Me.L4C1.Location = New System.Drawing.Point(2, 74)
		Me.L4C1.Name = "L4C1"
		'
		'L4C2
		'
		Me.L4C2.Size = New System.Drawing.Size(68, 18)
		Me.L4C2.Location = New System.Drawing.Point(347, 74)
		Me.L4C2.Name = "L4C2"
		'
		'L4C3
		'
		Me.L4C3.Size = New System.Drawing.Size(68, 18)
		Me.L4C3.Location = New System.Drawing.Point(415, 74)
		Me.L4C3.Name = "L4C3"
		'
		'L4C4
		'
		Me.L4C4.Size = New System.Drawing.Size(68, 18)
		Me.L4C4.Location = New System.Drawing.Point(482, 74)
		Me.L4C4.Name = "L4C4"
		'
		'L4C5
		'
		Me.L4C5.Size = New System.Drawing.Size(68, 18)
		Me.L4C5.Location = New System.Drawing.Point(549, 74)
		Me.L4C5.Name = "L4C5"
		'
		'L5C1
		'
		Me.L5C1.Size = New System.Drawing.Size(347, 18)
		Me.L5C1.Location = New System.Drawing.Point(2, 92)
		Me.L5C1.Name = "L5C1"
		'
		'L5C2
		'
		Me.L5C2.Size = New System.Drawing.Size(68, 18)
		Me.L5C2.Location = New System.Drawing.Point(347, 92)
		Me.L5C2.Name = "L5C2"
		'
		'L5C3
		'
		Me.L5C3.Size = New System.Drawing.Size(68, 18)
		Me.L5C3.Location = New System.Drawing.Point(415, 92)
		Me.L5C3.Name = "L5C3"
		'
		'L5C4
		'
		Me.L5C4.Size = New System.Drawing.Size(68, 18)
		Me.L5C4.Location = New System.Drawing.Point(482, 92)
		Me.L5C4.Name = "L5C4"
		'
		'L5C5
		'
		Me.L5C5.Size = New System.Drawing.Size(68, 18)
		Me.L5C5.Location = New System.Drawing.Point(549, 92)
		Me.L5C5.Name = "L5C5"
		'
		'L6C1
		'
		Me.L6C1.Size = New System.Drawing.Size(347, 18)
		Me.L6C1.Location = New System.Drawing.Point(2, 110)
		Me.L6C1.Name = "L6C1"
		'
		'L6C2
		'
		Me.L6C2.Size = New System.Drawing.Size(68, 18)
		Me.L6C2.Location = New System.Drawing.Point(347, 110)
		Me.L6C2.Name = "L6C2"
		'
		'L6C3
		'
		Me.L6C3.Size = New System.Drawing.Size(68, 18)
		Me.L6C3.Location = New System.Drawing.Point(415, 110)
		Me.L6C3.Name = "L6C3"
		'
		'L6C4
		'
		Me.L6C4.Size = New System.Drawing.Size(68, 18)
		Me.L6C4.Location = New System.Drawing.Point(482, 110)
		Me.L6C4.Name = "L6C4"
		'
		'L6C5
		'
		Me.L6C5.Size = New System.Drawing.Size(68, 18)
		Me.L6C5.Location = New System.Drawing.Point(549, 110)
		Me.L6C5.Name = "L6C5"
		'
		'L7C1
		'
		Me.L7C1.Size = New System.Drawing.Size(347, 18)
		Me.L7C1.Location = New System.Drawing.Point(2, 128)
		Me.L7C1.Name = "L7C1"
		'
		'L7C2
		'
		Me.L7C2.Size = New System.Drawing.Size(68, 18)
		Me.L7C2.Location = New System.Drawing.Point(347, 128)
		Me.L7C2.Name = "L7C2"
		'
		'L7C3
		'
		Me.L7C3.Size = New System.Drawing.Size(68, 18)
		Me.L7C3.Location = New System.Drawing.Point(415, 128)
		Me.L7C3.Name = "L7C3"
		'
		'L7C4
		'
		Me.L7C4.Size = New System.Drawing.Size(68, 18)
		Me.L7C4.Location = New System.Drawing.Point(482, 128)
		Me.L7C4.Name = "L7C4"
		'
		'L7C5
		'
		Me.L7C5.Size = New System.Drawing.Size(68, 18)
		Me.L7C5.Location = New System.Drawing.Point(549, 128)
		Me.L7C5.Name = "L7C5"
		'
		'L8C1
		'
		Me.L8C1.Size = New System.Drawing.Size(347, 18)
		Me.L8C1.Location = New System.Drawing.Point(2, 146)
		Me.L8C1.Name = "L8C1"
		'
		'L8C2
		'
		Me.L8C2.Size = New System.Drawing.Size(68, 18)
		Me.L8C2.Location = New System.Drawing.Point(347, 146)
		Me.L8C2.Name = "L8C2"
		'
		'L8C3
		'
		Me.L8C3.Size = New System.Drawing.Size(68, 18)
		Me.L8C3.Location = New System.Drawing.Point(415, 146)
		Me.L8C3.Name = "L8C3"
		'
		'L8C4
		'
		Me.L8C4.Size = New System.Drawing.Size(68, 18)
		Me.L8C4.Location = New System.Drawing.Point(482, 146)
		Me.L8C4.Name = "L8C4"
		'
		'L8C5
		'
		Me.L8C5.Size = New System.Drawing.Size(68, 18)
		Me.L8C5.Location = New System.Drawing.Point(549, 146)
		Me.L8C5.Name = "L8C5"
		'
		'L9C1
		'
		Me.L9C1.Size = New System.Drawing.Size(347, 18)
		Me.L9C1.Location = New System.Drawing.Point(2, 164)
		Me.L9C1.Name = "L9C1"
		'
		'L9C2
		'
		Me.L9C2.Size = New System.Drawing.Size(68, 18)
		Me.L9C2.Location = New System.Drawing.Point(347, 164)
		Me.L9C2.Name = "L9C2"
		'
		'L9C3
		'
		Me.L9C3.Size = New System.Drawing.Size(68, 18)
		Me.L9C3.Location = New System.Drawing.Point(415, 164)
		Me.L9C3.Name = "L9C3"
		'
		'L9C4
		'
		Me.L9C4.Size = New System.Drawing.Size(68, 18)
		Me.L9C4.Location = New System.Drawing.Point(482, 164)
		Me.L9C4.Name = "L9C4"
		'
		'L9C5
		'
		Me.L9C5.Size = New System.Drawing.Size(68, 18)
		Me.L9C5.Location = New System.Drawing.Point(549, 164)
		Me.L9C5.Name = "L9C5"
		'
		'L10C1
		'
		Me.L10C1.Size = New System.Drawing.Size(347, 18)
		Me.L10C1.Location = New System.Drawing.Point(2, 182)
		Me.L10C1.Name = "L10C1"
		'
		'L10C2
		'
		Me.L10C2.Size = New System.Drawing.Size(68, 18)
		Me.L10C2.Location = New System.Drawing.Point(347, 182)
		Me.L10C2.Name = "L10C2"
		'
		'L10C3
		'
		Me.L10C3.Size = New System.Drawing.Size(68, 18)
		Me.L10C3.Location = New System.Drawing.Point(415, 182)
		Me.L10C3.Name = "L10C3"
		'
		'L10C4
		'
		Me.L10C4.Size = New System.Drawing.Size(68, 18)
		Me.L10C4.Location = New System.Drawing.Point(482, 182)
		Me.L10C4.Name = "L10C4"
		'
		'L10C5
		'
		Me.L10C5.Size = New System.Drawing.Size(68, 18)
		Me.L10C5.Location = New System.Drawing.Point(549, 182)
		Me.L10C5.Name = "L10C5"
		'
		'L11C1
		'
		Me.L11C1.Size = New System.Drawing.Size(347, 18)
		Me.L11C1.Location = New System.Drawing.Point(2, 200)
		Me.L11C1.Name = "L11C1"
		'
		'L11C2
		'
		Me.L11C2.Size = New System.Drawing.Size(68, 18)
		Me.L11C2.Location = New System.Drawing.Point(347, 200)
		Me.L11C2.Name = "L11C2"
		'
		'L11C3
		'
		Me.L11C3.Size = New System.Drawing.Size(68, 18)
		Me.L11C3.Location = New System.Drawing.Point(415, 200)
		Me.L11C3.Name = "L11C3"
		'
		'L11C4
		'
		Me.L11C4.Size = New System.Drawing.Size(68, 18)
		Me.L11C4.Location = New System.Drawing.Point(482, 200)
		Me.L11C4.Name = "L11C4"
		'
		'L11C5
		'
		Me.L11C5.Size = New System.Drawing.Size(68, 18)
		Me.L11C5.Location = New System.Drawing.Point(549, 200)
		Me.L11C5.Name = "L11C5"
		'
		'L12C1
		'
		Me.L12C1.Size = New System.Drawing.Size(347, 18)
		Me.L12C1.Location = New System.Drawing.Point(2, 218)
		Me.L12C1.Name = "L12C1"
		'
		'L12C2
		'
		Me.L12C2.Size = New System.Drawing.Size(68, 18)
		Me.L12C2.Location = New System.Drawing.Point(347, 218)
		Me.L12C2.Name = "L12C2"
		'
		'L12C3
		'
		Me.L12C3.Size = New System.Drawing.Size(68, 18)
		Me.L12C3.Location = New System.Drawing.Point(415, 218)
		Me.L12C3.Name = "L12C3"
		'
		'L12C4
		'
		Me.L12C4.Size = New System.Drawing.Size(68, 18)
		Me.L12C4.Location = New System.Drawing.Point(482, 218)
		Me.L12C4.Name = "L12C4"
		'
		'L12C5
		'
		Me.L12C5.Size = New System.Drawing.Size(68, 18)
		Me.L12C5.Location = New System.Drawing.Point(549, 218)
		Me.L12C5.Name = "L12C5"
		'
		'L13C1
		'
		Me.L13C1.Size = New System.Drawing.Size(347, 18)
		Me.L13C1.Location = New System.Drawing.Point(2, 236)
		Me.L13C1.Name = "L13C1"
		'
		'L13C2
		'
		Me.L13C2.Size = New System.Drawing.Size(68, 18)
		Me.L13C2.Location = New System.Drawing.Point(347, 236)
		Me.L13C2.Name = "L13C2"
		'
		'L13C3
		'
		Me.L13C3.Size = New System.Drawing.Size(68, 18)
		Me.L13C3.Location = New System.Drawing.Point(415, 236)
		Me.L13C3.Name = "L13C3"
		'
		'L13C4
		'
		Me.L13C4.Size = New System.Drawing.Size(68, 18)
		Me.L13C4.Location = New System.Drawing.Point(482, 236)
		Me.L13C4.Name = "L13C4"
		'
		'L13C5
		'
		Me.L13C5.Size = New System.Drawing.Size(68, 18)
		Me.L13C5.Location = New System.Drawing.Point(549, 236)
		Me.L13C5.Name = "L13C5"
		'
		'L14C1
		'
		Me.L14C1.Size = New System.Drawing.Size(347, 18)
		Me.L14C1.Location = New System.Drawing.Point(2, 254)
		Me.L14C1.Name = "L14C1"
		'
		'L14C2
		'
		Me.L14C2.Size = New System.Drawing.Size(68, 18)
		Me.L14C2.Location = New System.Drawing.Point(347, 254)
		Me.L14C2.Name = "L14C2"
		'
		'L14C3
		'
		Me.L14C3.Size = New System.Drawing.Size(68, 18)
		Me.L14C3.Location = New System.Drawing.Point(415, 254)
		Me.L14C3.Name = "L14C3"
		'
		'L14C4
		'
		Me.L14C4.Size = New System.Drawing.Size(68, 18)
		Me.L14C4.Location = New System.Drawing.Point(482, 254)
		Me.L14C4.Name = "L14C4"
		'
		'L14C5
		'
		Me.L14C5.Size = New System.Drawing.Size(68, 18)
		Me.L14C5.Location = New System.Drawing.Point(549, 254)
		Me.L14C5.Name = "L14C5"
		'
		'L15C1
		'
		Me.L15C1.Size = New System.Drawing.Size(347, 18)
		Me.L15C1.Location = New System.Drawing.Point(2, 272)
		Me.L15C1.Name = "L15C1"
		'
		'L15C2
		'
		Me.L15C2.Size = New System.Drawing.Size(68, 18)
		Me.L15C2.Location = New System.Drawing.Point(347, 272)
		Me.L15C2.Name = "L15C2"
		'
		'L15C3
		'
		Me.L15C3.Size = New System.Drawing.Size(68, 18)
		Me.L15C3.Location = New System.Drawing.Point(415, 272)
		Me.L15C3.Name = "L15C3"
		'
		'L15C4
		'
		Me.L15C4.Size = New System.Drawing.Size(68, 18)
		Me.L15C4.Location = New System.Drawing.Point(482, 272)
		Me.L15C4.Name = "L15C4"
		'
		'L15C5
		'
		Me.L15C5.Size = New System.Drawing.Size(68, 18)
		Me.L15C5.Location = New System.Drawing.Point(549, 272)
		Me.L15C5.Name = "L15C5"
		'
		'L16C1
		'
		Me.L16C1.Size = New System.Drawing.Size(347, 18)
		Me.L16C1.Location = New System.Drawing.Point(2, 290)
		Me.L16C1.Name = "L16C1"
		'
		'L16C2
		'
		Me.L16C2.Size = New System.Drawing.Size(68, 18)
		Me.L16C2.Location = New System.Drawing.Point(347, 290)
		Me.L16C2.Name = "L16C2"
		'
		'L16C3
		'
		Me.L16C3.Size = New System.Drawing.Size(68, 18)
		Me.L16C3.Location = New System.Drawing.Point(415, 290)
		Me.L16C3.Name = "L16C3"
		'
		'L16C4
		'
		Me.L16C4.Size = New System.Drawing.Size(68, 18)
		Me.L16C4.Location = New System.Drawing.Point(482, 290)
		Me.L16C4.Name = "L16C4"
		'
		'L16C5
		'
		Me.L16C5.Size = New System.Drawing.Size(68, 18)
		Me.L16C5.Location = New System.Drawing.Point(549, 290)
		Me.L16C5.Name = "L16C5"
		'
		'L17C1
		'
		Me.L17C1.Size = New System.Drawing.Size(347, 18)
		Me.L17C1.Location = New System.Drawing.Point(2, 308)
		Me.L17C1.Name = "L17C1"
		'
		'L17C2
		'
		Me.L17C2.Size = New System.Drawing.Size(68, 18)
		Me.L17C2.Location = New System.Drawing.Point(347, 308)
		Me.L17C2.Name = "L17C2"
		'
		'L17C3
		'
		Me.L17C3.Size = New System.Drawing.Size(68, 18)
		Me.L17C3.Location = New System.Drawing.Point(415, 308)
		Me.L17C3.Name = "L17C3"
		'
		'L17C4
		'
		Me.L17C4.Size = New System.Drawing.Size(68, 18)
		Me.L17C4.Location = New System.Drawing.Point(482, 308)
		Me.L17C4.Name = "L17C4"
		'
		'L17C5
		'
		Me.L17C5.Size = New System.Drawing.Size(68, 18)
		Me.L17C5.Location = New System.Drawing.Point(549, 308)
		Me.L17C5.Name = "L17C5"
		'
		'L18C1
		'
		Me.L18C1.Size = New System.Drawing.Size(347, 18)
		Me.L18C1.Location = New System.Drawing.Point(2, 326)
		Me.L18C1.Name = "L18C1"
		'
		'L18C2
		'
		Me.L18C2.Size = New System.Drawing.Size(68, 18)
		Me.L18C2.Location = New System.Drawing.Point(347, 326)
		Me.L18C2.Name = "L18C2"
		'
		'L18C3
		'
		Me.L18C3.Size = New System.Drawing.Size(68, 18)
		Me.L18C3.Location = New System.Drawing.Point(415, 326)
		Me.L18C3.Name = "L18C3"
		'
		'L18C4
		'
		Me.L18C4.Size = New System.Drawing.Size(68, 18)
		Me.L18C4.Location = New System.Drawing.Point(482, 326)
		Me.L18C4.Name = "L18C4"
		'
		'L18C5
		'
		Me.L18C5.Size = New System.Drawing.Size(68, 18)
		Me.L18C5.Location = New System.Drawing.Point(549, 326)
		Me.L18C5.Name = "L18C5"
		'
		'L19C1
		'
		Me.L19C1.Size = New System.Drawing.Size(347, 18)
		Me.L19C1.Location = New System.Drawing.Point(2, 344)
		Me.L19C1.Name = "L19C1"
		'
		'L19C2
		'
		Me.L19C2.Size = New System.Drawing.Size(68, 18)
		Me.L19C2.Location = New System.Drawing.Point(347, 344)
		Me.L19C2.Name = "L19C2"
		'
		'L19C3
		'
		Me.L19C3.Size = New System.Drawing.Size(68, 18)
		Me.L19C3.Location = New System.Drawing.Point(415, 344)
		Me.L19C3.Name = "L19C3"
		'
		'L19C4
		'
		Me.L19C4.Size = New System.Drawing.Size(68, 18)
		Me.L19C4.Location = New System.Drawing.Point(482, 344)
		Me.L19C4.Name = "L19C4"
		'
		'L19C5
		'
		Me.L19C5.Size = New System.Drawing.Size(68, 18)
		Me.L19C5.Location = New System.Drawing.Point(549, 344)
		Me.L19C5.Name = "L19C5"
		'
		'L20C1
		'
		Me.L20C1.Size = New System.Drawing.Size(347, 18)
		Me.L20C1.Location = New System.Drawing.Point(2, 362)
		Me.L20C1.Name = "L20C1"
		'
		'L20C2
		'
		Me.L20C2.Size = New System.Drawing.Size(68, 18)
		Me.L20C2.Location = New System.Drawing.Point(347, 362)
		Me.L20C2.Name = "L20C2"
		'
		'L20C3
		'
		Me.L20C3.Size = New System.Drawing.Size(68, 18)
		Me.L20C3.Location = New System.Drawing.Point(415, 362)
		Me.L20C3.Name = "L20C3"
		'
		'L20C4
		'
		Me.L20C4.Size = New System.Drawing.Size(68, 18)
		Me.L20C4.Location = New System.Drawing.Point(482, 362)
		Me.L20C4.Name = "L20C4"
		'
		'L20C5
		'
		Me.L20C5.Size = New System.Drawing.Size(68, 18)
		Me.L20C5.Location = New System.Drawing.Point(549, 362)
		Me.L20C5.Name = "L20C5"
		'
		'L21C1
		'
		Me.L21C1.Size = New System.Drawing.Size(347, 18)
		Me.L21C1.Location = New System.Drawing.Point(2, 380)
		Me.L21C1.Name = "L21C1"
		'
		'L21C2
		'
		Me.L21C2.Size = New System.Drawing.Size(68, 18)
		Me.L21C2.Location = New System.Drawing.Point(347, 380)
		Me.L21C2.Name = "L21C2"
		'
		'L21C3
		'
		Me.L21C3.Size = New System.Drawing.Size(68, 18)
		Me.L21C3.Location = New System.Drawing.Point(415, 380)
		Me.L21C3.Name = "L21C3"
		'
		'L21C4
		'
		Me.L21C4.Size = New System.Drawing.Size(68, 18)
		Me.L21C4.Location = New System.Drawing.Point(482, 380)
		Me.L21C4.Name = "L21C4"
		'
		'L21C5
		'
		Me.L21C5.Size = New System.Drawing.Size(68, 18)
		Me.L21C5.Location = New System.Drawing.Point(549, 380)
		Me.L21C5.Name = "L21C5"
		'
		'L22C1
		'
		Me.L22C1.Size = New System.Drawing.Size(347, 18)
		Me.L22C1.Location = New System.Drawing.Point(2, 398)
		Me.L22C1.Name = "L22C1"
		'
		'L22C2
		'
		Me.L22C2.Size = New System.Drawing.Size(68, 18)
		Me.L22C2.Location = New System.Drawing.Point(347, 398)
		Me.L22C2.Name = "L22C2"
		'
		'L22C3
		'
		Me.L22C3.Size = New System.Drawing.Size(68, 18)
		Me.L22C3.Location = New System.Drawing.Point(415, 398)
		Me.L22C3.Name = "L22C3"
		'
		'L22C4
		'
		Me.L22C4.Size = New System.Drawing.Size(68, 18)
		Me.L22C4.Location = New System.Drawing.Point(482, 398)
		Me.L22C4.Name = "L22C4"
		'
		'L22C5
		'
		Me.L22C5.Size = New System.Drawing.Size(68, 18)
		Me.L22C5.Location = New System.Drawing.Point(549, 398)
		Me.L22C5.Name = "L22C5"
		'
		'L23C1
		'
		Me.L23C1.Size = New System.Drawing.Size(347, 18)
		Me.L23C1.Location = New System.Drawing.Point(2, 416)
		Me.L23C1.Name = "L23C1"
		'
		'L23C2
		'
		Me.L23C2.Size = New System.Drawing.Size(68, 18)
		Me.L23C2.Location = New System.Drawing.Point(347, 416)
		Me.L23C2.Name = "L23C2"
		'
		'L23C3
		'
		Me.L23C3.Size = New System.Drawing.Size(68, 18)
		Me.L23C3.Location = New System.Drawing.Point(415, 416)
		Me.L23C3.Name = "L23C3"
		'
		'L23C4
		'
		Me.L23C4.Size = New System.Drawing.Size(68, 18)
		Me.L23C4.Location = New System.Drawing.Point(482, 416)
		Me.L23C4.Name = "L23C4"
		'
		'L23C5
		'
		Me.L23C5.Size = New System.Drawing.Size(68, 18)
		Me.L23C5.Location = New System.Drawing.Point(549, 416)
		Me.L23C5.Name = "L23C5"
		'
		'L24C1
		'
		Me.L24C1.Size = New System.Drawing.Size(347, 18)
		Me.L24C1.Location = New System.Drawing.Point(2, 434)
		Me.L24C1.Name = "L24C1"
		'
		'L24C2
		'
		Me.L24C2.Size = New System.Drawing.Size(68, 18)
		Me.L24C2.Location = New System.Drawing.Point(347, 434)
		Me.L24C2.Name = "L24C2"
		'
		'L24C3
		'
		Me.L24C3.Size = New System.Drawing.Size(68, 18)
		Me.L24C3.Location = New System.Drawing.Point(415, 434)
		Me.L24C3.Name = "L24C3"
		'
		'L24C4
		'
		Me.L24C4.Size = New System.Drawing.Size(68, 18)
		Me.L24C4.Location = New System.Drawing.Point(482, 434)
		Me.L24C4.Name = "L24C4"
		'
		'L24C5
		'
		Me.L24C5.Size = New System.Drawing.Size(68, 18)
		Me.L24C5.Location = New System.Drawing.Point(549, 434)
		Me.L24C5.Name = "L24C5"
		'
		'L25C1
		'
		Me.L25C1.Size = New System.Drawing.Size(347, 18)
		Me.L25C1.Location = New System.Drawing.Point(2, 452)
		Me.L25C1.Name = "L25C1"
		'
		'L25C2
		'
		Me.L25C2.Size = New System.Drawing.Size(68, 18)
		Me.L25C2.Location = New System.Drawing.Point(347, 452)
		Me.L25C2.Name = "L25C2"
		'
		'L25C3
		'
		Me.L25C3.Size = New System.Drawing.Size(68, 18)
		Me.L25C3.Location = New System.Drawing.Point(415, 452)
		Me.L25C3.Name = "L25C3"
		'
		'L25C4
		'
		Me.L25C4.Size = New System.Drawing.Size(68, 18)
		Me.L25C4.Location = New System.Drawing.Point(482, 452)
		Me.L25C4.Name = "L25C4"
		'
		'L25C5
		'
		Me.L25C5.Size = New System.Drawing.Size(68, 18)
		Me.L25C5.Location = New System.Drawing.Point(549, 452)
		Me.L25C5.Name = "L25C5"
		'
		'L26C1
		'
		Me.L26C1.Size = New System.Drawing.Size(347, 18)
		Me.L26C1.Location = New System.Drawing.Point(2, 470)
		Me.L26C1.Name = "L26C1"
		'
		'L26C2
		'
		Me.L26C2.Size = New System.Drawing.Size(68, 18)
		Me.L26C2.Location = New System.Drawing.Point(347, 470)
		Me.L26C2.Name = "L26C2"
		'
		'L26C3
		'
		Me.L26C3.Size = New System.Drawing.Size(68, 18)
		Me.L26C3.Location = New System.Drawing.Point(415, 470)
		Me.L26C3.Name = "L26C3"
		'
		'L26C4
		'
		Me.L26C4.Size = New System.Drawing.Size(68, 18)
		Me.L26C4.Location = New System.Drawing.Point(482, 470)
		Me.L26C4.Name = "L26C4"
		'
		'L26C5
		'
		Me.L26C5.Size = New System.Drawing.Size(68, 18)
		Me.L26C5.Location = New System.Drawing.Point(549, 470)
		Me.L26C5.Name = "L26C5"
		'
		'L27C1
		'
		Me.L27C1.Size = New System.Drawing.Size(347, 18)
		Me.L27C1.Location = New System.Drawing.Point(2, 488)
		Me.L27C1.Name = "L27C1"
		'
		'L27C2
		'
		Me.L27C2.Size = New System.Drawing.Size(68, 18)
		Me.L27C2.Location = New System.Drawing.Point(347, 488)
		Me.L27C2.Name = "L27C2"
		'
		'L27C3
		'
		Me.L27C3.Size = New System.Drawing.Size(68, 18)
		Me.L27C3.Location = New System.Drawing.Point(415, 488)
		Me.L27C3.Name = "L27C3"
		'
		'L27C4
		'
		Me.L27C4.Size = New System.Drawing.Size(68, 18)
		Me.L27C4.Location = New System.Drawing.Point(482, 488)
		Me.L27C4.Name = "L27C4"
		'
		'L27C5
		'
		Me.L27C5.Size = New System.Drawing.Size(68, 18)
		Me.L27C5.Location = New System.Drawing.Point(549, 488)
		Me.L27C5.Name = "L27C5"
		'
		'L28C1
		'
		Me.L28C1.Size = New System.Drawing.Size(347, 18)
		Me.L28C1.Location = New System.Drawing.Point(2, 506)
		Me.L28C1.Name = "L28C1"
		'
		'L28C2
		'
		Me.L28C2.Size = New System.Drawing.Size(68, 18)
		Me.L28C2.Location = New System.Drawing.Point(347, 506)
		Me.L28C2.Name = "L28C2"
		'
		'L28C3
		'
		Me.L28C3.Size = New System.Drawing.Size(68, 18)
		Me.L28C3.Location = New System.Drawing.Point(415, 506)
		Me.L28C3.Name = "L28C3"
		'
		'L28C4
		'
		Me.L28C4.Size = New System.Drawing.Size(68, 18)
		Me.L28C4.Location = New System.Drawing.Point(482, 506)
		Me.L28C4.Name = "L28C4"
		'
		'L28C5
		'
		Me.L28C5.Size = New System.Drawing.Size(68, 18)
		Me.L28C5.Location = New System.Drawing.Point(549, 506)
		Me.L28C5.Name = "L28C5"
		'
		'L29C1
		'
		Me.L29C1.Size = New System.Drawing.Size(347, 18)
		Me.L29C1.Location = New System.Drawing.Point(2, 524)
		Me.L29C1.Name = "L29C1"
		'
		'L29C2
		'
		Me.L29C2.Size = New System.Drawing.Size(68, 18)
		Me.L29C2.Location = New System.Drawing.Point(347, 524)
		Me.L29C2.Name = "L29C2"
		'
		'L29C3
		'
		Me.L29C3.Size = New System.Drawing.Size(68, 18)
		Me.L29C3.Location = New System.Drawing.Point(415, 524)
		Me.L29C3.Name = "L29C3"
		'
		'L29C4
		'
		Me.L29C4.Size = New System.Drawing.Size(68, 18)
		Me.L29C4.Location = New System.Drawing.Point(482, 524)
		Me.L29C4.Name = "L29C4"
		'
		'L29C5
		'
		Me.L29C5.Size = New System.Drawing.Size(68, 18)
		Me.L29C5.Location = New System.Drawing.Point(549, 524)
		Me.L29C5.Name = "L29C5"
		'
		'L30C1
		'
		Me.L30C1.Size = New System.Drawing.Size(347, 18)
		Me.L30C1.Location = New System.Drawing.Point(2, 542)
		Me.L30C1.Name = "L30C1"
		'
		'L30C2
		'
		Me.L30C2.Size = New System.Drawing.Size(68, 18)
		Me.L30C2.Location = New System.Drawing.Point(347, 542)
		Me.L30C2.Name = "L30C2"
		'
		'L30C3
		'
		Me.L30C3.Size = New System.Drawing.Size(68, 18)
		Me.L30C3.Location = New System.Drawing.Point(415, 542)
		Me.L30C3.Name = "L30C3"
		'
		'L30C4
		'
		Me.L30C4.Size = New System.Drawing.Size(68, 18)
		Me.L30C4.Location = New System.Drawing.Point(482, 542)
		Me.L30C4.Name = "L30C4"
		'
		'L30C5
		'
		Me.L30C5.Size = New System.Drawing.Size(68, 18)
		Me.L30C5.Location = New System.Drawing.Point(549, 542)
		Me.L30C5.Name = "L30C5"
		'
		'L31C1
		'
		Me.L31C1.Size = New System.Drawing.Size(347, 18)
		Me.L31C1.Location = New System.Drawing.Point(2, 560)
		Me.L31C1.Name = "L31C1"
		'
		'L31C2
		'
		Me.L31C2.Size = New System.Drawing.Size(68, 18)
		Me.L31C2.Location = New System.Drawing.Point(347, 560)
		Me.L31C2.Name = "L31C2"
		'
		'L31C3
		'
		Me.L31C3.Size = New System.Drawing.Size(68, 18)
		Me.L31C3.Location = New System.Drawing.Point(415, 560)
		Me.L31C3.Name = "L31C3"
		'
		'L31C4
		'
		Me.L31C4.Size = New System.Drawing.Size(68, 18)
		Me.L31C4.Location = New System.Drawing.Point(482, 560)
		Me.L31C4.Name = "L31C4"
		'
		'L31C5
		'
		Me.L31C5.Size = New System.Drawing.Size(68, 18)
		Me.L31C5.Location = New System.Drawing.Point(549, 560)
		Me.L31C5.Name = "L31C5"
		'
		'L32C1
		'
		Me.L32C1.Size = New System.Drawing.Size(347, 18)
		Me.L32C1.Location = New System.Drawing.Point(2, 578)
		Me.L32C1.Name = "L32C1"
		'
		'L32C2
		'
		Me.L32C2.Size = New System.Drawing.Size(68, 18)
		Me.L32C2.Location = New System.Drawing.Point(347, 578)
		Me.L32C2.Name = "L32C2"
		'
		'L32C3
		'
		Me.L32C3.Size = New System.Drawing.Size(68, 18)
		Me.L32C3.Location = New System.Drawing.Point(415, 578)
		Me.L32C3.Name = "L32C3"
		'
		'L32C4
		'
		Me.L32C4.Size = New System.Drawing.Size(68, 18)
		Me.L32C4.Location = New System.Drawing.Point(482, 578)
		Me.L32C4.Name = "L32C4"
		'
		'L32C5
		'
		Me.L32C5.Size = New System.Drawing.Size(68, 18)
		Me.L32C5.Location = New System.Drawing.Point(549, 578)
		Me.L32C5.Name = "L32C5"
		'
		'L33C1
		'
		Me.L33C1.Size = New System.Drawing.Size(347, 18)
		Me.L33C1.Location = New System.Drawing.Point(2, 596)
		Me.L33C1.Name = "L33C1"
		'
		'L33C2
		'
		Me.L33C2.Size = New System.Drawing.Size(68, 18)
		Me.L33C2.Location = New System.Drawing.Point(347, 596)
		Me.L33C2.Name = "L33C2"
		'
		'L33C3
		'
		Me.L33C3.Size = New System.Drawing.Size(68, 18)
		Me.L33C3.Location = New System.Drawing.Point(415, 596)
		Me.L33C3.Name = "L33C3"
		'
		'L33C4
		'
		Me.L33C4.Size = New System.Drawing.Size(68, 18)
		Me.L33C4.Location = New System.Drawing.Point(482, 596)
		Me.L33C4.Name = "L33C4"
		'
		'L33C5
		'
		Me.L33C5.Size = New System.Drawing.Size(68, 18)
		Me.L33C5.Location = New System.Drawing.Point(549, 596)
		Me.L33C5.Name = "L33C5"
		'
		'L34C1
		'
		Me.L34C1.Size = New System.Drawing.Size(347, 18)
		Me.L34C1.Location = New System.Drawing.Point(2, 614)
		Me.L34C1.Name = "L34C1"
		'
		'L34C2
		'
		Me.L34C2.Size = New System.Drawing.Size(68, 18)
		Me.L34C2.Location = New System.Drawing.Point(347, 614)
		Me.L34C2.Name = "L34C2"
		'
		'L34C3
		'
		Me.L34C3.Size = New System.Drawing.Size(68, 18)
		Me.L34C3.Location = New System.Drawing.Point(415, 614)
		Me.L34C3.Name = "L34C3"
		'
		'L34C4
		'
		Me.L34C4.Size = New System.Drawing.Size(68, 18)
		Me.L34C4.Location = New System.Drawing.Point(482, 614)
		Me.L34C4.Name = "L34C4"
		'
		'L34C5
		'
		Me.L34C5.Size = New System.Drawing.Size(68, 18)
		Me.L34C5.Location = New System.Drawing.Point(549, 614)
		Me.L34C5.Name = "L34C5"
		'
		'L35C1
		'
		Me.L35C1.Size = New System.Drawing.Size(347, 18)
		Me.L35C1.Location = New System.Drawing.Point(2, 632)
		Me.L35C1.Name = "L35C1"
		'
		'L35C2
		'
		Me.L35C2.Size = New System.Drawing.Size(68, 18)
		Me.L35C2.Location = New System.Drawing.Point(347, 632)
		Me.L35C2.Name = "L35C2"
		'
		'L35C3
		'
		Me.L35C3.Size = New System.Drawing.Size(68, 18)
		Me.L35C3.Location = New System.Drawing.Point(415, 632)
		Me.L35C3.Name = "L35C3"
		'
		'L35C4
		'
		Me.L35C4.Size = New System.Drawing.Size(68, 18)
		Me.L35C4.Location = New System.Drawing.Point(482, 632)
		Me.L35C4.Name = "L35C4"
		'
		'L35C5
		'
		Me.L35C5.Size = New System.Drawing.Size(68, 18)
		Me.L35C5.Location = New System.Drawing.Point(549, 632)
		Me.L35C5.Name = "L35C5"
		'
		'L36C1
		'
		Me.L36C1.Size = New System.Drawing.Size(347, 18)
		Me.L36C1.Location = New System.Drawing.Point(2, 650)
		Me.L36C1.Name = "L36C1"
		'
		'L36C2
		'
		Me.L36C2.Size = New System.Drawing.Size(68, 18)
		Me.L36C2.Location = New System.Drawing.Point(347, 650)
		Me.L36C2.Name = "L36C2"
		'
		'L36C3
		'
		Me.L36C3.Size = New System.Drawing.Size(68, 18)
		Me.L36C3.Location = New System.Drawing.Point(415, 650)
		Me.L36C3.Name = "L36C3"
		'
		'L36C4
		'
		Me.L36C4.Size = New System.Drawing.Size(68, 18)
		Me.L36C4.Location = New System.Drawing.Point(482, 650)
		Me.L36C4.Name = "L36C4"
		'
		'L36C5
		'
		Me.L36C5.Size = New System.Drawing.Size(68, 18)
		Me.L36C5.Location = New System.Drawing.Point(549, 650)
		Me.L36C5.Name = "L36C5"
		'
		'L37C1
		'
		Me.L37C1.Size = New System.Drawing.Size(347, 18)
		Me.L37C1.Location = New System.Drawing.Point(2, 668)
		Me.L37C1.Name = "L37C1"
		'
		'L37C2
		'
		Me.L37C2.Size = New System.Drawing.Size(68, 18)
		Me.L37C2.Location = New System.Drawing.Point(347, 668)
		Me.L37C2.Name = "L37C2"
		'
		'L37C3
		'
		Me.L37C3.Size = New System.Drawing.Size(68, 18)
		Me.L37C3.Location = New System.Drawing.Point(415, 668)
		Me.L37C3.Name = "L37C3"
		'
		'L37C4
		'
		Me.L37C4.Size = New System.Drawing.Size(68, 18)
		Me.L37C4.Location = New System.Drawing.Point(482, 668)
		Me.L37C4.Name = "L37C4"
		'
		'L37C5
		'
		Me.L37C5.Size = New System.Drawing.Size(68, 18)
		Me.L37C5.Location = New System.Drawing.Point(549, 668)
		Me.L37C5.Name = "L37C5"
		'
		'L38C1
		'
		Me.L38C1.Size = New System.Drawing.Size(347, 18)
		Me.L38C1.Location = New System.Drawing.Point(2, 686)
		Me.L38C1.Name = "L38C1"
		'
		'L38C2
		'
		Me.L38C2.Size = New System.Drawing.Size(68, 18)
		Me.L38C2.Location = New System.Drawing.Point(347, 686)
		Me.L38C2.Name = "L38C2"
		'
		'L38C3
		'
		Me.L38C3.Size = New System.Drawing.Size(68, 18)
		Me.L38C3.Location = New System.Drawing.Point(415, 686)
		Me.L38C3.Name = "L38C3"
		'
		'L38C4
		'
		Me.L38C4.Size = New System.Drawing.Size(68, 18)
		Me.L38C4.Location = New System.Drawing.Point(482, 686)
		Me.L38C4.Name = "L38C4"
		'
		'L38C5
		'
		Me.L38C5.Size = New System.Drawing.Size(68, 18)
		Me.L38C5.Location = New System.Drawing.Point(549, 686)
		Me.L38C5.Name = "L38C5"
		'
		'L39C1
		'
		Me.L39C1.Size = New System.Drawing.Size(347, 18)
		Me.L39C1.Location = New System.Drawing.Point(2, 704)
		Me.L39C1.Name = "L39C1"
		'
		'L39C2
		'
		Me.L39C2.Size = New System.Drawing.Size(68, 18)
		Me.L39C2.Location = New System.Drawing.Point(347, 704)
		Me.L39C2.Name = "L39C2"
		'
		'L39C3
		'
		Me.L39C3.Size = New System.Drawing.Size(68, 18)
		Me.L39C3.Location = New System.Drawing.Point(415, 704)
		Me.L39C3.Name = "L39C3"
		'
		'L39C4
		'
		Me.L39C4.Size = New System.Drawing.Size(68, 18)
		Me.L39C4.Location = New System.Drawing.Point(482, 704)
		Me.L39C4.Name = "L39C4"
		'
		'L39C5
		'
		Me.L39C5.Size = New System.Drawing.Size(68, 18)
		Me.L39C5.Location = New System.Drawing.Point(549, 704)
		Me.L39C5.Name = "L39C5"
		'
		'L40C1
		'
		Me.L40C1.Size = New System.Drawing.Size(347, 18)
		Me.L40C1.Location = New System.Drawing.Point(2, 722)
		Me.L40C1.Name = "L40C1"
		'
		'L40C2
		'
		Me.L40C2.Size = New System.Drawing.Size(68, 18)
		Me.L40C2.Location = New System.Drawing.Point(347, 722)
		Me.L40C2.Name = "L40C2"
		'
		'L40C3
		'
		Me.L40C3.Size = New System.Drawing.Size(68, 18)
		Me.L40C3.Location = New System.Drawing.Point(415, 722)
		Me.L40C3.Name = "L40C3"
		'
		'L40C4
		'
		Me.L40C4.Size = New System.Drawing.Size(68, 18)
		Me.L40C4.Location = New System.Drawing.Point(482, 722)
		Me.L40C4.Name = "L40C4"
		'
		'L40C5
		'
		Me.L40C5.Size = New System.Drawing.Size(68, 18)
		Me.L40C5.Location = New System.Drawing.Point(549, 722)
		Me.L40C5.Name = "L40C5"
		'
		'L41C1
		'
		Me.L41C1.Size = New System.Drawing.Size(347, 18)
		Me.L41C1.Location = New System.Drawing.Point(2, 740)
		Me.L41C1.Name = "L41C1"
		'
		'L41C2
		'
		Me.L41C2.Size = New System.Drawing.Size(68, 18)
		Me.L41C2.Location = New System.Drawing.Point(347, 740)
		Me.L41C2.Name = "L41C2"
		'
		'L41C3
		'
		Me.L41C3.Size = New System.Drawing.Size(68, 18)
		Me.L41C3.Location = New System.Drawing.Point(415, 740)
		Me.L41C3.Name = "L41C3"
		'
		'L41C4
		'
		Me.L41C4.Size = New System.Drawing.Size(68, 18)
		Me.L41C4.Location = New System.Drawing.Point(482, 740)
		Me.L41C4.Name = "L41C4"
		'
		'L41C5
		'
		Me.L41C5.Size = New System.Drawing.Size(68, 18)
		Me.L41C5.Location = New System.Drawing.Point(549, 740)
		Me.L41C5.Name = "L41C5"
		'
		'_Surface_0
		'
		Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_0.Size = New System.Drawing.Size(619, 740)
		Me._Surface_0.Location = New System.Drawing.Point(1, 19)
		Me._Surface_0.Name = "_Surface_0"
		'
		'lblTitre
		'
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.Text = "PAGE"
		Me.lblTitre.Size = New System.Drawing.Size(637, 19)
		Me.lblTitre.Location = New System.Drawing.Point(2, 1)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Name = "lblTitre"
		'
		'Surface
		'
		Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Controls.Add(PageSuivante)
		Me.Controls.Add(L1C1)
		Me.Controls.Add(L1C2)
		Me.Controls.Add(L1C3)
		Me.Controls.Add(L1C4)
		Me.Controls.Add(L1C5)
		Me.Controls.Add(L2C1)
		Me.Controls.Add(L2C2)
		Me.Controls.Add(L2C3)
		Me.Controls.Add(L2C4)
		Me.Controls.Add(L2C5)
		Me.Controls.Add(L3C1)
		Me.Controls.Add(L3C2)
		Me.Controls.Add(L3C3)
		Me.Controls.Add(L3C4)
		Me.Controls.Add(L3C5)
		Me.Controls.Add(L4C1)
		Me.Controls.Add(L4C2)
		Me.Controls.Add(L4C3)
		Me.Controls.Add(L4C4)
		Me.Controls.Add(L4C5)
		Me.Controls.Add(L5C1)
		Me.Controls.Add(L5C2)
		Me.Controls.Add(L5C3)
		Me.Controls.Add(L5C4)
		Me.Controls.Add(L5C5)
		Me.Controls.Add(L6C1)
		Me.Controls.Add(L6C2)
		Me.Controls.Add(L6C3)
		Me.Controls.Add(L6C4)
		Me.Controls.Add(L6C5)
		Me.Controls.Add(L7C1)
		Me.Controls.Add(L7C2)
		Me.Controls.Add(L7C3)
		Me.Controls.Add(L7C4)
		Me.Controls.Add(L7C5)
		Me.Controls.Add(L8C1)
		Me.Controls.Add(L8C2)
		Me.Controls.Add(L8C3)
		Me.Controls.Add(L8C4)
		Me.Controls.Add(L8C5)
		Me.Controls.Add(L9C1)
		Me.Controls.Add(L9C2)
		Me.Controls.Add(L9C3)
		Me.Controls.Add(L9C4)
		Me.Controls.Add(L9C5)
		Me.Controls.Add(L10C1)
		Me.Controls.Add(L10C2)
		Me.Controls.Add(L10C3)
		Me.Controls.Add(L10C4)
		Me.Controls.Add(L10C5)
		Me.Controls.Add(L11C1)
		Me.Controls.Add(L11C2)
		Me.Controls.Add(L11C3)
		Me.Controls.Add(L11C4)
		Me.Controls.Add(L11C5)
		Me.Controls.Add(L12C1)
		Me.Controls.Add(L12C2)
		Me.Controls.Add(L12C3)
		Me.Controls.Add(L12C4)
		Me.Controls.Add(L12C5)
		Me.Controls.Add(L13C1)
		Me.Controls.Add(L13C2)
		Me.Controls.Add(L13C3)
		Me.Controls.Add(L13C4)
		Me.Controls.Add(L13C5)
		Me.Controls.Add(L14C1)
		Me.Controls.Add(L14C2)
		Me.Controls.Add(L14C3)
		Me.Controls.Add(L14C4)
		Me.Controls.Add(L14C5)
		Me.Controls.Add(L15C1)
		Me.Controls.Add(L15C2)
		Me.Controls.Add(L15C3)
		Me.Controls.Add(L15C4)
		Me.Controls.Add(L15C5)
		Me.Controls.Add(L16C1)
		Me.Controls.Add(L16C2)
		Me.Controls.Add(L16C3)
		Me.Controls.Add(L16C4)
		Me.Controls.Add(L16C5)
		Me.Controls.Add(L17C1)
		Me.Controls.Add(L17C2)
		Me.Controls.Add(L17C3)
		Me.Controls.Add(L17C4)
		Me.Controls.Add(L17C5)
		Me.Controls.Add(L18C1)
		Me.Controls.Add(L18C2)
		Me.Controls.Add(L18C3)
		Me.Controls.Add(L18C4)
		Me.Controls.Add(L18C5)
		Me.Controls.Add(L19C1)
		Me.Controls.Add(L19C2)
		Me.Controls.Add(L19C3)
		Me.Controls.Add(L19C4)
		Me.Controls.Add(L19C5)
		Me.Controls.Add(L20C1)
		Me.Controls.Add(L20C2)
		Me.Controls.Add(L20C3)
		Me.Controls.Add(L20C4)
		Me.Controls.Add(L20C5)
		Me.Controls.Add(L21C1)
		Me.Controls.Add(L21C2)
		Me.Controls.Add(L21C3)
		Me.Controls.Add(L21C4)
		Me.Controls.Add(L21C5)
		Me.Controls.Add(L22C1)
		Me.Controls.Add(L22C2)
		Me.Controls.Add(L22C3)
		Me.Controls.Add(L22C4)
		Me.Controls.Add(L22C5)
		Me.Controls.Add(L23C1)
		Me.Controls.Add(L23C2)
		Me.Controls.Add(L23C3)
		Me.Controls.Add(L23C4)
		Me.Controls.Add(L23C5)
		Me.Controls.Add(L24C1)
		Me.Controls.Add(L24C2)
		Me.Controls.Add(L24C3)
		Me.Controls.Add(L24C4)
		Me.Controls.Add(L24C5)
		Me.Controls.Add(L25C1)
		Me.Controls.Add(L25C2)
		Me.Controls.Add(L25C3)
		Me.Controls.Add(L25C4)
		Me.Controls.Add(L25C5)
		Me.Controls.Add(L26C1)
		Me.Controls.Add(L26C2)
		Me.Controls.Add(L26C3)
		Me.Controls.Add(L26C4)
		Me.Controls.Add(L26C5)
		Me.Controls.Add(L27C1)
		Me.Controls.Add(L27C2)
		Me.Controls.Add(L27C3)
		Me.Controls.Add(L27C4)
		Me.Controls.Add(L27C5)
		Me.Controls.Add(L28C1)
		Me.Controls.Add(L28C2)
		Me.Controls.Add(L28C3)
		Me.Controls.Add(L28C4)
		Me.Controls.Add(L28C5)
		Me.Controls.Add(L29C1)
		Me.Controls.Add(L29C2)
		Me.Controls.Add(L29C3)
		Me.Controls.Add(L29C4)
		Me.Controls.Add(L29C5)
		Me.Controls.Add(L30C1)
		Me.Controls.Add(L30C2)
		Me.Controls.Add(L30C3)
		Me.Controls.Add(L30C4)
		Me.Controls.Add(L30C5)
		Me.Controls.Add(L31C1)
		Me.Controls.Add(L31C2)
		Me.Controls.Add(L31C3)
		Me.Controls.Add(L31C4)
		Me.Controls.Add(L31C5)
		Me.Controls.Add(L32C1)
		Me.Controls.Add(L32C2)
		Me.Controls.Add(L32C3)
		Me.Controls.Add(L32C4)
		Me.Controls.Add(L32C5)
		Me.Controls.Add(L33C1)
		Me.Controls.Add(L33C2)
		Me.Controls.Add(L33C3)
		Me.Controls.Add(L33C4)
		Me.Controls.Add(L33C5)
		Me.Controls.Add(L34C1)
		Me.Controls.Add(L34C2)
		Me.Controls.Add(L34C3)
		Me.Controls.Add(L34C4)
		Me.Controls.Add(L34C5)
		Me.Controls.Add(L35C1)
		Me.Controls.Add(L35C2)
		Me.Controls.Add(L35C3)
		Me.Controls.Add(L35C4)
		Me.Controls.Add(L35C5)
		Me.Controls.Add(L36C1)
		Me.Controls.Add(L36C2)
		Me.Controls.Add(L36C3)
		Me.Controls.Add(L36C4)
		Me.Controls.Add(L36C5)
		Me.Controls.Add(L37C1)
		Me.Controls.Add(L37C2)
		Me.Controls.Add(L37C3)
		Me.Controls.Add(L37C4)
		Me.Controls.Add(L37C5)
		Me.Controls.Add(L38C1)
		Me.Controls.Add(L38C2)
		Me.Controls.Add(L38C3)
		Me.Controls.Add(L38C4)
		Me.Controls.Add(L38C5)
		Me.Controls.Add(L39C1)
		Me.Controls.Add(L39C2)
		Me.Controls.Add(L39C3)
		Me.Controls.Add(L39C4)
		Me.Controls.Add(L39C5)
		Me.Controls.Add(L40C1)
		Me.Controls.Add(L40C2)
		Me.Controls.Add(L40C3)
		Me.Controls.Add(L40C4)
		Me.Controls.Add(L40C5)
		Me.Controls.Add(L41C1)
		Me.Controls.Add(L41C2)
		Me.Controls.Add(L41C3)
		Me.Controls.Add(L41C4)
		Me.Controls.Add(L41C5)
		Me.ShapeContainer1.Shapes.Add(_Surface_0)
		Me.Controls.Add(lblTitre)
		Me.Controls.Add(ShapeContainer1)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
