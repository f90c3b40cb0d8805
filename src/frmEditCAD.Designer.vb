<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditCAD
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
	Public WithEvents _LocalParcelle_2 As System.Windows.Forms.RadioButton
	Public WithEvents _LocalParcelle_1 As System.Windows.Forms.RadioButton
	Public WithEvents _LocalParcelle_0 As System.Windows.Forms.RadioButton
	Public WithEvents cmdQuitter As System.Windows.Forms.Button
	Public WithEvents cmdEditer As System.Windows.Forms.Button
	Public WithEvents _optEdition_0 As System.Windows.Forms.RadioButton
	Public WithEvents _optEdition_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optEdition_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optEdition_3 As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.Panel
	Public WithEvents lblEdit As System.Windows.Forms.Label
	Public WithEvents LocalParcelle As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optEdition As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEditCAD))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._LocalParcelle_2 = New System.Windows.Forms.RadioButton()
        Me._LocalParcelle_1 = New System.Windows.Forms.RadioButton()
        Me._LocalParcelle_0 = New System.Windows.Forms.RadioButton()
        Me.cmdQuitter = New System.Windows.Forms.Button()
        Me.cmdEditer = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me._optEdition_0 = New System.Windows.Forms.RadioButton()
        Me._optEdition_1 = New System.Windows.Forms.RadioButton()
        Me._optEdition_2 = New System.Windows.Forms.RadioButton()
        Me._optEdition_3 = New System.Windows.Forms.RadioButton()
        Me.lblEdit = New System.Windows.Forms.Label()
        Me.LocalParcelle = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optEdition = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.LocalParcelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optEdition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Sélection du document à éditer"
        Me.ClientSize = New System.Drawing.Size(310, 299)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Icon = CType(resources.GetObject("frmEditCAD.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmEditCAD"
        Me._LocalParcelle_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._LocalParcelle_2.Text = "Parcelle courante et ses locaux"
        Me._LocalParcelle_2.Size = New System.Drawing.Size(241, 17)
        Me._LocalParcelle_2.Location = New System.Drawing.Point(24, 232)
        Me._LocalParcelle_2.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me._LocalParcelle_2, "Parcelle courante")
        Me._LocalParcelle_2.Visible = False
        Me._LocalParcelle_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._LocalParcelle_2.BackColor = System.Drawing.SystemColors.Control
        Me._LocalParcelle_2.CausesValidation = True
        Me._LocalParcelle_2.Enabled = True
        Me._LocalParcelle_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LocalParcelle_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LocalParcelle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LocalParcelle_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._LocalParcelle_2.TabStop = True
        Me._LocalParcelle_2.Checked = False
        Me._LocalParcelle_2.Name = "_LocalParcelle_2"
        Me._LocalParcelle_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._LocalParcelle_1.Text = "Parcelle courante"
        Me._LocalParcelle_1.Size = New System.Drawing.Size(129, 17)
        Me._LocalParcelle_1.Location = New System.Drawing.Point(152, 208)
        Me._LocalParcelle_1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me._LocalParcelle_1, "Parcelle courante")
        Me._LocalParcelle_1.Visible = False
        Me._LocalParcelle_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._LocalParcelle_1.BackColor = System.Drawing.SystemColors.Control
        Me._LocalParcelle_1.CausesValidation = True
        Me._LocalParcelle_1.Enabled = True
        Me._LocalParcelle_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LocalParcelle_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LocalParcelle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LocalParcelle_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._LocalParcelle_1.TabStop = True
        Me._LocalParcelle_1.Checked = False
        Me._LocalParcelle_1.Name = "_LocalParcelle_1"
        Me._LocalParcelle_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._LocalParcelle_0.Text = "Local courant"
        Me._LocalParcelle_0.Size = New System.Drawing.Size(129, 17)
        Me._LocalParcelle_0.Location = New System.Drawing.Point(24, 208)
        Me._LocalParcelle_0.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me._LocalParcelle_0, "Local courant")
        Me._LocalParcelle_0.Visible = False
        Me._LocalParcelle_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._LocalParcelle_0.BackColor = System.Drawing.SystemColors.Control
        Me._LocalParcelle_0.CausesValidation = True
        Me._LocalParcelle_0.Enabled = True
        Me._LocalParcelle_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LocalParcelle_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LocalParcelle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LocalParcelle_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._LocalParcelle_0.TabStop = True
        Me._LocalParcelle_0.Checked = False
        Me._LocalParcelle_0.Name = "_LocalParcelle_0"
        Me.cmdQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdQuitter.Text = "&Quitter"
        Me.cmdQuitter.Size = New System.Drawing.Size(108, 27)
        Me.cmdQuitter.Location = New System.Drawing.Point(168, 264)
        Me.cmdQuitter.TabIndex = 2
        Me.cmdQuitter.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQuitter.CausesValidation = True
        Me.cmdQuitter.Enabled = True
        Me.cmdQuitter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdQuitter.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdQuitter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdQuitter.TabStop = True
        Me.cmdQuitter.Name = "cmdQuitter"
        Me.cmdEditer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdEditer.Text = "&Edition"
        Me.cmdEditer.Size = New System.Drawing.Size(108, 27)
        Me.cmdEditer.Location = New System.Drawing.Point(40, 264)
        Me.cmdEditer.TabIndex = 1
        Me.cmdEditer.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEditer.CausesValidation = True
        Me.cmdEditer.Enabled = True
        Me.cmdEditer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEditer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdEditer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEditer.TabStop = True
        Me.cmdEditer.Name = "cmdEditer"
        Me.Frame1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Frame1.Size = New System.Drawing.Size(305, 153)
        Me.Frame1.Location = New System.Drawing.Point(0, 48)
        Me.Frame1.TabIndex = 5
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Enabled = True
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Visible = True
        Me.Frame1.Name = "Frame1"
        Me._optEdition_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_0.Text = "Relevé de Propriété destiné au(x) propriétaire(s)"
        Me._optEdition_0.Size = New System.Drawing.Size(303, 34)
        Me._optEdition_0.Location = New System.Drawing.Point(8, 0)
        Me._optEdition_0.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me._optEdition_0, "Relevé de Propriété complet")
        Me._optEdition_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_0.BackColor = System.Drawing.SystemColors.Control
        Me._optEdition_0.CausesValidation = True
        Me._optEdition_0.Enabled = True
        Me._optEdition_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optEdition_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optEdition_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optEdition_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optEdition_0.TabStop = True
        Me._optEdition_0.Checked = False
        Me._optEdition_0.Visible = True
        Me._optEdition_0.Name = "_optEdition_0"
        Me._optEdition_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_1.Text = "Relevé de Propriété destiné aux tiers"
        Me._optEdition_1.Size = New System.Drawing.Size(303, 34)
        Me._optEdition_1.Location = New System.Drawing.Point(8, 41)
        Me._optEdition_1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me._optEdition_1, "Relevé de Propriété restreint")
        Me._optEdition_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_1.BackColor = System.Drawing.SystemColors.Control
        Me._optEdition_1.CausesValidation = True
        Me._optEdition_1.Enabled = True
        Me._optEdition_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optEdition_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optEdition_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optEdition_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optEdition_1.TabStop = True
        Me._optEdition_1.Checked = False
        Me._optEdition_1.Visible = True
        Me._optEdition_1.Name = "_optEdition_1"
        Me._optEdition_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_2.Text = "Descriptif d'un local"
        Me._optEdition_2.Size = New System.Drawing.Size(277, 34)
        Me._optEdition_2.Location = New System.Drawing.Point(8, 81)
        Me._optEdition_2.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me._optEdition_2, "Descriptif d'un local")
        Me._optEdition_2.Visible = False
        Me._optEdition_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_2.BackColor = System.Drawing.SystemColors.Control
        Me._optEdition_2.CausesValidation = True
        Me._optEdition_2.Enabled = True
        Me._optEdition_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optEdition_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optEdition_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optEdition_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optEdition_2.TabStop = True
        Me._optEdition_2.Checked = False
        Me._optEdition_2.Name = "_optEdition_2"
        Me._optEdition_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_3.Text = "Relevé de propriété limité à un bien"
        Me._optEdition_3.Size = New System.Drawing.Size(277, 34)
        Me._optEdition_3.Location = New System.Drawing.Point(8, 121)
        Me._optEdition_3.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me._optEdition_3, "Relevé de propriété limité à un bien")
        Me._optEdition_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optEdition_3.BackColor = System.Drawing.SystemColors.Control
        Me._optEdition_3.CausesValidation = True
        Me._optEdition_3.Enabled = True
        Me._optEdition_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optEdition_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optEdition_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optEdition_3.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optEdition_3.TabStop = True
        Me._optEdition_3.Checked = False
        Me._optEdition_3.Visible = True
        Me._optEdition_3.Name = "_optEdition_3"
        Me.lblEdit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblEdit.BackColor = System.Drawing.Color.Transparent
        Me.lblEdit.Text = "Sélectionnez le type d'édition"
        Me.lblEdit.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lblEdit.Size = New System.Drawing.Size(276, 24)
        Me.lblEdit.Location = New System.Drawing.Point(19, 7)
        Me.lblEdit.TabIndex = 0
        Me.lblEdit.Enabled = True
        Me.lblEdit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEdit.UseMnemonic = True
        Me.lblEdit.Visible = True
        Me.lblEdit.AutoSize = True
        Me.lblEdit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblEdit.Name = "lblEdit"
        Me.Controls.Add(_LocalParcelle_2)
        Me.Controls.Add(_LocalParcelle_1)
        Me.Controls.Add(_LocalParcelle_0)
        Me.Controls.Add(cmdQuitter)
        Me.Controls.Add(cmdEditer)
        Me.Controls.Add(Frame1)
        Me.Controls.Add(lblEdit)
        Me.Frame1.Controls.Add(_optEdition_0)
        Me.Frame1.Controls.Add(_optEdition_1)
        Me.Frame1.Controls.Add(_optEdition_2)
        Me.Frame1.Controls.Add(_optEdition_3)
        Me.LocalParcelle.SetIndex(_LocalParcelle_2, CType(2, Short))
        Me.LocalParcelle.SetIndex(_LocalParcelle_1, CType(1, Short))
        Me.LocalParcelle.SetIndex(_LocalParcelle_0, CType(0, Short))
        Me.optEdition.SetIndex(_optEdition_0, CType(0, Short))
        Me.optEdition.SetIndex(_optEdition_1, CType(1, Short))
        Me.optEdition.SetIndex(_optEdition_2, CType(2, Short))
        Me.optEdition.SetIndex(_optEdition_3, CType(3, Short))
        CType(Me.optEdition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalParcelle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
