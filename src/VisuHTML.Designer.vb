<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisuHTML
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Imprimer As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MiseEnPage As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Enregistrer As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents sep1 As System.Windows.Forms.ToolStripSeparator
	Public WithEvents Fermer As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents _Edition_0 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public WithEvents brwWebBrowser As System.Windows.Forms.WebBrowser
	Public WithEvents timTimer As System.Windows.Forms.Timer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(VisuHTML))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
		Me._Edition_0 = New System.Windows.Forms.ToolStripMenuItem()
		Me.Imprimer = New System.Windows.Forms.ToolStripMenuItem()
		Me.MiseEnPage = New System.Windows.Forms.ToolStripMenuItem()
		Me.Enregistrer = New System.Windows.Forms.ToolStripMenuItem()
		Me.sep1 = New System.Windows.Forms.ToolStripSeparator()
		Me.Fermer = New System.Windows.Forms.ToolStripMenuItem()
		Me.brwWebBrowser = New System.Windows.Forms.WebBrowser()
		Me.timTimer = New System.Windows.Forms.Timer(components)
		Me.Edition = New Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray(components)
		Me.MainMenu1.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Edition, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.ClientSize = New System.Drawing.Size(436, 366)
		Me.Location = New System.Drawing.Point(204, 242)
		Me.Icon = CType(resources.GetObject("VisuHTML.Icon"), System.Drawing.Icon)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "VisuHTML"
		Me._Edition_0.Name = "_Edition_0"
		Me._Edition_0.Text = "&Edition"
		Me._Edition_0.Checked = False
		Me._Edition_0.Enabled = True
		Me._Edition_0.Visible = True
		Me.Imprimer.Name = "Imprimer"
		Me.Imprimer.Text = "Im&primer"
		Me.Imprimer.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P, System.Windows.Forms.Keys)
		Me.Imprimer.Checked = False
		Me.Imprimer.Enabled = True
		Me.Imprimer.Visible = True
		Me.MiseEnPage.Name = "MiseEnPage"
		Me.MiseEnPage.Text = "&Mise en page"
		Me.MiseEnPage.Checked = False
		Me.MiseEnPage.Enabled = True
		Me.MiseEnPage.Visible = True
		Me.Enregistrer.Name = "Enregistrer"
		Me.Enregistrer.Text = "Enregi&strer"
		Me.Enregistrer.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S, System.Windows.Forms.Keys)
		Me.Enregistrer.Checked = False
		Me.Enregistrer.Enabled = True
		Me.Enregistrer.Visible = True
		Me.sep1.Enabled = True
		Me.sep1.Visible = True
		Me.sep1.Name = "sep1"
		Me.Fermer.Name = "Fermer"
		Me.Fermer.Text = "Fermer et &quitter"
		Me.Fermer.ShortcutKeys = CType(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q, System.Windows.Forms.Keys)
		Me.Fermer.Checked = False
		Me.Fermer.Enabled = True
		Me.Fermer.Visible = True
		Me.brwWebBrowser.Size = New System.Drawing.Size(360, 329)
		Me.brwWebBrowser.Location = New System.Drawing.Point(3, 25)
		Me.brwWebBrowser.TabIndex = 0
		Me.brwWebBrowser.AllowWebBrowserDrop = False
		Me.brwWebBrowser.Name = "brwWebBrowser"
		Me.timTimer.Enabled = False
		Me.timTimer.Interval = 5
		Me.Controls.Add(brwWebBrowser)
		Me.Edition.SetIndex(_Edition_0, CType(0, Short))
		CType(Me.Edition, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem(){Me._Edition_0})
		Me._Edition_0.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem(){Me.Imprimer, Me.MiseEnPage, Me.Enregistrer, Me.sep1, Me.Fermer})
		Me.Controls.Add(MainMenu1)
		Me.MainMenu1.ResumeLayout(false)
		Me.ResumeLayout(false)
		Me.PerformLayout
	End Sub
	Public WithEvents Edition As Microsoft.VisualBasic.Compatibility.VB6.ToolStripMenuItemArray
#End Region 
End Class
