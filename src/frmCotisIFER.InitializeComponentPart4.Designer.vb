Partial Class frmCotisIFER
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._Label7_8.Text = "Part commune HFG"
		Me._Label7_7.BackColor = System.Drawing.Color.Transparent
		Me._Label7_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_7, CType(7, Short))
		Me._Label7_7.Location = New System.Drawing.Point(611, 175)
		Me._Label7_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_7.Name = "_Label7_7"
		Me._Label7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_7.Size = New System.Drawing.Size(116, 20)
		Me._Label7_7.TabIndex = 223
		Me._Label7_7.Text = "Part départ. HFG"
		Me._Label7_6.BackColor = System.Drawing.Color.Transparent
		Me._Label7_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_6, CType(6, Short))
		Me._Label7_6.Location = New System.Drawing.Point(378, 175)
		Me._Label7_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_6.Name = "_Label7_6"
		Me._Label7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_6.Size = New System.Drawing.Size(122, 18)
		Me._Label7_6.TabIndex = 222
		Me._Label7_6.Text = "Part interco. HFG"
		Me._Label7_5.BackColor = System.Drawing.Color.Transparent
		Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_5, CType(5, Short))
		Me._Label7_5.Location = New System.Drawing.Point(11, 175)
		Me._Label7_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_5.Name = "_Label7_5"
		Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_5.Size = New System.Drawing.Size(168, 20)
		Me._Label7_5.TabIndex = 221
		Me._Label7_5.Text = "Part commune HFG"
		Me._Label7_2.BackColor = System.Drawing.Color.Transparent
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
		Me._Label7_2.Location = New System.Drawing.Point(378, 65)
		Me._Label7_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(124, 23)
		Me._Label7_2.TabIndex = 217
		Me._Label7_2.Text = "Part interco. HFG"
		Me._Label7_0.BackColor = System.Drawing.Color.Transparent
		Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
		Me._Label7_0.Location = New System.Drawing.Point(11, 65)
		Me._Label7_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_0.Name = "_Label7_0"
		Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_0.Size = New System.Drawing.Size(168, 23)
		Me._Label7_0.TabIndex = 216
		Me._Label7_0.Text = "Part commune HFG"
		Me._Label7_142.BackColor = System.Drawing.Color.Transparent
		Me._Label7_142.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_142.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_142, CType(142, Short))
		Me._Label7_142.Location = New System.Drawing.Point(11, 119)
		Me._Label7_142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_142.Name = "_Label7_142"
		Me._Label7_142.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_142.Size = New System.Drawing.Size(168, 22)
		Me._Label7_142.TabIndex = 121
		Me._Label7_142.Text = "Part commune HFG"
		Me._Label7_141.BackColor = System.Drawing.Color.Transparent
		Me._Label7_141.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_141.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_141, CType(141, Short))
		Me._Label7_141.Location = New System.Drawing.Point(378, 119)
		Me._Label7_141.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_141.Name = "_Label7_141"
		Me._Label7_141.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_141.Size = New System.Drawing.Size(122, 20)
		Me._Label7_141.TabIndex = 120
		Me._Label7_141.Text = "Part interco. HFG"
		Me._Label7_140.BackColor = System.Drawing.Color.Transparent
		Me._Label7_140.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_140.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_140, CType(140, Short))
		Me._Label7_140.Location = New System.Drawing.Point(611, 118)
		Me._Label7_140.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_140.Name = "_Label7_140"
		Me._Label7_140.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_140.Size = New System.Drawing.Size(117, 23)
		Me._Label7_140.TabIndex = 119
		Me._Label7_140.Text = "Part départ. HFG"
		Me._Label7_136.AutoSize = True
		Me._Label7_136.BackColor = System.Drawing.Color.Transparent
		Me._Label7_136.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_136.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_136, CType(136, Short))
		Me._Label7_136.Location = New System.Drawing.Point(639, 254)
		Me._Label7_136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_136.MaximumSize = New System.Drawing.Size(47, 17)
		Me._Label7_136.Name = "_Label7_136"
		Me._Label7_136.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_136.Size = New System.Drawing.Size(44, 17)
		Me._Label7_136.TabIndex = 114
		Me._Label7_136.Text = "597 €"
		Me._Label7_136.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label7_134.AutoSize = True
		Me._Label7_134.BackColor = System.Drawing.Color.Transparent
		Me._Label7_134.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_134.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_134, CType(134, Short))
		Me._Label7_134.Location = New System.Drawing.Point(635, 200)
		Me._Label7_134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_134.MaximumSize = New System.Drawing.Size(75, 17)
		Me._Label7_134.Name = "_Label7_134"
		Me._Label7_134.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_134.Size = New System.Drawing.Size(72, 17)
		Me._Label7_134.TabIndex = 109
		Me._Label7_134.Text = "119 437 €"
		Me._Label7_134.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label7_132.AutoSize = True
		Me._Label7_132.BackColor = System.Drawing.Color.Transparent
		Me._Label7_132.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_132.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_132, CType(132, Short))
		Me._Label7_132.Location = New System.Drawing.Point(635, 146)
		Me._Label7_132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_132.MaximumSize = New System.Drawing.Size(47, 17)
		Me._Label7_132.Name = "_Label7_132"
		Me._Label7_132.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_132.Size = New System.Drawing.Size(44, 17)
		Me._Label7_132.TabIndex = 105
		Me._Label7_132.Text = "597 €"
		Me._Label7_132.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label7_130.AutoSize = True
		Me._Label7_130.BackColor = System.Drawing.Color.Transparent
		Me._Label7_130.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_130.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.SetIndex(Me._Label7_130, CType(130, Short))
		Me._Label7_130.Location = New System.Drawing.Point(629, 92)
		Me._Label7_130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_130.MaximumSize = New System.Drawing.Size(75, 17)
		Me._Label7_130.Name = "_Label7_130"
		Me._Label7_130.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_130.Size = New System.Drawing.Size(72, 17)
		Me._Label7_130.TabIndex = 100
		Me._Label7_130.Text = "597 188 €"
		Me._Label7_130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Label7_125.BackColor = System.Drawing.Color.Transparent
		Me._Label7_125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_125.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_125.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_125, CType(125, Short))
		Me._Label7_125.Location = New System.Drawing.Point(732, 0)
		Me._Label7_125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_125.Name = "_Label7_125"
		Me._Label7_125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_125.Size = New System.Drawing.Size(107, 37)
		Me._Label7_125.TabIndex = 91
		Me._Label7_125.Text = "Cotisations"
		Me._Label7_125.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label7_123.BackColor = System.Drawing.Color.Transparent
		Me._Label7_123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_123.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_123.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_123, CType(123, Short))
		Me._Label7_123.Location = New System.Drawing.Point(505, 0)
		Me._Label7_123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_123.Name = "_Label7_123"
		Me._Label7_123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_123.Size = New System.Drawing.Size(100, 37)
		Me._Label7_123.TabIndex = 89
		Me._Label7_123.Text = "Éléments d'assiette"
		Me._Label7_123.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label7_131.BackColor = System.Drawing.Color.Transparent
		Me._Label7_131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_131.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_131.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_131, CType(131, Short))
		Me._Label7_131.Location = New System.Drawing.Point(0, 89)
		Me._Label7_131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_131.Name = "_Label7_131"
		Me._Label7_131.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_131.Size = New System.Drawing.Size(363, 54)
		Me._Label7_131.TabIndex = 102
		Me._Label7_131.Text = "Sites souterrains de gaz naturel "
		Me._Label7_133.BackColor = System.Drawing.Color.Transparent
		Me._Label7_133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_133.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_133.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_133, CType(133, Short))
		Me._Label7_133.Location = New System.Drawing.Point(0, 142)
		Me._Label7_133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_133.Name = "_Label7_133"
		Me._Label7_133.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_133.Size = New System.Drawing.Size(363, 54)
		Me._Label7_133.TabIndex = 106
		Me._Label7_133.Text = "Canalisations de transport de gaz naturel"
		Me._Label3_135.BackColor = System.Drawing.Color.Transparent
		Me._Label3_135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_135.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_135.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_135, CType(135, Short))
		Me._Label3_135.Location = New System.Drawing.Point(0, 194)
		Me._Label3_135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_135.Name = "_Label3_135"
		Me._Label3_135.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_135.Size = New System.Drawing.Size(363, 54)
		Me._Label3_135.TabIndex = 111
		Me._Label3_135.Text = "Stations de compression gaz naturel"
		Me._Label7_129.BackColor = System.Drawing.Color.Transparent
		Me._Label7_129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_129.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_129.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_129, CType(129, Short))
		Me._Label7_129.Location = New System.Drawing.Point(0, 36)
		Me._Label7_129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_129.Name = "_Label7_129"
		Me._Label7_129.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_129.Size = New System.Drawing.Size(363, 54)
		Me._Label7_129.TabIndex = 97
		Me._Label7_129.Text = "Installations de gaz naturel liquéfié"
		Me._Label7_127.BackColor = System.Drawing.Color.Transparent
		Me._Label7_127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_127.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_127.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_127, CType(127, Short))
		Me._Label7_127.Location = New System.Drawing.Point(363, 0)
		Me._Label7_127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_127.Name = "_Label7_127"
		Me._Label7_127.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_127.Size = New System.Drawing.Size(143, 37)
		Me._Label7_127.TabIndex = 93
		Me._Label7_127.Text = "Prorata communal d'imposition %"
		Me._Label7_127.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label7_137.BackColor = System.Drawing.Color.Transparent
		Me._Label7_137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_137.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_137.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_137, CType(137, Short))
		Me._Label7_137.Location = New System.Drawing.Point(0, 247)
		Me._Label7_137.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_137.Name = "_Label7_137"
		Me._Label7_137.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_137.Size = New System.Drawing.Size(363, 54)
		Me._Label7_137.TabIndex = 115
		Me._Label7_137.Text = "Canalisations de transport d'autres hydrocarbures"
		Me.lbl_motpgn.BackColor = System.Drawing.Color.Transparent
		Me.lbl_motpgn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_motpgn.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_motpgn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_motpgn.Location = New System.Drawing.Point(507, 352)
		Me.lbl_motpgn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_motpgn.Name = "lbl_motpgn"
		Me.lbl_motpgn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_motpgn.Size = New System.Drawing.Size(334, 34)
		Me.lbl_motpgn.TabIndex = 241
		Me.lbl_motpgn.Text = " Frais de gestion (FG)"
		Me._Label7_126.BackColor = System.Drawing.Color.Transparent
		Me._Label7_126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_126.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_126.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Label7_126.Location = New System.Drawing.Point(0, 0)
		Me._Label7_126.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_126.Name = "_Label7_126"
		Me._Label7_126.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_126.Size = New System.Drawing.Size(366, 37)
		Me._Label7_126.TabIndex = 92
		Me._Label7_126.Text = " Cotisations IFER 1519 HA"
		Me._Label7_3.BackColor = System.Drawing.Color.Transparent
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
		Me._Label7_3.Location = New System.Drawing.Point(611, 332)
		Me._Label7_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(117, 18)
		Me._Label7_3.TabIndex = 249
		Me._Label7_3.Text = "Part départ. HFG"
		Me._Label7_18.BackColor = System.Drawing.Color.Transparent
		Me._Label7_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label7_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.SetIndex(Me._Label7_18, CType(18, Short))
		Me._Label7_18.Location = New System.Drawing.Point(0, 300)
		Me._Label7_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label7_18.Name = "_Label7_18"
		Me._Label7_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_18.Size = New System.Drawing.Size(363, 54)
		Me._Label7_18.TabIndex = 253
		Me._Label7_18.Text = "Canalisations de transport de produits chimiques"
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label13.Location = New System.Drawing.Point(363, 300)
		Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(143, 53)
		Me.Label13.TabIndex = 304
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label11.Location = New System.Drawing.Point(363, 194)
		Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(143, 54)
		Me.Label11.TabIndex = 302
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label14.Location = New System.Drawing.Point(363, 300)
		Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(143, 53)
		Me.Label14.TabIndex = 305
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label12.Location = New System.Drawing.Point(363, 247)
		Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(143, 54)
		Me.Label12.TabIndex = 303
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label8.Location = New System.Drawing.Point(363, 36)
		Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(143, 54)
		Me.Label8.TabIndex = 299
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label9.Location = New System.Drawing.Point(363, 89)
		Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(143, 54)
		Me.Label9.TabIndex = 300
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label10.Location = New System.Drawing.Point(363, 142)
		Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(143, 54)
		Me.Label10.TabIndex = 301
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label20.BackColor = System.Drawing.Color.Transparent
		Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label20.Location = New System.Drawing.Point(363, 300)
		Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(143, 53)
		Me.Label20.TabIndex = 311
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label22.BackColor = System.Drawing.Color.Transparent
		Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label22.Location = New System.Drawing.Point(363, 300)
		Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(143, 53)
		Me.Label22.TabIndex = 313
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label19.BackColor = System.Drawing.Color.Transparent
		Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label19.Location = New System.Drawing.Point(505, 300)
		Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(100, 53)
		Me.Label19.TabIndex = 310
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label6.Location = New System.Drawing.Point(505, 89)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(100, 54)
		Me.Label6.TabIndex = 298
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label15.Location = New System.Drawing.Point(505, 142)
		Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(100, 54)
		Me.Label15.TabIndex = 306
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label16.Location = New System.Drawing.Point(505, 195)
		Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(100, 54)
		Me.Label16.TabIndex = 307
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label18.Location = New System.Drawing.Point(505, 247)
		Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(100, 54)
		Me.Label18.TabIndex = 309
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label31.BackColor = System.Drawing.Color.Transparent
		Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label31.Location = New System.Drawing.Point(505, 300)
		Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(100, 53)
		Me.Label31.TabIndex = 322
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.Location = New System.Drawing.Point(605, 0)
		Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(128, 37)
		Me.Label2.TabIndex = 324
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label23.BackColor = System.Drawing.Color.Transparent
		Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label23.Location = New System.Drawing.Point(605, 89)
		Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(128, 54)
		Me.Label23.TabIndex = 314
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label24.BackColor = System.Drawing.Color.Transparent
		Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label24.Location = New System.Drawing.Point(605, 195)
		Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(128, 54)
		Me.Label24.TabIndex = 315
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label21.BackColor = System.Drawing.Color.Transparent
		Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label21.Location = New System.Drawing.Point(732, 36)
		Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(107, 54)
		Me.Label21.TabIndex = 329
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label25.BackColor = System.Drawing.Color.Transparent
		Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label25.Location = New System.Drawing.Point(605, 300)
		Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(128, 54)
		Me.Label25.TabIndex = 316
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label28.BackColor = System.Drawing.Color.Transparent
		Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label28.Location = New System.Drawing.Point(732, 89)
		Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(107, 54)
		Me.Label28.TabIndex = 319
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label27.BackColor = System.Drawing.Color.Transparent
		Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label27.Location = New System.Drawing.Point(732, 142)
		Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label27.Name = "Label27"
		Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label27.Size = New System.Drawing.Size(107, 54)
		Me.Label27.TabIndex = 318
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label29.BackColor = System.Drawing.Color.Transparent
		Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label29.Location = New System.Drawing.Point(732, 195)
		Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(107, 54)
		Me.Label29.TabIndex = 320
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label30.BackColor = System.Drawing.Color.Transparent
		Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label30.Location = New System.Drawing.Point(732, 247)
		Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(107, 54)
		Me.Label30.TabIndex = 321
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label32.BackColor = System.Drawing.Color.Transparent
		Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label32.Location = New System.Drawing.Point(732, 300)
		Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(107, 54)
		Me.Label32.TabIndex = 330
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.frmIFERDEF.BackColor = System.Drawing.Color.FromArgb(255, 255, 220)
		Me.frmIFERDEF.Controls.Add(Me.Label48)
		Me.frmIFERDEF.Controls.Add(Me.daetaa1)
		Me.frmIFERDEF.Controls.Add(Me.bn07d)
		Me.frmIFERDEF.Controls.Add(Me.daetaa)
		Me.frmIFERDEF.Controls.Add(Me.mocnfpp2)
		Me.frmIFERDEF.Controls.Add(Me.txetch)
		Me.frmIFERDEF.Controls.Add(Me.mocnf1)
		Me.frmIFERDEF.Controls.Add(Me.mocuf1)
		Me.frmIFERDEF.Controls.Add(Me.modpf1)
		Me.frmIFERDEF.Controls.Add(Me.mocnd1)
		Me.frmIFERDEF.Controls.Add(Me.mocud1)
		Me.frmIFERDEF.Controls.Add(Me.modpd1)
		Me.frmIFERDEF.Controls.Add(Me.modpe1)
		Me.frmIFERDEF.Controls.Add(Me.mocue1)
		Me.frmIFERDEF.Controls.Add(Me.mocne1)
		Me.frmIFERDEF.Controls.Add(Me.quetnu)
		Me.frmIFERDEF.Controls.Add(Me.mctpnu)
		Me.frmIFERDEF.Controls.Add(Me.motpnu)
		Me.frmIFERDEF.Controls.Add(Me.mntpnu)
		Me.frmIFERDEF.Controls.Add(Me.mntpcp)
		Me.frmIFERDEF.Controls.Add(Me.mntphp)
		Me.frmIFERDEF.Controls.Add(Me.mctpey)
		Me.frmIFERDEF.Controls.Add(Me.mntpeo)
		Me.frmIFERDEF.Controls.Add(Me.mntpch)
		Me.frmIFERDEF.Controls.Add(Me.mntphy)
		Me.frmIFERDEF.Controls.Add(Me.mctphp)
		Me.frmIFERDEF.Controls.Add(Me.quetch)
		Me.frmIFERDEF.Controls.Add(Me.quethy)
		Me.frmIFERDEF.Controls.Add(Me.quetcp)
		Me.frmIFERDEF.Controls.Add(Me.mntpey)
		Me.frmIFERDEF.Controls.Add(Me.queteo)
		Me.frmIFERDEF.Controls.Add(Me._Label3_30)
		Me.frmIFERDEF.Controls.Add(Me._Label3_1)
		Me.frmIFERDEF.Controls.Add(Me._Label3_179)
		Me.frmIFERDEF.Controls.Add(Me._Label3_166)
		Me.frmIFERDEF.Controls.Add(Me._Label3_165)
		Me.frmIFERDEF.Controls.Add(Me._Label3_163)
		Me.frmIFERDEF.Controls.Add(Me._Label3_162)
		Me.frmIFERDEF.Controls.Add(Me._Label3_161)
		Me.frmIFERDEF.Controls.Add(Me._Label3_11)
		Me.frmIFERDEF.Controls.Add(Me._Label3_9)
		Me.frmIFERDEF.Controls.Add(Me._Label3_5)
		Me.frmIFERDEF.Controls.Add(Me._Label3_8)
		Me.frmIFERDEF.Controls.Add(Me._Label3_7)
		Me.frmIFERDEF.Controls.Add(Me._Label3_6)
		Me.frmIFERDEF.Controls.Add(Me._Label4_2)
		Me.frmIFERDEF.Controls.Add(Me._Label3_113)
		Me.frmIFERDEF.Controls.Add(Me._Label3_112)
		Me.frmIFERDEF.Controls.Add(Me._Label3_85)
		Me.frmIFERDEF.Controls.Add(Me._Label3_79)
		Me.frmIFERDEF.Controls.Add(Me._Label3_58)
		Me.frmIFERDEF.Controls.Add(Me._Label3_57)
		Me.frmIFERDEF.Controls.Add(Me._Label3_56)
		Me.frmIFERDEF.Controls.Add(Me._Label3_75)
		Me.frmIFERDEF.Controls.Add(Me._Label3_71)
		Me.frmIFERDEF.Controls.Add(Me._Label3_59)
		Me.frmIFERDEF.Controls.Add(Me._Label3_61)
		Me.frmIFERDEF.Controls.Add(Me._Label3_84)
		Me.frmIFERDEF.Controls.Add(Me._Label3_62)
		Me.frmIFERDEF.Controls.Add(Me._Label3_10)
		Me.frmIFERDEF.Controls.Add(Me._Label3_66)
		Me.frmIFERDEF.Controls.Add(Me._Label3_164)
		Me.frmIFERDEF.Controls.Add(Me._Label3_81)
		Me.frmIFERDEF.Controls.Add(Me._Label3_64)
		Me.frmIFERDEF.Controls.Add(Me._Label3_177)
		Me.frmIFERDEF.Controls.Add(Me._Label3_178)
		Me.frmIFERDEF.Controls.Add(Me.Label33)
		Me.frmIFERDEF.Controls.Add(Me.Label35)
		Me.frmIFERDEF.Controls.Add(Me.Label39)
		Me.frmIFERDEF.Controls.Add(Me.Label40)
		Me.frmIFERDEF.Controls.Add(Me.Label34)
		Me.frmIFERDEF.Controls.Add(Me.Label41)
		Me.frmIFERDEF.Controls.Add(Me.Label36)
		Me.frmIFERDEF.Controls.Add(Me.Label44)
		Me.frmIFERDEF.Controls.Add(Me.Label37)
		Me.frmIFERDEF.Controls.Add(Me.Label38)
		Me.frmIFERDEF.Controls.Add(Me.Label43)
		Me.frmIFERDEF.Controls.Add(Me.Label42)
		Me.frmIFERDEF.Controls.Add(Me.Label45)
		Me.frmIFERDEF.Controls.Add(Me.Label46)
		Me.frmIFERDEF.Controls.Add(Me.Label47)
		Me.frmIFERDEF.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmIFERDEF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmIFERDEF.Location = New System.Drawing.Point(0, 49)
		Me.frmIFERDEF.Margin = New System.Windows.Forms.Padding(4)
		Me.frmIFERDEF.Name = "frmIFERDEF"
		Me.frmIFERDEF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmIFERDEF.Size = New System.Drawing.Size(1004, 671)
		Me.frmIFERDEF.TabIndex = 5
		Me.frmIFERDEF.Text = "Frame1"
		Me.Label48.BackColor = System.Drawing.Color.Transparent
		Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label48.Location = New System.Drawing.Point(711, 123)
		Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label48.Name = "Label48"
		Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label48.Size = New System.Drawing.Size(129, 53)
		Me.Label48.TabIndex = 315
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.daetaa1.AcceptsReturn = True
		Me.daetaa1.BackColor = System.Drawing.SystemColors.Window
		Me.daetaa1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.daetaa1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.daetaa1.Location = New System.Drawing.Point(256, 287)
		Me.daetaa1.Margin = New System.Windows.Forms.Padding(4)
		Me.daetaa1.MaximumSize = New System.Drawing.Size(140, 23)
		Me.daetaa1.MaxLength = 0
		Me.daetaa1.Name = "daetaa1"
		Me.daetaa1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.daetaa1.Size = New System.Drawing.Size(120, 22)
		Me.daetaa1.TabIndex = 298
		Me.daetaa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn07d.AcceptsReturn = True
		Me.bn07d.BackColor = System.Drawing.SystemColors.Window
		Me.bn07d.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn07d.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bn07d.Location = New System.Drawing.Point(585, 288)
		Me.bn07d.Margin = New System.Windows.Forms.Padding(4)
		Me.bn07d.MaximumSize = New System.Drawing.Size(100, 20)
		Me.bn07d.MaxLength = 0
		Me.bn07d.Name = "bn07d"
		Me.bn07d.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn07d.Size = New System.Drawing.Size(56, 22)
		Me.bn07d.TabIndex = 297
		Me.bn07d.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.daetaa.AcceptsReturn = True
		Me.daetaa.BackColor = System.Drawing.SystemColors.Window
		Me.daetaa.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.daetaa.ForeColor = System.Drawing.SystemColors.WindowText
		Me.daetaa.Location = New System.Drawing.Point(256, 22)
		Me.daetaa.Margin = New System.Windows.Forms.Padding(4)
		Me.daetaa.MaximumSize = New System.Drawing.Size(115, 23)
		Me.daetaa.MaxLength = 0
		Me.daetaa.Name = "daetaa"
		Me.daetaa.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.daetaa.Size = New System.Drawing.Size(115, 22)
		Me.daetaa.TabIndex = 296
		Me.daetaa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocnfpp2.AcceptsReturn = True
		Me.mocnfpp2.BackColor = System.Drawing.SystemColors.Window
		Me.mocnfpp2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnfpp2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnfpp2.Location = New System.Drawing.Point(416, 235)
		Me.mocnfpp2.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnfpp2.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mocnfpp2.MaxLength = 0
		Me.mocnfpp2.Name = "mocnfpp2"
		Me.mocnfpp2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnfpp2.Size = New System.Drawing.Size(120, 22)
		Me.mocnfpp2.TabIndex = 270
		Me.mocnfpp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.txetch.AcceptsReturn = True
		Me.txetch.BackColor = System.Drawing.SystemColors.Window
		Me.txetch.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txetch.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txetch.Location = New System.Drawing.Point(416, 337)
		Me.txetch.Margin = New System.Windows.Forms.Padding(4)
		Me.txetch.MaximumSize = New System.Drawing.Size(160, 23)
		Me.txetch.MaxLength = 0
		Me.txetch.Name = "txetch"
		Me.txetch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txetch.Size = New System.Drawing.Size(120, 22)
		Me.txetch.TabIndex = 208
		Me.txetch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocnf1.AcceptsReturn = True
		Me.mocnf1.BackColor = System.Drawing.SystemColors.Window
		Me.mocnf1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnf1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnf1.Location = New System.Drawing.Point(152, 393)
		Me.mocnf1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnf1.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mocnf1.MaxLength = 0
		Me.mocnf1.Name = "mocnf1"
		Me.mocnf1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnf1.Size = New System.Drawing.Size(99, 22)
		Me.mocnf1.TabIndex = 153
		Me.mocnf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocuf1.AcceptsReturn = True
		Me.mocuf1.BackColor = System.Drawing.SystemColors.Window
		Me.mocuf1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocuf1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocuf1.Location = New System.Drawing.Point(416, 394)
		Me.mocuf1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocuf1.MaxLength = 0
		Me.mocuf1.Name = "mocuf1"
		Me.mocuf1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocuf1.Size = New System.Drawing.Size(120, 22)
		Me.mocuf1.TabIndex = 152
		Me.mocuf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.modpf1.AcceptsReturn = True
		Me.modpf1.BackColor = System.Drawing.SystemColors.Window
		Me.modpf1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.modpf1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.modpf1.Location = New System.Drawing.Point(725, 394)
		Me.modpf1.Margin = New System.Windows.Forms.Padding(4)
		Me.modpf1.MaximumSize = New System.Drawing.Size(160, 23)
		Me.modpf1.MaxLength = 0
		Me.modpf1.Name = "modpf1"
		Me.modpf1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.modpf1.Size = New System.Drawing.Size(99, 22)
		Me.modpf1.TabIndex = 151
		Me.modpf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocnd1.AcceptsReturn = True
		Me.mocnd1.BackColor = System.Drawing.SystemColors.Window
		Me.mocnd1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnd1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnd1.Location = New System.Drawing.Point(152, 95)
		Me.mocnd1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnd1.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mocnd1.MaxLength = 0
		Me.mocnd1.Name = "mocnd1"
		Me.mocnd1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnd1.Size = New System.Drawing.Size(99, 22)
		Me.mocnd1.TabIndex = 147
		Me.mocnd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocud1.AcceptsReturn = True
		Me.mocud1.BackColor = System.Drawing.SystemColors.Window
		Me.mocud1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocud1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocud1.Location = New System.Drawing.Point(416, 96)
		Me.mocud1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocud1.MaximumSize = New System.Drawing.Size(160, 22)
		Me.mocud1.MaxLength = 0
		Me.mocud1.Name = "mocud1"
		Me.mocud1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocud1.Size = New System.Drawing.Size(120, 22)
		Me.mocud1.TabIndex = 146
		Me.mocud1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.modpd1.AcceptsReturn = True
		Me.modpd1.BackColor = System.Drawing.SystemColors.Window
		Me.modpd1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.modpd1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.modpd1.Location = New System.Drawing.Point(725, 96)
		Me.modpd1.Margin = New System.Windows.Forms.Padding(4)
		Me.modpd1.MaximumSize = New System.Drawing.Size(160, 23)
		Me.modpd1.MaxLength = 0
		Me.modpd1.Name = "modpd1"
		Me.modpd1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.modpd1.Size = New System.Drawing.Size(99, 22)
		Me.modpd1.TabIndex = 145
		Me.modpd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.modpe1.AcceptsReturn = True
		Me.modpe1.BackColor = System.Drawing.SystemColors.Window
		Me.modpe1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.modpe1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.modpe1.Location = New System.Drawing.Point(725, 204)
		Me.modpe1.Margin = New System.Windows.Forms.Padding(4)
		Me.modpe1.MaximumSize = New System.Drawing.Size(160, 23)
		Me.modpe1.MaxLength = 0
		Me.modpe1.Name = "modpe1"
		Me.modpe1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.modpe1.Size = New System.Drawing.Size(99, 22)
		Me.modpe1.TabIndex = 87
		Me.modpe1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocue1.AcceptsReturn = True
		Me.mocue1.BackColor = System.Drawing.SystemColors.Window
		Me.mocue1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocue1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocue1.Location = New System.Drawing.Point(416, 204)
		Me.mocue1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocue1.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mocue1.MaxLength = 0
		Me.mocue1.Name = "mocue1"
		Me.mocue1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocue1.Size = New System.Drawing.Size(120, 22)
		Me.mocue1.TabIndex = 85
		Me.mocue1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocne1.AcceptsReturn = True
		Me.mocne1.BackColor = System.Drawing.SystemColors.Window
		Me.mocne1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocne1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocne1.Location = New System.Drawing.Point(152, 203)
		Me.mocne1.Margin = New System.Windows.Forms.Padding(4)
		Me.mocne1.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mocne1.MaxLength = 0
		Me.mocne1.Name = "mocne1"
		Me.mocne1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocne1.Size = New System.Drawing.Size(99, 22)
		Me.mocne1.TabIndex = 83
		Me.mocne1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.quetnu.AcceptsReturn = True
		Me.quetnu.BackColor = System.Drawing.SystemColors.Window
		Me.quetnu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.quetnu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.quetnu.Location = New System.Drawing.Point(413, 144)
		Me.quetnu.Margin = New System.Windows.Forms.Padding(4)
		Me.quetnu.MaxLength = 0
		Me.quetnu.Name = "quetnu"
		Me.quetnu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.quetnu.Size = New System.Drawing.Size(120, 22)
		Me.quetnu.TabIndex = 78
		Me.quetnu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mctpnu.AcceptsReturn = True
		Me.mctpnu.BackColor = System.Drawing.SystemColors.Window
		Me.mctpnu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctpnu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctpnu.Location = New System.Drawing.Point(725, 177)
		Me.mctpnu.Margin = New System.Windows.Forms.Padding(4)
		Me.mctpnu.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mctpnu.MaxLength = 0
		Me.mctpnu.Name = "mctpnu"
		Me.mctpnu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctpnu.Size = New System.Drawing.Size(99, 22)
		Me.mctpnu.TabIndex = 77
		Me.mctpnu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.motpnu.AcceptsReturn = True
		Me.motpnu.BackColor = System.Drawing.SystemColors.Window
		Me.motpnu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpnu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpnu.Location = New System.Drawing.Point(152, 174)
		Me.motpnu.Margin = New System.Windows.Forms.Padding(4)
		Me.motpnu.MaximumSize = New System.Drawing.Size(140, 23)
		Me.motpnu.MaxLength = 0
		Me.motpnu.Name = "motpnu"
		Me.motpnu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpnu.Size = New System.Drawing.Size(99, 22)
		Me.motpnu.TabIndex = 76
		Me.motpnu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpnu.AcceptsReturn = True
		Me.mntpnu.BackColor = System.Drawing.SystemColors.Window
		Me.mntpnu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpnu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpnu.Location = New System.Drawing.Point(725, 150)
		Me.mntpnu.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpnu.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mntpnu.MaxLength = 0
		Me.mntpnu.Name = "mntpnu"
		Me.mntpnu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpnu.Size = New System.Drawing.Size(99, 22)
		Me.mntpnu.TabIndex = 75
		Me.mntpnu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpcp.AcceptsReturn = True
		Me.mntpcp.BackColor = System.Drawing.SystemColors.Window
		Me.mntpcp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpcp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpcp.Location = New System.Drawing.Point(725, 286)
		Me.mntpcp.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpcp.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mntpcp.MaxLength = 0
		Me.mntpcp.Name = "mntpcp"
		Me.mntpcp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpcp.Size = New System.Drawing.Size(99, 22)
		Me.mntpcp.TabIndex = 29
		Me.mntpcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntphp.AcceptsReturn = True
		Me.mntphp.BackColor = System.Drawing.SystemColors.Window
		Me.mntphp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntphp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntphp.Location = New System.Drawing.Point(152, 362)
		Me.mntphp.Margin = New System.Windows.Forms.Padding(4)
		Me.mntphp.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mntphp.MaxLength = 0
		Me.mntphp.Name = "mntphp"
		Me.mntphp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntphp.Size = New System.Drawing.Size(99, 22)
		Me.mntphp.TabIndex = 25
		Me.mntphp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mctpey.AcceptsReturn = True
		Me.mctpey.BackColor = System.Drawing.SystemColors.Window
		Me.mctpey.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctpey.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctpey.Location = New System.Drawing.Point(725, 69)
		Me.mctpey.Margin = New System.Windows.Forms.Padding(4)
		Me.mctpey.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mctpey.MaxLength = 0
		Me.mctpey.Name = "mctpey"
		Me.mctpey.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctpey.Size = New System.Drawing.Size(99, 22)
		Me.mctpey.TabIndex = 15
		Me.mctpey.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpeo.AcceptsReturn = True
		Me.mntpeo.BackColor = System.Drawing.SystemColors.Window
		Me.mntpeo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpeo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpeo.Location = New System.Drawing.Point(725, 20)
		Me.mntpeo.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpeo.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mntpeo.MaxLength = 0
		Me.mntpeo.Name = "mntpeo"
		Me.mntpeo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpeo.Size = New System.Drawing.Size(99, 22)
		Me.mntpeo.TabIndex = 14
		Me.mntpeo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpch.AcceptsReturn = True
		Me.mntpch.BackColor = System.Drawing.SystemColors.Window
		Me.mntpch.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpch.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpch.Location = New System.Drawing.Point(725, 312)
		Me.mntpch.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpch.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mntpch.MaxLength = 0
		Me.mntpch.Name = "mntpch"
		Me.mntpch.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpch.Size = New System.Drawing.Size(99, 22)
		Me.mntpch.TabIndex = 13
		Me.mntpch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntphy.AcceptsReturn = True
		Me.mntphy.BackColor = System.Drawing.SystemColors.Window
		Me.mntphy.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntphy.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntphy.Location = New System.Drawing.Point(725, 43)
		Me.mntphy.Margin = New System.Windows.Forms.Padding(4)
		Me.mntphy.MaximumSize = New System.Drawing.Size(160, 23)
		Me.mntphy.MaxLength = 0
		Me.mntphy.Name = "mntphy"
		Me.mntphy.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntphy.Size = New System.Drawing.Size(99, 22)
		Me.mntphy.TabIndex = 12
		Me.mntphy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mctphp.AcceptsReturn = True
		Me.mctphp.BackColor = System.Drawing.SystemColors.Window
	End Sub
#End Region
End Class
