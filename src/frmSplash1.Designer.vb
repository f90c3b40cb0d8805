<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash1
	Inherits System.Windows.Forms.Form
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
	Public WithEvents lblLicenseTo As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.lblLicenseTo = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		Me.Text = ""
		Me.ClientSize = New System.Drawing.Size(400, 120)
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.ControlBox = False
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.Name = "frmSplash1"
		Me.lblLicenseTo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lblLicenseTo.Text = ""
		Me.lblLicenseTo.Size = New System.Drawing.Size(376, 96)
		Me.lblLicenseTo.Location = New System.Drawing.Point(12, 12)
		Me.lblLicenseTo.TabIndex = 0
		Me.lblLicenseTo.AutoSize = False
		Me.lblLicenseTo.Name = "lblLicenseTo"
		Me.Controls.Add(lblLicenseTo)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
