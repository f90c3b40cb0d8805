Partial Class frmCotisIFER
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		'
		'_Label3_2
		'
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(56, 17)
		Me._Label3_2.TabIndex = 274
		Me._Label3_2.Text = "21,19 €"
		Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label3_0
		'
		Me._Label3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(0, 411)
		Me._Label3_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(583, 33)
		Me._Label3_0.TabIndex = 243
		Me._Label3_0.Text = "Total IFER 1599 quater B hors frais de gestion"
		'
		'_Label3_99
		'
		Me._Label3_99.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_99.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_99.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_99, CType(99, Short))
		Me._Label3_99.Location = New System.Drawing.Point(256, 383)
		Me._Label3_99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_99.Name = "_Label3_99"
		Me._Label3_99.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_99.Size = New System.Drawing.Size(583, 29)
		Me._Label3_99.TabIndex = 194
		Me._Label3_99.Text = "Total IFER 1599 quater B après frais de gestion (FG)"
		'
		'_Label3_19
		'
		Me._Label3_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_19, CType(19, Short))
		Me._Label3_19.Location = New System.Drawing.Point(256, 108)
		Me._Label3_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_19.Name = "_Label3_19"
		Me._Label3_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_19.Size = New System.Drawing.Size(583, 32)
		Me._Label3_19.TabIndex = 175
		Me._Label3_19.Text = "Total IFER 1519 G après frais de gestion (FG)"
		'
		'_Label3_114
		'
		Me._Label3_114.BackColor = System.Drawing.Color.Transparent
		Me._Label3_114.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_114.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_114, CType(114, Short))
		Me._Label3_114.Location = New System.Drawing.Point(3, 384)
		Me._Label3_114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_114.Name = "_Label3_114"
		Me._Label3_114.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_114.Size = New System.Drawing.Size(133, 33)
		Me._Label3_114.TabIndex = 193
		Me._Label3_114.Text = " Frais de gestion"
		'
		'_Label3_155
		'
		Me._Label3_155.AutoSize = True
		Me._Label3_155.BackColor = System.Drawing.Color.Transparent
		Me._Label3_155.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_155.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_155, CType(155, Short))
		Me._Label3_155.Location = New System.Drawing.Point(612, 315)
		Me._Label3_155.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_155.MaximumSize = New System.Drawing.Size(60, 17)
		Me._Label3_155.Name = "_Label3_155"
		Me._Label3_155.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_155.Size = New System.Drawing.Size(56, 17)
		Me._Label3_155.TabIndex = 192
		Me._Label3_155.Text = "21,19 €"
		Me._Label3_155.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label3_158
		'
		Me._Label3_158.BackColor = System.Drawing.Color.Transparent
		Me._Label3_158.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_158.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_158, CType(158, Short))
		Me._Label3_158.Location = New System.Drawing.Point(3, 315)
		Me._Label3_158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_158.Name = "_Label3_158"
		Me._Label3_158.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_158.Size = New System.Drawing.Size(393, 25)
		Me._Label3_158.TabIndex = 191
		Me._Label3_158.Text = " Répartiteurs principaux boucle locale cuivre"
		'
		'_Label3_167
		'
		Me._Label3_167.BackColor = System.Drawing.Color.Transparent
		Me._Label3_167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_167.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_167.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_167, CType(167, Short))
		Me._Label3_167.Location = New System.Drawing.Point(404, 0)
		Me._Label3_167.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_167.Name = "_Label3_167"
		Me._Label3_167.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_167.Size = New System.Drawing.Size(159, 440)
		Me._Label3_167.TabIndex = 183
		Me._Label3_167.Text = "Éléments d'assiette"
		Me._Label3_167.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_12
		'
		Me._Label3_12.AutoSize = True
		Me._Label3_12.BackColor = System.Drawing.Color.Transparent
		Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
		Me._Label3_12.Location = New System.Drawing.Point(615, 54)
		Me._Label3_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_12.MaximumSize = New System.Drawing.Size(67, 17)
		Me._Label3_12.Name = "_Label3_12"
		Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_12.Size = New System.Drawing.Size(64, 17)
		Me._Label3_12.TabIndex = 180
		Me._Label3_12.Text = "56 137 €"
		Me._Label3_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label3_13
		'
		Me._Label3_13.AutoSize = True
		Me._Label3_13.BackColor = System.Drawing.Color.Transparent
		Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
		Me._Label3_13.Location = New System.Drawing.Point(615, 30)
		Me._Label3_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_13.MaximumSize = New System.Drawing.Size(67, 17)
		Me._Label3_13.Name = "_Label3_13"
		Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_13.Size = New System.Drawing.Size(64, 17)
		Me._Label3_13.TabIndex = 179
		Me._Label3_13.Text = "16 124 €"
		Me._Label3_13.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label3_17
		'
		Me._Label3_17.AutoSize = True
		Me._Label3_17.BackColor = System.Drawing.Color.Transparent
		Me._Label3_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_17, CType(17, Short))
		Me._Label3_17.Location = New System.Drawing.Point(610, 79)
		Me._Label3_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_17.MaximumSize = New System.Drawing.Size(75, 17)
		Me._Label3_17.Name = "_Label3_17"
		Me._Label3_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_17.Size = New System.Drawing.Size(72, 17)
		Me._Label3_17.TabIndex = 177
		Me._Label3_17.Text = "165 420 €"
		Me._Label3_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label3_18
		'
		Me._Label3_18.BackColor = System.Drawing.Color.Transparent
		Me._Label3_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_18, CType(18, Short))
		Me._Label3_18.Location = New System.Drawing.Point(3, 113)
		Me._Label3_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_18.Name = "_Label3_18"
		Me._Label3_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_18.Size = New System.Drawing.Size(133, 27)
		Me._Label3_18.TabIndex = 176
		Me._Label3_18.Text = " Frais de gestion"
		'
		'_Label3_21
		'
		Me._Label3_21.BackColor = System.Drawing.Color.Transparent
		Me._Label3_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_21, CType(21, Short))
		Me._Label3_21.Location = New System.Drawing.Point(256, 143)
		Me._Label3_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_21.Name = "_Label3_21"
		Me._Label3_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_21.Size = New System.Drawing.Size(149, 20)
		Me._Label3_21.TabIndex = 173
		Me._Label3_21.Text = " Part interco. HFG"
		'
		'_Label3_15
		'
		Me._Label3_15.BackColor = System.Drawing.Color.Transparent
		Me._Label3_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_15, CType(15, Short))
		Me._Label3_15.Location = New System.Drawing.Point(21, 58)
		Me._Label3_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_15.Name = "_Label3_15"
		Me._Label3_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_15.Size = New System.Drawing.Size(382, 18)
		Me._Label3_15.TabIndex = 181
		Me._Label3_15.Text = " Transfo élect : tension > 130 kV et <= 350 kV"
		'
		'_Label3_16
		'
		Me._Label3_16.BackColor = System.Drawing.Color.Transparent
		Me._Label3_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_16, CType(16, Short))
		Me._Label3_16.Location = New System.Drawing.Point(21, 79)
		Me._Label3_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_16.Name = "_Label3_16"
		Me._Label3_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_16.Size = New System.Drawing.Size(375, 19)
		Me._Label3_16.TabIndex = 178
		Me._Label3_16.Text = " Transfo élect : tension > à 350 kV"
		'
		'_Label3_14
		'
		Me._Label3_14.BackColor = System.Drawing.Color.Transparent
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label3_14.Location = New System.Drawing.Point(21, 34)
		Me._Label3_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(382, 24)
		Me._Label3_14.TabIndex = 182
		Me._Label3_14.Text = " Transfo élect : tension > 50 kV et <=130 kV"
		'
		'_Label3_170
		'
		Me._Label3_170.BackColor = System.Drawing.Color.Transparent
		Me._Label3_170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_170.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_170.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_170, CType(170, Short))
		Me._Label3_170.Location = New System.Drawing.Point(563, 0)
		Me._Label3_170.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_170.Name = "_Label3_170"
		Me._Label3_170.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_170.Size = New System.Drawing.Size(149, 445)
		Me._Label3_170.TabIndex = 186
		Me._Label3_170.Text = "Tarif unitaire"
		Me._Label3_170.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_168
		'
		Me._Label3_168.BackColor = System.Drawing.Color.Transparent
		Me._Label3_168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_168.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_168.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_168, CType(168, Short))
		Me._Label3_168.Location = New System.Drawing.Point(711, 0)
		Me._Label3_168.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_168.Name = "_Label3_168"
		Me._Label3_168.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_168.Size = New System.Drawing.Size(130, 445)
		Me._Label3_168.TabIndex = 184
		Me._Label3_168.Text = "Cotisations"
		Me._Label3_168.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_23
		'
		Me._Label3_23.BackColor = System.Drawing.Color.Transparent
		Me._Label3_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
		Me._Label3_23.Location = New System.Drawing.Point(0, 286)
		Me._Label3_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_23.Name = "_Label3_23"
		Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_23.Size = New System.Drawing.Size(405, 160)
		Me._Label3_23.TabIndex = 280
		Me._Label3_23.Text = " Cotisations IFER 1599 quater B"
		'
		'_Label3_171
		'
		Me._Label3_171.BackColor = System.Drawing.Color.Transparent
		Me._Label3_171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_171.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_171.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label3_171.Location = New System.Drawing.Point(0, 167)
		Me._Label3_171.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_171.Name = "_Label3_171"
		Me._Label3_171.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_171.Size = New System.Drawing.Size(838, 278)
		Me._Label3_171.TabIndex = 195
		Me._Label3_171.Text = " Cotisations IFER 1519 HB"
		'
		'_Label3_20
		'
		Me._Label3_20.BackColor = System.Drawing.Color.Transparent
		Me._Label3_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_20, CType(20, Short))
		Me._Label3_20.Location = New System.Drawing.Point(4, 143)
		Me._Label3_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_20.Name = "_Label3_20"
		Me._Label3_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_20.Size = New System.Drawing.Size(143, 26)
		Me._Label3_20.TabIndex = 174
		Me._Label3_20.Text = " Part commune HFG"
		'
		'_Label3_169
		'
		Me._Label3_169.BackColor = System.Drawing.Color.Transparent
		Me._Label3_169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_169.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_169.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_169, CType(169, Short))
		Me._Label3_169.Location = New System.Drawing.Point(0, 0)
		Me._Label3_169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_169.Name = "_Label3_169"
		Me._Label3_169.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_169.Size = New System.Drawing.Size(405, 440)
		Me._Label3_169.TabIndex = 185
		Me._Label3_169.Text = " Cotisations IFER 1519 G"
		'
		'frmIFERA
		'
		Me.frmIFERA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.frmIFERA.Controls.Add(Me.bn07aa)
		Me.frmIFERA.Controls.Add(Me.Label26)
		Me.frmIFERA.Controls.Add(Me.Label17)
		Me.frmIFERA.Controls.Add(Me.Label1)
		Me.frmIFERA.Controls.Add(Me.mntpg6)
		Me.frmIFERA.Controls.Add(Me.qutpg6)
		Me.frmIFERA.Controls.Add(Me.modpg6)
		Me.frmIFERA.Controls.Add(Me.mocug6)
		Me.frmIFERA.Controls.Add(Me.mocng6)
		Me.frmIFERA.Controls.Add(Me.mctpgz)
		Me.frmIFERA.Controls.Add(Me.motpgn)
		Me.frmIFERA.Controls.Add(Me.bn10ac)
		Me.frmIFERA.Controls.Add(Me.mocng5)
		Me.frmIFERA.Controls.Add(Me.mocug5)
		Me.frmIFERA.Controls.Add(Me.modpg5)
		Me.frmIFERA.Controls.Add(Me.mocug4)
		Me.frmIFERA.Controls.Add(Me.mocng4)
		Me.frmIFERA.Controls.Add(Me.modpg3)
		Me.frmIFERA.Controls.Add(Me.mocug3)
		Me.frmIFERA.Controls.Add(Me.mocng3)
		Me.frmIFERA.Controls.Add(Me.mocug1)
		Me.frmIFERA.Controls.Add(Me.mocng1)
		Me.frmIFERA.Controls.Add(Me.mocng2)
		Me.frmIFERA.Controls.Add(Me.mocug2)
		Me.frmIFERA.Controls.Add(Me.modpg2)
		Me.frmIFERA.Controls.Add(Me.qutpg5)
		Me.frmIFERA.Controls.Add(Me.mntpg5)
		Me.frmIFERA.Controls.Add(Me.txcng4)
		Me.frmIFERA.Controls.Add(Me.qutpg4)
		Me.frmIFERA.Controls.Add(Me.mntpg4)
		Me.frmIFERA.Controls.Add(Me.qutpg3)
		Me.frmIFERA.Controls.Add(Me.mntpg3)
		Me.frmIFERA.Controls.Add(Me.txcng2)
		Me.frmIFERA.Controls.Add(Me.qutpg2)
		Me.frmIFERA.Controls.Add(Me.mntpg2)
		Me.frmIFERA.Controls.Add(Me.txcng1)
		Me.frmIFERA.Controls.Add(Me.qutpg1)
		Me.frmIFERA.Controls.Add(Me.mntpg1)
		Me.frmIFERA.Controls.Add(Me._Label4_4)
		Me.frmIFERA.Controls.Add(Me._Label7_17)
		Me.frmIFERA.Controls.Add(Me._Label7_10)
		Me.frmIFERA.Controls.Add(Me._Label7_4)
		Me.frmIFERA.Controls.Add(Me.lbl_mctpgz)
		Me.frmIFERA.Controls.Add(Me.lbl_bn10ac)
		Me.frmIFERA.Controls.Add(Me._Label7_16)
		Me.frmIFERA.Controls.Add(Me._Label7_15)
		Me.frmIFERA.Controls.Add(Me._Label7_14)
		Me.frmIFERA.Controls.Add(Me._Label7_9)
		Me.frmIFERA.Controls.Add(Me._Label7_8)
		Me.frmIFERA.Controls.Add(Me._Label7_7)
		Me.frmIFERA.Controls.Add(Me._Label7_6)
		Me.frmIFERA.Controls.Add(Me._Label7_5)
		Me.frmIFERA.Controls.Add(Me._Label7_2)
		Me.frmIFERA.Controls.Add(Me._Label7_0)
		Me.frmIFERA.Controls.Add(Me._Label7_142)
		Me.frmIFERA.Controls.Add(Me._Label7_141)
		Me.frmIFERA.Controls.Add(Me._Label7_140)
		Me.frmIFERA.Controls.Add(Me._Label7_136)
		Me.frmIFERA.Controls.Add(Me._Label7_134)
		Me.frmIFERA.Controls.Add(Me._Label7_132)
		Me.frmIFERA.Controls.Add(Me._Label7_130)
		Me.frmIFERA.Controls.Add(Me._Label7_125)
		Me.frmIFERA.Controls.Add(Me._Label7_123)
		Me.frmIFERA.Controls.Add(Me._Label7_131)
		Me.frmIFERA.Controls.Add(Me._Label7_133)
		Me.frmIFERA.Controls.Add(Me._Label3_135)
		Me.frmIFERA.Controls.Add(Me._Label7_129)
		Me.frmIFERA.Controls.Add(Me._Label7_127)
		Me.frmIFERA.Controls.Add(Me._Label7_137)
		Me.frmIFERA.Controls.Add(Me.lbl_motpgn)
		Me.frmIFERA.Controls.Add(Me._Label7_126)
		Me.frmIFERA.Controls.Add(Me._Label7_3)
		Me.frmIFERA.Controls.Add(Me.ShapeContainer2)
		Me.frmIFERA.Controls.Add(Me._Label7_18)
		Me.frmIFERA.Controls.Add(Me.Label13)
		Me.frmIFERA.Controls.Add(Me.Label11)
		Me.frmIFERA.Controls.Add(Me.Label14)
		Me.frmIFERA.Controls.Add(Me.Label12)
		Me.frmIFERA.Controls.Add(Me.Label8)
		Me.frmIFERA.Controls.Add(Me.Label9)
		Me.frmIFERA.Controls.Add(Me.Label10)
		Me.frmIFERA.Controls.Add(Me.Label20)
		Me.frmIFERA.Controls.Add(Me.Label22)
		Me.frmIFERA.Controls.Add(Me.Label19)
		Me.frmIFERA.Controls.Add(Me.Label6)
		Me.frmIFERA.Controls.Add(Me.Label15)
		Me.frmIFERA.Controls.Add(Me.Label16)
		Me.frmIFERA.Controls.Add(Me.Label18)
		Me.frmIFERA.Controls.Add(Me.Label31)
		Me.frmIFERA.Controls.Add(Me.Label2)
		Me.frmIFERA.Controls.Add(Me.Label23)
		Me.frmIFERA.Controls.Add(Me.Label24)
		Me.frmIFERA.Controls.Add(Me.Label21)
		Me.frmIFERA.Controls.Add(Me.Label25)
		Me.frmIFERA.Controls.Add(Me.Label28)
		Me.frmIFERA.Controls.Add(Me.Label27)
		Me.frmIFERA.Controls.Add(Me.Label29)
		Me.frmIFERA.Controls.Add(Me.Label30)
		Me.frmIFERA.Controls.Add(Me.Label32)
		Me.frmIFERA.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmIFERA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmIFERA.Location = New System.Drawing.Point(0, 49)
		Me.frmIFERA.Margin = New System.Windows.Forms.Padding(4)
		Me.frmIFERA.Name = "frmIFERA"
		Me.frmIFERA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmIFERA.Size = New System.Drawing.Size(1068, 612)
		Me.frmIFERA.TabIndex = 38
		Me.frmIFERA.Text = "Frame1"
		'
		'bn07aa
		'
		Me.bn07aa.AcceptsReturn = True
		Me.bn07aa.BackColor = System.Drawing.SystemColors.Window
		Me.bn07aa.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn07aa.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bn07aa.Location = New System.Drawing.Point(618, 42)
		Me.bn07aa.Margin = New System.Windows.Forms.Padding(4)
		Me.bn07aa.MaximumSize = New System.Drawing.Size(100, 23)
		Me.bn07aa.MaxLength = 0
		Me.bn07aa.Name = "bn07aa"
		Me.bn07aa.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn07aa.Size = New System.Drawing.Size(70, 22)
		Me.bn07aa.TabIndex = 328
		Me.bn07aa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.BackColor = System.Drawing.Color.Transparent
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(687, 44)
		Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label26.MaximumSize = New System.Drawing.Size(65, 23)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(16, 17)
		Me.Label26.TabIndex = 327
		Me.Label26.Text = "€"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label17.Location = New System.Drawing.Point(605, 36)
		Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(128, 54)
		Me.Label17.TabIndex = 325
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(643, 3)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.MaximumSize = New System.Drawing.Size(47, 17)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(44, 17)
		Me.Label1.TabIndex = 296
		Me.Label1.Text = "Tarifs"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'mntpg6
		'
		Me.mntpg6.AcceptsReturn = True
		Me.mntpg6.BackColor = System.Drawing.SystemColors.Window
		Me.mntpg6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpg6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpg6.Location = New System.Drawing.Point(736, 303)
		Me.mntpg6.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpg6.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpg6.MaxLength = 0
		Me.mntpg6.Name = "mntpg6"
		Me.mntpg6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpg6.Size = New System.Drawing.Size(99, 22)
		Me.mntpg6.TabIndex = 248
		Me.mntpg6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpg6
		'
		Me.qutpg6.AcceptsReturn = True
		Me.qutpg6.BackColor = System.Drawing.SystemColors.Window
		Me.qutpg6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpg6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpg6.Location = New System.Drawing.Point(512, 303)
		Me.qutpg6.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpg6.MaximumSize = New System.Drawing.Size(160, 22)
		Me.qutpg6.MaxLength = 0
		Me.qutpg6.Name = "qutpg6"
		Me.qutpg6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpg6.Size = New System.Drawing.Size(84, 22)
		Me.qutpg6.TabIndex = 247
		Me.qutpg6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'modpg6
		'
		Me.modpg6.AcceptsReturn = True
		Me.modpg6.BackColor = System.Drawing.SystemColors.Window
		Me.modpg6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.modpg6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.modpg6.Location = New System.Drawing.Point(736, 327)
		Me.modpg6.Margin = New System.Windows.Forms.Padding(4)
		Me.modpg6.MaximumSize = New System.Drawing.Size(160, 22)
		Me.modpg6.MaxLength = 0
		Me.modpg6.Name = "modpg6"
		Me.modpg6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.modpg6.Size = New System.Drawing.Size(99, 22)
		Me.modpg6.TabIndex = 246
		Me.modpg6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocug6
		'
		Me.mocug6.AcceptsReturn = True
		Me.mocug6.BackColor = System.Drawing.SystemColors.Window
		Me.mocug6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocug6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocug6.Location = New System.Drawing.Point(512, 327)
		Me.mocug6.Margin = New System.Windows.Forms.Padding(4)
		Me.mocug6.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocug6.MaxLength = 0
		Me.mocug6.Name = "mocug6"
		Me.mocug6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocug6.Size = New System.Drawing.Size(84, 22)
		Me.mocug6.TabIndex = 245
		Me.mocug6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocng6
		'
		Me.mocng6.AcceptsReturn = True
		Me.mocng6.BackColor = System.Drawing.SystemColors.Window
		Me.mocng6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocng6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocng6.Location = New System.Drawing.Point(259, 325)
		Me.mocng6.Margin = New System.Windows.Forms.Padding(4)
		Me.mocng6.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocng6.MaxLength = 0
		Me.mocng6.Name = "mocng6"
		Me.mocng6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocng6.Size = New System.Drawing.Size(99, 22)
		Me.mocng6.TabIndex = 244
		Me.mocng6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mctpgz
		'
		Me.mctpgz.AcceptsReturn = True
		Me.mctpgz.BackColor = System.Drawing.SystemColors.Window
		Me.mctpgz.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctpgz.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctpgz.Location = New System.Drawing.Point(741, 391)
		Me.mctpgz.Margin = New System.Windows.Forms.Padding(4)
		Me.mctpgz.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mctpgz.MaxLength = 0
		Me.mctpgz.Name = "mctpgz"
		Me.mctpgz.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctpgz.Size = New System.Drawing.Size(93, 22)
		Me.mctpgz.TabIndex = 240
		Me.mctpgz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpgn
		'
		Me.motpgn.AcceptsReturn = True
		Me.motpgn.BackColor = System.Drawing.SystemColors.Window
		Me.motpgn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpgn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpgn.Location = New System.Drawing.Point(736, 359)
		Me.motpgn.Margin = New System.Windows.Forms.Padding(4)
		Me.motpgn.MaximumSize = New System.Drawing.Size(160, 22)
		Me.motpgn.MaxLength = 0
		Me.motpgn.Name = "motpgn"
		Me.motpgn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpgn.Size = New System.Drawing.Size(99, 22)
		Me.motpgn.TabIndex = 239
		Me.motpgn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bn10ac
		'
		Me.bn10ac.AcceptsReturn = True
		Me.bn10ac.BackColor = System.Drawing.SystemColors.Window
		Me.bn10ac.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10ac.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10ac.Location = New System.Drawing.Point(387, 359)
		Me.bn10ac.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10ac.MaximumSize = New System.Drawing.Size(160, 22)
		Me.bn10ac.MaxLength = 0
		Me.bn10ac.Name = "bn10ac"
		Me.bn10ac.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10ac.Size = New System.Drawing.Size(105, 22)
		Me.bn10ac.TabIndex = 237
		Me.bn10ac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocng5
		'
		Me.mocng5.AcceptsReturn = True
		Me.mocng5.BackColor = System.Drawing.SystemColors.Window
		Me.mocng5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocng5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocng5.Location = New System.Drawing.Point(259, 276)
		Me.mocng5.Margin = New System.Windows.Forms.Padding(4)
		Me.mocng5.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocng5.MaxLength = 0
		Me.mocng5.Name = "mocng5"
		Me.mocng5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocng5.Size = New System.Drawing.Size(99, 22)
		Me.mocng5.TabIndex = 236
		Me.mocng5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocug5
		'
		Me.mocug5.AcceptsReturn = True
		Me.mocug5.BackColor = System.Drawing.SystemColors.Window
		Me.mocug5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocug5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocug5.Location = New System.Drawing.Point(512, 276)
		Me.mocug5.Margin = New System.Windows.Forms.Padding(4)
		Me.mocug5.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocug5.MaxLength = 0
		Me.mocug5.Name = "mocug5"
		Me.mocug5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocug5.Size = New System.Drawing.Size(84, 22)
		Me.mocug5.TabIndex = 235
		Me.mocug5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'modpg5
		'
		Me.modpg5.AcceptsReturn = True
		Me.modpg5.BackColor = System.Drawing.SystemColors.Window
		Me.modpg5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.modpg5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.modpg5.Location = New System.Drawing.Point(736, 276)
		Me.modpg5.Margin = New System.Windows.Forms.Padding(4)
		Me.modpg5.MaximumSize = New System.Drawing.Size(160, 22)
		Me.modpg5.MaxLength = 0
		Me.modpg5.Name = "modpg5"
		Me.modpg5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.modpg5.Size = New System.Drawing.Size(99, 22)
		Me.modpg5.TabIndex = 233
		Me.modpg5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocug4
		'
		Me.mocug4.AcceptsReturn = True
		Me.mocug4.BackColor = System.Drawing.SystemColors.Window
		Me.mocug4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocug4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocug4.Location = New System.Drawing.Point(512, 223)
		Me.mocug4.Margin = New System.Windows.Forms.Padding(4)
		Me.mocug4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocug4.MaxLength = 0
		Me.mocug4.Name = "mocug4"
		Me.mocug4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocug4.Size = New System.Drawing.Size(84, 22)
		Me.mocug4.TabIndex = 225
		Me.mocug4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocng4
		'
		Me.mocng4.AcceptsReturn = True
		Me.mocng4.BackColor = System.Drawing.SystemColors.Window
		Me.mocng4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocng4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocng4.Location = New System.Drawing.Point(259, 223)
		Me.mocng4.Margin = New System.Windows.Forms.Padding(4)
		Me.mocng4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocng4.MaxLength = 0
		Me.mocng4.Name = "mocng4"
		Me.mocng4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocng4.Size = New System.Drawing.Size(99, 22)
		Me.mocng4.TabIndex = 224
		Me.mocng4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'modpg3
		'
		Me.modpg3.AcceptsReturn = True
		Me.modpg3.BackColor = System.Drawing.SystemColors.Window
		Me.modpg3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.modpg3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.modpg3.Location = New System.Drawing.Point(736, 170)
		Me.modpg3.Margin = New System.Windows.Forms.Padding(4)
		Me.modpg3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.modpg3.MaxLength = 0
		Me.modpg3.Name = "modpg3"
		Me.modpg3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.modpg3.Size = New System.Drawing.Size(99, 22)
		Me.modpg3.TabIndex = 220
		Me.modpg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocug3
		'
		Me.mocug3.AcceptsReturn = True
		Me.mocug3.BackColor = System.Drawing.SystemColors.Window
		Me.mocug3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocug3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocug3.Location = New System.Drawing.Point(512, 170)
		Me.mocug3.Margin = New System.Windows.Forms.Padding(4)
		Me.mocug3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocug3.MaxLength = 0
		Me.mocug3.Name = "mocug3"
		Me.mocug3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocug3.Size = New System.Drawing.Size(84, 22)
		Me.mocug3.TabIndex = 219
		Me.mocug3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocng3
		'
		Me.mocng3.AcceptsReturn = True
		Me.mocng3.BackColor = System.Drawing.SystemColors.Window
		Me.mocng3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocng3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocng3.Location = New System.Drawing.Point(259, 170)
		Me.mocng3.Margin = New System.Windows.Forms.Padding(4)
		Me.mocng3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocng3.MaxLength = 0
		Me.mocng3.Name = "mocng3"
		Me.mocng3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocng3.Size = New System.Drawing.Size(99, 22)
		Me.mocng3.TabIndex = 218
		Me.mocng3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocug1
		'
		Me.mocug1.AcceptsReturn = True
		Me.mocug1.BackColor = System.Drawing.SystemColors.Window
		Me.mocug1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocug1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocug1.Location = New System.Drawing.Point(512, 65)
		Me.mocug1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocug1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocug1.MaxLength = 0
		Me.mocug1.Name = "mocug1"
		Me.mocug1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocug1.Size = New System.Drawing.Size(84, 22)
		Me.mocug1.TabIndex = 215
		Me.mocug1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocng1
		'
		Me.mocng1.AcceptsReturn = True
		Me.mocng1.BackColor = System.Drawing.SystemColors.Window
		Me.mocng1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocng1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocng1.Location = New System.Drawing.Point(259, 64)
		Me.mocng1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocng1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocng1.MaxLength = 0
		Me.mocng1.Name = "mocng1"
		Me.mocng1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocng1.Size = New System.Drawing.Size(99, 22)
		Me.mocng1.TabIndex = 214
		Me.mocng1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocng2
		'
		Me.mocng2.AcceptsReturn = True
		Me.mocng2.BackColor = System.Drawing.SystemColors.Window
		Me.mocng2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocng2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocng2.Location = New System.Drawing.Point(259, 118)
		Me.mocng2.Margin = New System.Windows.Forms.Padding(4)
		Me.mocng2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocng2.MaxLength = 0
		Me.mocng2.Name = "mocng2"
		Me.mocng2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocng2.Size = New System.Drawing.Size(99, 22)
		Me.mocng2.TabIndex = 118
		Me.mocng2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mocug2
		'
		Me.mocug2.AcceptsReturn = True
		Me.mocug2.BackColor = System.Drawing.SystemColors.Window
		Me.mocug2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocug2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocug2.Location = New System.Drawing.Point(512, 118)
		Me.mocug2.Margin = New System.Windows.Forms.Padding(4)
		Me.mocug2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocug2.MaxLength = 0
		Me.mocug2.Name = "mocug2"
		Me.mocug2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocug2.Size = New System.Drawing.Size(84, 22)
		Me.mocug2.TabIndex = 117
		Me.mocug2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'modpg2
		'
		Me.modpg2.AcceptsReturn = True
		Me.modpg2.BackColor = System.Drawing.SystemColors.Window
		Me.modpg2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.modpg2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.modpg2.Location = New System.Drawing.Point(736, 118)
		Me.modpg2.Margin = New System.Windows.Forms.Padding(4)
		Me.modpg2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.modpg2.MaxLength = 0
		Me.modpg2.Name = "modpg2"
		Me.modpg2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.modpg2.Size = New System.Drawing.Size(99, 22)
		Me.modpg2.TabIndex = 116
		Me.modpg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpg5
		'
		Me.qutpg5.AcceptsReturn = True
		Me.qutpg5.BackColor = System.Drawing.SystemColors.Window
		Me.qutpg5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpg5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpg5.Location = New System.Drawing.Point(512, 250)
		Me.qutpg5.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpg5.MaximumSize = New System.Drawing.Size(160, 22)
		Me.qutpg5.MaxLength = 0
		Me.qutpg5.Name = "qutpg5"
		Me.qutpg5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpg5.Size = New System.Drawing.Size(84, 22)
		Me.qutpg5.TabIndex = 113
		Me.qutpg5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpg5
		'
		Me.mntpg5.AcceptsReturn = True
		Me.mntpg5.BackColor = System.Drawing.SystemColors.Window
		Me.mntpg5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpg5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpg5.Location = New System.Drawing.Point(736, 250)
		Me.mntpg5.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpg5.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpg5.MaxLength = 0
		Me.mntpg5.Name = "mntpg5"
		Me.mntpg5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpg5.Size = New System.Drawing.Size(99, 22)
		Me.mntpg5.TabIndex = 112
		Me.mntpg5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txcng4
		'
		Me.txcng4.AcceptsReturn = True
		Me.txcng4.BackColor = System.Drawing.SystemColors.Window
		Me.txcng4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txcng4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txcng4.Location = New System.Drawing.Point(371, 197)
		Me.txcng4.Margin = New System.Windows.Forms.Padding(4)
		Me.txcng4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.txcng4.MaxLength = 0
		Me.txcng4.Name = "txcng4"
		Me.txcng4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txcng4.Size = New System.Drawing.Size(115, 22)
		Me.txcng4.TabIndex = 110
		Me.txcng4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpg4
		'
		Me.qutpg4.AcceptsReturn = True
		Me.qutpg4.BackColor = System.Drawing.SystemColors.Window
		Me.qutpg4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpg4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpg4.Location = New System.Drawing.Point(512, 197)
		Me.qutpg4.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpg4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.qutpg4.MaxLength = 0
		Me.qutpg4.Name = "qutpg4"
		Me.qutpg4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpg4.Size = New System.Drawing.Size(84, 22)
		Me.qutpg4.TabIndex = 108
		Me.qutpg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpg4
		'
		Me.mntpg4.AcceptsReturn = True
		Me.mntpg4.BackColor = System.Drawing.SystemColors.Window
		Me.mntpg4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpg4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpg4.Location = New System.Drawing.Point(736, 197)
		Me.mntpg4.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpg4.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpg4.MaxLength = 0
		Me.mntpg4.Name = "mntpg4"
		Me.mntpg4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpg4.Size = New System.Drawing.Size(99, 22)
		Me.mntpg4.TabIndex = 107
		Me.mntpg4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpg3
		'
		Me.qutpg3.AcceptsReturn = True
		Me.qutpg3.BackColor = System.Drawing.SystemColors.Window
		Me.qutpg3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpg3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpg3.Location = New System.Drawing.Point(512, 144)
		Me.qutpg3.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpg3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.qutpg3.MaxLength = 0
		Me.qutpg3.Name = "qutpg3"
		Me.qutpg3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpg3.Size = New System.Drawing.Size(84, 22)
		Me.qutpg3.TabIndex = 104
		Me.qutpg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpg3
		'
		Me.mntpg3.AcceptsReturn = True
		Me.mntpg3.BackColor = System.Drawing.SystemColors.Window
		Me.mntpg3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpg3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpg3.Location = New System.Drawing.Point(736, 144)
		Me.mntpg3.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpg3.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpg3.MaxLength = 0
		Me.mntpg3.Name = "mntpg3"
		Me.mntpg3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpg3.Size = New System.Drawing.Size(99, 22)
		Me.mntpg3.TabIndex = 103
		Me.mntpg3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txcng2
		'
		Me.txcng2.AcceptsReturn = True
		Me.txcng2.BackColor = System.Drawing.SystemColors.Window
		Me.txcng2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txcng2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txcng2.Location = New System.Drawing.Point(371, 92)
		Me.txcng2.Margin = New System.Windows.Forms.Padding(4)
		Me.txcng2.MaxLength = 0
		Me.txcng2.Name = "txcng2"
		Me.txcng2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txcng2.Size = New System.Drawing.Size(115, 22)
		Me.txcng2.TabIndex = 101
		Me.txcng2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpg2
		'
		Me.qutpg2.AcceptsReturn = True
		Me.qutpg2.BackColor = System.Drawing.SystemColors.Window
		Me.qutpg2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpg2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpg2.Location = New System.Drawing.Point(512, 92)
		Me.qutpg2.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpg2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.qutpg2.MaxLength = 0
		Me.qutpg2.Name = "qutpg2"
		Me.qutpg2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpg2.Size = New System.Drawing.Size(84, 22)
		Me.qutpg2.TabIndex = 99
		Me.qutpg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpg2
		'
		Me.mntpg2.AcceptsReturn = True
		Me.mntpg2.BackColor = System.Drawing.SystemColors.Window
		Me.mntpg2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpg2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpg2.Location = New System.Drawing.Point(736, 92)
		Me.mntpg2.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpg2.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mntpg2.MaxLength = 0
		Me.mntpg2.Name = "mntpg2"
		Me.mntpg2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpg2.Size = New System.Drawing.Size(99, 22)
		Me.mntpg2.TabIndex = 98
		Me.mntpg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txcng1
		'
		Me.txcng1.AcceptsReturn = True
		Me.txcng1.BackColor = System.Drawing.SystemColors.Window
		Me.txcng1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txcng1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txcng1.Location = New System.Drawing.Point(371, 39)
		Me.txcng1.Margin = New System.Windows.Forms.Padding(4)
		Me.txcng1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.txcng1.MaxLength = 0
		Me.txcng1.Name = "txcng1"
		Me.txcng1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txcng1.Size = New System.Drawing.Size(115, 22)
		Me.txcng1.TabIndex = 96
		Me.txcng1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'qutpg1
		'
		Me.qutpg1.AcceptsReturn = True
		Me.qutpg1.BackColor = System.Drawing.SystemColors.Window
		Me.qutpg1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.qutpg1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.qutpg1.Location = New System.Drawing.Point(512, 40)
		Me.qutpg1.Margin = New System.Windows.Forms.Padding(4)
		Me.qutpg1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.qutpg1.MaxLength = 0
		Me.qutpg1.Name = "qutpg1"
		Me.qutpg1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.qutpg1.Size = New System.Drawing.Size(84, 22)
		Me.qutpg1.TabIndex = 95
		Me.qutpg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpg1
		'
		Me.mntpg1.AcceptsReturn = True
		Me.mntpg1.BackColor = System.Drawing.SystemColors.Window
		Me.mntpg1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpg1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpg1.Location = New System.Drawing.Point(736, 39)
		Me.mntpg1.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpg1.MaxLength = 0
		Me.mntpg1.Name = "mntpg1"
		Me.mntpg1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpg1.Size = New System.Drawing.Size(99, 22)
		Me.mntpg1.TabIndex = 94
		Me.mntpg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_Label4_4
		'
		Me._Label4_4.BackColor = System.Drawing.Color.Transparent
		Me._Label4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_4, CType(4, Short))
		Me._Label4_4.Location = New System.Drawing.Point(843, 591)
		Me._Label4_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_4.Name = "_Label4_4"
		Me._Label4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_4.Size = New System.Drawing.Size(225, 20)
		Me._Label4_4.TabIndex = 41
		Me._Label4_4.Text = "HA"
		Me._Label4_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label4_4.Visible = False
		'
		'_Label7_17
		'
		Me._Label7_17.AutoSize = True
		Me._Label7_17.BackColor = System.Drawing.Color.Transparent
		Me._Label7_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_17, CType(17, Short))
		Me._Label7_17.Location = New System.Drawing.Point(639, 306)
		Me._Label7_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_17.MaximumSize = New System.Drawing.Size(47, 17)
		Me._Label7_17.Name = "_Label7_17"
		Me._Label7_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_17.Size = New System.Drawing.Size(44, 17)
		Me._Label7_17.TabIndex = 252
		Me._Label7_17.Text = "579 €"
		Me._Label7_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label7_10
		'
		Me._Label7_10.BackColor = System.Drawing.Color.Transparent
		Me._Label7_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_10, CType(10, Short))
		Me._Label7_10.Location = New System.Drawing.Point(11, 325)
		Me._Label7_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_10.Name = "_Label7_10"
		Me._Label7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_10.Size = New System.Drawing.Size(168, 23)
		Me._Label7_10.TabIndex = 251
		Me._Label7_10.Text = "Part commune HFG"
		'
		'_Label7_4
		'
		Me._Label7_4.BackColor = System.Drawing.Color.Transparent
		Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
		Me._Label7_4.Location = New System.Drawing.Point(378, 332)
		Me._Label7_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_4.Name = "_Label7_4"
		Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_4.Size = New System.Drawing.Size(122, 20)
		Me._Label7_4.TabIndex = 250
		Me._Label7_4.Text = "Part interco. HFG"
		'
		'lbl_mctpgz
		'
		Me.lbl_mctpgz.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.lbl_mctpgz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_mctpgz.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mctpgz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_mctpgz.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_mctpgz.Location = New System.Drawing.Point(507, 385)
		Me.lbl_mctpgz.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mctpgz.Name = "lbl_mctpgz"
		Me.lbl_mctpgz.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mctpgz.Size = New System.Drawing.Size(334, 32)
		Me.lbl_mctpgz.TabIndex = 242
		Me.lbl_mctpgz.Text = "Total IFER 1519 HA FG inclus"
		'
		'lbl_bn10ac
		'
		Me.lbl_bn10ac.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.lbl_bn10ac.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_bn10ac.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_bn10ac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_bn10ac.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_bn10ac.Location = New System.Drawing.Point(0, 352)
		Me.lbl_bn10ac.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_bn10ac.Name = "lbl_bn10ac"
		Me.lbl_bn10ac.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_bn10ac.Size = New System.Drawing.Size(506, 34)
		Me.lbl_bn10ac.TabIndex = 238
		Me.lbl_bn10ac.Text = "Total IFER 1519 HA hors frais de gestion"
		'
		'_Label7_16
		'
		Me._Label7_16.BackColor = System.Drawing.Color.Transparent
		Me._Label7_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_16, CType(16, Short))
		Me._Label7_16.Location = New System.Drawing.Point(611, 276)
		Me._Label7_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_16.Name = "_Label7_16"
		Me._Label7_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_16.Size = New System.Drawing.Size(120, 23)
		Me._Label7_16.TabIndex = 234
		Me._Label7_16.Text = "Part départ. HFG"
		'
		'_Label7_15
		'
		Me._Label7_15.BackColor = System.Drawing.Color.Transparent
		Me._Label7_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_15, CType(15, Short))
		Me._Label7_15.Location = New System.Drawing.Point(378, 276)
		Me._Label7_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_15.Name = "_Label7_15"
		Me._Label7_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_15.Size = New System.Drawing.Size(122, 23)
		Me._Label7_15.TabIndex = 232
		Me._Label7_15.Text = "Part interco. HFG"
		'
		'_Label7_14
		'
		Me._Label7_14.BackColor = System.Drawing.Color.Transparent
		Me._Label7_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_14, CType(14, Short))
		Me._Label7_14.Location = New System.Drawing.Point(11, 276)
		Me._Label7_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_14.Name = "_Label7_14"
		Me._Label7_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_14.Size = New System.Drawing.Size(168, 23)
		Me._Label7_14.TabIndex = 231
		Me._Label7_14.Text = "Part commune HFG"
		'
		'_Label7_9
		'
		Me._Label7_9.BackColor = System.Drawing.Color.Transparent
		Me._Label7_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_9, CType(9, Short))
		Me._Label7_9.Location = New System.Drawing.Point(378, 222)
		Me._Label7_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_9.Name = "_Label7_9"
		Me._Label7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_9.Size = New System.Drawing.Size(122, 23)
		Me._Label7_9.TabIndex = 227
		Me._Label7_9.Text = "Part interco. HFG"
		'
		'_Label7_8
		'
		Me._Label7_8.BackColor = System.Drawing.Color.Transparent
		Me._Label7_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_8, CType(8, Short))
		Me._Label7_8.Location = New System.Drawing.Point(11, 222)
		Me._Label7_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_8.Name = "_Label7_8"
		Me._Label7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_8.Size = New System.Drawing.Size(168, 23)
		Me._Label7_8.TabIndex = 226
	End Sub
#End Region 
End Class
