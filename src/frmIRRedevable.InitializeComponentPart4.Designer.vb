Partial Class frmIRRedevable
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Me._lbl_72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_72.Size = New System.Drawing.Size(46, 13)
		Me._lbl_72.TabIndex = 191
		Me._lbl_72.Text = "DPDI4E"
		Me._lbl_71.AutoSize = True
		Me._lbl_71.BackColor = System.Drawing.Color.Transparent
		Me._lbl_71.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_71, CType(71, Short))
		Me._lbl_71.Location = New System.Drawing.Point(546, 650)
		Me._lbl_71.Name = "_lbl_71"
		Me._lbl_71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_71.Size = New System.Drawing.Size(48, 13)
		Me._lbl_71.TabIndex = 190
		Me._lbl_71.Text = "MOIRC8"
		Me._lbl_70.AutoSize = True
		Me._lbl_70.BackColor = System.Drawing.Color.Transparent
		Me._lbl_70.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_70, CType(70, Short))
		Me._lbl_70.Location = New System.Drawing.Point(546, 636)
		Me._lbl_70.Name = "_lbl_70"
		Me._lbl_70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_70.Size = New System.Drawing.Size(56, 13)
		Me._lbl_70.TabIndex = 189
		Me._lbl_70.Text = "MNRDNG"
		Me._lbl_69.AutoSize = True
		Me._lbl_69.BackColor = System.Drawing.Color.Transparent
		Me._lbl_69.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_69.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_69, CType(69, Short))
		Me._lbl_69.Location = New System.Drawing.Point(546, 623)
		Me._lbl_69.Name = "_lbl_69"
		Me._lbl_69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_69.Size = New System.Drawing.Size(48, 13)
		Me._lbl_69.TabIndex = 188
		Me._lbl_69.Text = "MOIRC7"
		Me._lbl_68.AutoSize = True
		Me._lbl_68.BackColor = System.Drawing.Color.Transparent
		Me._lbl_68.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_68.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_68, CType(68, Short))
		Me._lbl_68.Location = New System.Drawing.Point(546, 610)
		Me._lbl_68.Name = "_lbl_68"
		Me._lbl_68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_68.Size = New System.Drawing.Size(47, 13)
		Me._lbl_68.TabIndex = 187
		Me._lbl_68.Text = "MNRDB"
		Me._lbl_67.AutoSize = True
		Me._lbl_67.BackColor = System.Drawing.Color.Transparent
		Me._lbl_67.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_67, CType(67, Short))
		Me._lbl_67.Location = New System.Drawing.Point(546, 596)
		Me._lbl_67.Name = "_lbl_67"
		Me._lbl_67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_67.Size = New System.Drawing.Size(46, 13)
		Me._lbl_67.TabIndex = 186
		Me._lbl_67.Text = "CIDECP"
		Me._lbl_66.AutoSize = True
		Me._lbl_66.BackColor = System.Drawing.Color.Transparent
		Me._lbl_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_66, CType(66, Short))
		Me._lbl_66.Location = New System.Drawing.Point(546, 582)
		Me._lbl_66.Name = "_lbl_66"
		Me._lbl_66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_66.Size = New System.Drawing.Size(43, 13)
		Me._lbl_66.TabIndex = 185
		Me._lbl_66.Text = "CIIRNV"
		Me._lbl_65.AutoSize = True
		Me._lbl_65.BackColor = System.Drawing.Color.Transparent
		Me._lbl_65.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_65.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_65, CType(65, Short))
		Me._lbl_65.Location = New System.Drawing.Point(546, 570)
		Me._lbl_65.Name = "_lbl_65"
		Me._lbl_65.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_65.Size = New System.Drawing.Size(48, 13)
		Me._lbl_65.TabIndex = 184
		Me._lbl_65.Text = "MOIRC0"
		Me._lbl_64.AutoSize = True
		Me._lbl_64.BackColor = System.Drawing.Color.Transparent
		Me._lbl_64.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_64, CType(64, Short))
		Me._lbl_64.Location = New System.Drawing.Point(547, 556)
		Me._lbl_64.Name = "_lbl_64"
		Me._lbl_64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_64.Size = New System.Drawing.Size(50, 13)
		Me._lbl_64.TabIndex = 183
		Me._lbl_64.Text = "MNIMPS"
		Me._lbl_63.AutoSize = True
		Me._lbl_63.BackColor = System.Drawing.Color.Transparent
		Me._lbl_63.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_63.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_63, CType(63, Short))
		Me._lbl_63.Location = New System.Drawing.Point(546, 543)
		Me._lbl_63.Name = "_lbl_63"
		Me._lbl_63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_63.Size = New System.Drawing.Size(48, 13)
		Me._lbl_63.TabIndex = 182
		Me._lbl_63.Text = "MOIRC9"
		Me._lbl_62.AutoSize = True
		Me._lbl_62.BackColor = System.Drawing.Color.Transparent
		Me._lbl_62.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_62.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_62, CType(62, Short))
		Me._lbl_62.Location = New System.Drawing.Point(546, 530)
		Me._lbl_62.Name = "_lbl_62"
		Me._lbl_62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_62.Size = New System.Drawing.Size(53, 13)
		Me._lbl_62.TabIndex = 181
		Me._lbl_62.Text = "MNBSSO"
		Me._lbl_61.AutoSize = True
		Me._lbl_61.BackColor = System.Drawing.Color.Transparent
		Me._lbl_61.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_61, CType(61, Short))
		Me._lbl_61.Location = New System.Drawing.Point(546, 516)
		Me._lbl_61.Name = "_lbl_61"
		Me._lbl_61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_61.Size = New System.Drawing.Size(53, 13)
		Me._lbl_61.TabIndex = 180
		Me._lbl_61.Text = "MNRBCP"
		Me._lbl_60.AutoSize = True
		Me._lbl_60.BackColor = System.Drawing.Color.Transparent
		Me._lbl_60.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_60, CType(60, Short))
		Me._lbl_60.Location = New System.Drawing.Point(546, 503)
		Me._lbl_60.Name = "_lbl_60"
		Me._lbl_60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_60.Size = New System.Drawing.Size(44, 13)
		Me._lbl_60.TabIndex = 179
		Me._lbl_60.Text = "CIIRMP"
		Me._lbl_37.AutoSize = True
		Me._lbl_37.BackColor = System.Drawing.Color.Transparent
		Me._lbl_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_37, CType(37, Short))
		Me._lbl_37.Location = New System.Drawing.Point(555, 803)
		Me._lbl_37.Name = "_lbl_37"
		Me._lbl_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_37.Size = New System.Drawing.Size(49, 13)
		Me._lbl_37.TabIndex = 178
		Me._lbl_37.Text = "MCIRPR"
		Me._lbl_36.AutoSize = True
		Me._lbl_36.BackColor = System.Drawing.Color.Transparent
		Me._lbl_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_36, CType(36, Short))
		Me._lbl_36.Location = New System.Drawing.Point(555, 790)
		Me._lbl_36.Name = "_lbl_36"
		Me._lbl_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_36.Size = New System.Drawing.Size(49, 13)
		Me._lbl_36.TabIndex = 177
		Me._lbl_36.Text = "COIRRD"
		Me._lbl_35.AutoSize = True
		Me._lbl_35.BackColor = System.Drawing.Color.Transparent
		Me._lbl_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_35, CType(35, Short))
		Me._lbl_35.Location = New System.Drawing.Point(555, 777)
		Me._lbl_35.Name = "_lbl_35"
		Me._lbl_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_35.Size = New System.Drawing.Size(45, 13)
		Me._lbl_35.TabIndex = 176
		Me._lbl_35.Text = "TXIRP6"
		Me._lbl_34.AutoSize = True
		Me._lbl_34.BackColor = System.Drawing.Color.Transparent
		Me._lbl_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_34, CType(34, Short))
		Me._lbl_34.Location = New System.Drawing.Point(555, 763)
		Me._lbl_34.Name = "_lbl_34"
		Me._lbl_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_34.Size = New System.Drawing.Size(53, 13)
		Me._lbl_34.TabIndex = 175
		Me._lbl_34.Text = "MNBSBO"
		Me._lbl_33.AutoSize = True
		Me._lbl_33.BackColor = System.Drawing.Color.Transparent
		Me._lbl_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_33, CType(33, Short))
		Me._lbl_33.Location = New System.Drawing.Point(23, 796)
		Me._lbl_33.Name = "_lbl_33"
		Me._lbl_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_33.Size = New System.Drawing.Size(46, 13)
		Me._lbl_33.TabIndex = 174
		Me._lbl_33.Text = "NBIRP6"
		Me._lbl_32.AutoSize = True
		Me._lbl_32.BackColor = System.Drawing.Color.Transparent
		Me._lbl_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_32, CType(32, Short))
		Me._lbl_32.Location = New System.Drawing.Point(22, 825)
		Me._lbl_32.Name = "_lbl_32"
		Me._lbl_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_32.Size = New System.Drawing.Size(37, 13)
		Me._lbl_32.TabIndex = 173
		Me._lbl_32.Text = "CRDE"
		Me._lbl_31.AutoSize = True
		Me._lbl_31.BackColor = System.Drawing.Color.Transparent
		Me._lbl_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_31, CType(31, Short))
		Me._lbl_31.Location = New System.Drawing.Point(279, 25)
		Me._lbl_31.Name = "_lbl_31"
		Me._lbl_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_31.Size = New System.Drawing.Size(131, 13)
		Me._lbl_31.TabIndex = 172
		Me._lbl_31.Text = "IMPOT SUR LE REVENU"
		Me._lbl_30.AutoSize = True
		Me._lbl_30.BackColor = System.Drawing.Color.Transparent
		Me._lbl_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_30, CType(30, Short))
		Me._lbl_30.Location = New System.Drawing.Point(20, 723)
		Me._lbl_30.Name = "_lbl_30"
		Me._lbl_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_30.Size = New System.Drawing.Size(43, 13)
		Me._lbl_30.TabIndex = 171
		Me._lbl_30.Text = "LTCNN"
		Me._lbl_29.AutoSize = True
		Me._lbl_29.BackColor = System.Drawing.Color.Transparent
		Me._lbl_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_29, CType(29, Short))
		Me._lbl_29.Location = New System.Drawing.Point(21, 707)
		Me._lbl_29.Name = "_lbl_29"
		Me._lbl_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_29.Size = New System.Drawing.Size(46, 13)
		Me._lbl_29.TabIndex = 170
		Me._lbl_29.Text = "PAIREX"
		Me._lbl_27.AutoSize = True
		Me._lbl_27.BackColor = System.Drawing.Color.Transparent
		Me._lbl_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_27, CType(27, Short))
		Me._lbl_27.Location = New System.Drawing.Point(21, 689)
		Me._lbl_27.Name = "_lbl_27"
		Me._lbl_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_27.Size = New System.Drawing.Size(43, 13)
		Me._lbl_27.TabIndex = 169
		Me._lbl_27.Text = "CIIRNA"
		Me._lbl_26.AutoSize = True
		Me._lbl_26.BackColor = System.Drawing.Color.Transparent
		Me._lbl_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_26, CType(26, Short))
		Me._lbl_26.Location = New System.Drawing.Point(184, 207)
		Me._lbl_26.Name = "_lbl_26"
		Me._lbl_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_26.Size = New System.Drawing.Size(111, 13)
		Me._lbl_26.TabIndex = 168
		Me._lbl_26.Text = "Inspection spécialisée"
		Me._lbl_25.AutoSize = True
		Me._lbl_25.BackColor = System.Drawing.Color.Transparent
		Me._lbl_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_25, CType(25, Short))
		Me._lbl_25.Location = New System.Drawing.Point(124, 835)
		Me._lbl_25.Name = "_lbl_25"
		Me._lbl_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_25.Size = New System.Drawing.Size(42, 13)
		Me._lbl_25.TabIndex = 167
		Me._lbl_25.Text = "CSIRCI"
		Me._lbl_24.AutoSize = True
		Me._lbl_24.BackColor = System.Drawing.Color.Transparent
		Me._lbl_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_24, CType(24, Short))
		Me._lbl_24.Location = New System.Drawing.Point(124, 819)
		Me._lbl_24.Name = "_lbl_24"
		Me._lbl_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_24.Size = New System.Drawing.Size(47, 13)
		Me._lbl_24.TabIndex = 166
		Me._lbl_24.Text = "CIDOKZ"
		Me._lbl_23.AutoSize = True
		Me._lbl_23.BackColor = System.Drawing.Color.Transparent
		Me._lbl_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_23, CType(23, Short))
		Me._lbl_23.Location = New System.Drawing.Point(124, 806)
		Me._lbl_23.Name = "_lbl_23"
		Me._lbl_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_23.Size = New System.Drawing.Size(47, 13)
		Me._lbl_23.TabIndex = 165
		Me._lbl_23.Text = "CIDOKY"
		Me._lbl_22.AutoSize = True
		Me._lbl_22.BackColor = System.Drawing.Color.Transparent
		Me._lbl_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_22, CType(22, Short))
		Me._lbl_22.Location = New System.Drawing.Point(124, 792)
		Me._lbl_22.Name = "_lbl_22"
		Me._lbl_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_22.Size = New System.Drawing.Size(47, 13)
		Me._lbl_22.TabIndex = 164
		Me._lbl_22.Text = "CIDOKX"
		Me._lbl_21.AutoSize = True
		Me._lbl_21.BackColor = System.Drawing.Color.Transparent
		Me._lbl_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_21, CType(21, Short))
		Me._lbl_21.Location = New System.Drawing.Point(124, 779)
		Me._lbl_21.Name = "_lbl_21"
		Me._lbl_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_21.Size = New System.Drawing.Size(48, 13)
		Me._lbl_21.TabIndex = 163
		Me._lbl_21.Text = "MOIRC6"
		Me._lbl_20.AutoSize = True
		Me._lbl_20.BackColor = System.Drawing.Color.Transparent
		Me._lbl_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_20, CType(20, Short))
		Me._lbl_20.Location = New System.Drawing.Point(124, 766)
		Me._lbl_20.Name = "_lbl_20"
		Me._lbl_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_20.Size = New System.Drawing.Size(45, 13)
		Me._lbl_20.TabIndex = 162
		Me._lbl_20.Text = "MNAPT"
		Me._lbl_19.AutoSize = True
		Me._lbl_19.BackColor = System.Drawing.Color.Transparent
		Me._lbl_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_19, CType(19, Short))
		Me._lbl_19.Location = New System.Drawing.Point(124, 752)
		Me._lbl_19.Name = "_lbl_19"
		Me._lbl_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_19.Size = New System.Drawing.Size(50, 13)
		Me._lbl_19.TabIndex = 161
		Me._lbl_19.Text = "GRIRMT"
		Me._lbl_17.AutoSize = True
		Me._lbl_17.BackColor = System.Drawing.Color.Transparent
		Me._lbl_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_17, CType(17, Short))
		Me._lbl_17.Location = New System.Drawing.Point(117, 259)
		Me._lbl_17.Name = "_lbl_17"
		Me._lbl_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_17.Size = New System.Drawing.Size(49, 13)
		Me._lbl_17.TabIndex = 160
		Me._lbl_17.Text = "NEE (cjt)"
		Me._lbl_9.AutoSize = True
		Me._lbl_9.BackColor = System.Drawing.Color.Transparent
		Me._lbl_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_9, CType(9, Short))
		Me._lbl_9.Location = New System.Drawing.Point(124, 619)
		Me._lbl_9.Name = "_lbl_9"
		Me._lbl_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_9.Size = New System.Drawing.Size(52, 13)
		Me._lbl_9.TabIndex = 159
		Me._lbl_9.Text = "MNBSBP"
		Me._lbl_8.AutoSize = True
		Me._lbl_8.BackColor = System.Drawing.Color.Transparent
		Me._lbl_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_8, CType(8, Short))
		Me._lbl_8.Location = New System.Drawing.Point(125, 606)
		Me._lbl_8.Name = "_lbl_8"
		Me._lbl_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_8.Size = New System.Drawing.Size(46, 13)
		Me._lbl_8.TabIndex = 158
		Me._lbl_8.Text = "CIADAE"
		Me._lbl_7.AutoSize = True
		Me._lbl_7.BackColor = System.Drawing.Color.Transparent
		Me._lbl_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_7, CType(7, Short))
		Me._lbl_7.Location = New System.Drawing.Point(124, 592)
		Me._lbl_7.Name = "_lbl_7"
		Me._lbl_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_7.Size = New System.Drawing.Size(50, 13)
		Me._lbl_7.TabIndex = 157
		Me._lbl_7.Text = "CCCOEC"
		Me._lbl_6.AutoSize = True
		Me._lbl_6.BackColor = System.Drawing.Color.Transparent
		Me._lbl_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_6, CType(6, Short))
		Me._lbl_6.Location = New System.Drawing.Point(123, 579)
		Me._lbl_6.Name = "_lbl_6"
		Me._lbl_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_6.Size = New System.Drawing.Size(41, 13)
		Me._lbl_6.TabIndex = 156
		Me._lbl_6.Text = "CCAFC"
		Me._lbl_5.AutoSize = True
		Me._lbl_5.BackColor = System.Drawing.Color.Transparent
		Me._lbl_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_5, CType(5, Short))
		Me._lbl_5.Location = New System.Drawing.Point(124, 566)
		Me._lbl_5.Name = "_lbl_5"
		Me._lbl_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_5.Size = New System.Drawing.Size(44, 13)
		Me._lbl_5.TabIndex = 155
		Me._lbl_5.Text = "CODINI"
		Me._lbl_4.AutoSize = True
		Me._lbl_4.BackColor = System.Drawing.Color.Transparent
		Me._lbl_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_4, CType(4, Short))
		Me._lbl_4.Location = New System.Drawing.Point(124, 552)
		Me._lbl_4.Name = "_lbl_4"
		Me._lbl_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_4.Size = New System.Drawing.Size(42, 13)
		Me._lbl_4.TabIndex = 154
		Me._lbl_4.Text = "CIIRDF"
		Me._lbl_3.AutoSize = True
		Me._lbl_3.BackColor = System.Drawing.Color.Transparent
		Me._lbl_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_3, CType(3, Short))
		Me._lbl_3.Location = New System.Drawing.Point(124, 540)
		Me._lbl_3.Name = "_lbl_3"
		Me._lbl_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_3.Size = New System.Drawing.Size(40, 13)
		Me._lbl_3.TabIndex = 153
		Me._lbl_3.Text = "CIIRFF"
		Me._lbl_2.AutoSize = True
		Me._lbl_2.BackColor = System.Drawing.Color.Transparent
		Me._lbl_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_2, CType(2, Short))
		Me._lbl_2.Location = New System.Drawing.Point(124, 526)
		Me._lbl_2.Name = "_lbl_2"
		Me._lbl_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_2.Size = New System.Drawing.Size(42, 13)
		Me._lbl_2.TabIndex = 152
		Me._lbl_2.Text = "CIIRU2"
		Me._lbl_1.AutoSize = True
		Me._lbl_1.BackColor = System.Drawing.Color.Transparent
		Me._lbl_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_1, CType(1, Short))
		Me._lbl_1.Location = New System.Drawing.Point(124, 511)
		Me._lbl_1.Name = "_lbl_1"
		Me._lbl_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_1.Size = New System.Drawing.Size(50, 13)
		Me._lbl_1.TabIndex = 151
		Me._lbl_1.Text = "MNIRAN"
		Me._lbl_0.AutoSize = True
		Me._lbl_0.BackColor = System.Drawing.Color.Transparent
		Me._lbl_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl.SetIndex(Me._lbl_0, CType(0, Short))
		Me._lbl_0.Location = New System.Drawing.Point(124, 499)
		Me._lbl_0.Name = "_lbl_0"
		Me._lbl_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_0.Size = New System.Drawing.Size(47, 13)
		Me._lbl_0.TabIndex = 150
		Me._lbl_0.Text = "TSIRAN"
		Me._lbl1_28.AutoSize = True
		Me._lbl1_28.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_28, CType(28, Short))
		Me._lbl1_28.Location = New System.Drawing.Point(440, 838)
		Me._lbl1_28.Name = "_lbl1_28"
		Me._lbl1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_28.Size = New System.Drawing.Size(50, 13)
		Me._lbl1_28.TabIndex = 149
		Me._lbl1_28.Text = "MNIRUT"
		Me._lbl1_27.AutoSize = True
		Me._lbl1_27.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_27, CType(27, Short))
		Me._lbl1_27.Location = New System.Drawing.Point(441, 823)
		Me._lbl1_27.Name = "_lbl1_27"
		Me._lbl1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_27.Size = New System.Drawing.Size(50, 13)
		Me._lbl1_27.TabIndex = 148
		Me._lbl1_27.Text = "MNIRPU"
		Me._lbl1_26.AutoSize = True
		Me._lbl1_26.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_26, CType(26, Short))
		Me._lbl1_26.Location = New System.Drawing.Point(441, 810)
		Me._lbl1_26.Name = "_lbl1_26"
		Me._lbl1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_26.Size = New System.Drawing.Size(52, 13)
		Me._lbl1_26.TabIndex = 147
		Me._lbl1_26.Text = "CSSAMO"
		Me._lbl1_25.AutoSize = True
		Me._lbl1_25.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_25, CType(25, Short))
		Me._lbl1_25.Location = New System.Drawing.Point(441, 796)
		Me._lbl1_25.Name = "_lbl1_25"
		Me._lbl1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_25.Size = New System.Drawing.Size(42, 13)
		Me._lbl1_25.TabIndex = 146
		Me._lbl1_25.Text = "MNIRT"
		Me._lbl1_24.AutoSize = True
		Me._lbl1_24.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_24, CType(24, Short))
		Me._lbl1_24.Location = New System.Drawing.Point(441, 783)
		Me._lbl1_24.Name = "_lbl1_24"
		Me._lbl1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_24.Size = New System.Drawing.Size(47, 13)
		Me._lbl1_24.TabIndex = 145
		Me._lbl1_24.Text = "DAIRR5"
		Me._lbl1_23.AutoSize = True
		Me._lbl1_23.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_23, CType(23, Short))
		Me._lbl1_23.Location = New System.Drawing.Point(441, 770)
		Me._lbl1_23.Name = "_lbl1_23"
		Me._lbl1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_23.Size = New System.Drawing.Size(47, 13)
		Me._lbl1_23.TabIndex = 144
		Me._lbl1_23.Text = "DAIRR4"
		Me._lbl1_19.AutoSize = True
		Me._lbl1_19.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_19, CType(19, Short))
		Me._lbl1_19.Location = New System.Drawing.Point(10, 158)
		Me._lbl1_19.Name = "_lbl1_19"
		Me._lbl1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_19.Size = New System.Drawing.Size(96, 13)
		Me._lbl1_19.TabIndex = 143
		Me._lbl1_19.Text = "Date de majoration"
		Me._lbl1_16.AutoSize = True
		Me._lbl1_16.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_16, CType(16, Short))
		Me._lbl1_16.Location = New System.Drawing.Point(7, 24)
		Me._lbl1_16.Name = "_lbl1_16"
		Me._lbl1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_16.Size = New System.Drawing.Size(38, 13)
		Me._lbl1_16.TabIndex = 142
		Me._lbl1_16.Text = "N° FIP"
		Me._lbl1_14.AutoSize = True
		Me._lbl1_14.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_14, CType(14, Short))
		Me._lbl1_14.Location = New System.Drawing.Point(726, 841)
		Me._lbl1_14.Name = "_lbl1_14"
		Me._lbl1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_14.Size = New System.Drawing.Size(49, 13)
		Me._lbl1_14.TabIndex = 141
		Me._lbl1_14.Text = "DMDAJJ"
		Me._lbl1_13.AutoSize = True
		Me._lbl1_13.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_13, CType(13, Short))
		Me._lbl1_13.Location = New System.Drawing.Point(726, 827)
		Me._lbl1_13.Name = "_lbl1_13"
		Me._lbl1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_13.Size = New System.Drawing.Size(57, 13)
		Me._lbl1_13.TabIndex = 140
		Me._lbl1_13.Text = "DMDAMM"
		Me._lbl1_12.AutoSize = True
		Me._lbl1_12.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_12, CType(12, Short))
		Me._lbl1_12.Location = New System.Drawing.Point(726, 814)
		Me._lbl1_12.Name = "_lbl1_12"
		Me._lbl1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_12.Size = New System.Drawing.Size(52, 13)
		Me._lbl1_12.TabIndex = 139
		Me._lbl1_12.Text = "DMDAA4"
		Me._lbl1_11.AutoSize = True
		Me._lbl1_11.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_11, CType(11, Short))
		Me._lbl1_11.Location = New System.Drawing.Point(743, 785)
		Me._lbl1_11.Name = "_lbl1_11"
		Me._lbl1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_11.Size = New System.Drawing.Size(38, 13)
		Me._lbl1_11.TabIndex = 138
		Me._lbl1_11.Text = "NPDO"
		Me._lbl1_10.AutoSize = True
		Me._lbl1_10.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_10, CType(10, Short))
		Me._lbl1_10.Location = New System.Drawing.Point(63, 529)
		Me._lbl1_10.Name = "_lbl1_10"
		Me._lbl1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_10.Size = New System.Drawing.Size(47, 13)
		Me._lbl1_10.TabIndex = 137
		Me._lbl1_10.Text = "NRIRE4"
		Me._lbl1_9.AutoSize = True
		Me._lbl1_9.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_9, CType(9, Short))
		Me._lbl1_9.Location = New System.Drawing.Point(441, 583)
		Me._lbl1_9.Name = "_lbl1_9"
		Me._lbl1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_9.Size = New System.Drawing.Size(48, 13)
		Me._lbl1_9.TabIndex = 136
		Me._lbl1_9.Text = "ZCT1CC"
		Me._lbl1_8.AutoSize = True
		Me._lbl1_8.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_8, CType(8, Short))
		Me._lbl1_8.Location = New System.Drawing.Point(19, 527)
		Me._lbl1_8.Name = "_lbl1_8"
		Me._lbl1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_8.Size = New System.Drawing.Size(47, 13)
		Me._lbl1_8.TabIndex = 135
		Me._lbl1_8.Text = "NRIRE1"
		Me._lbl1_7.AutoSize = True
		Me._lbl1_7.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_7, CType(7, Short))
		Me._lbl1_7.Location = New System.Drawing.Point(441, 556)
		Me._lbl1_7.Name = "_lbl1_7"
		Me._lbl1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_7.Size = New System.Drawing.Size(48, 13)
		Me._lbl1_7.TabIndex = 134
		Me._lbl1_7.Text = "ZCT1BB"
		Me._lbl1_6.AutoSize = True
		Me._lbl1_6.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_6, CType(6, Short))
		Me._lbl1_6.Location = New System.Drawing.Point(8, 130)
		Me._lbl1_6.Name = "_lbl1_6"
		Me._lbl1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_6.Size = New System.Drawing.Size(29, 13)
		Me._lbl1_6.TabIndex = 133
		Me._lbl1_6.Text = "Rôle"
		Me._lbl1_5.AutoSize = True
		Me._lbl1_5.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_5, CType(5, Short))
		Me._lbl1_5.Location = New System.Drawing.Point(440, 530)
		Me._lbl1_5.Name = "_lbl1_5"
		Me._lbl1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_5.Size = New System.Drawing.Size(48, 13)
		Me._lbl1_5.TabIndex = 132
		Me._lbl1_5.Text = "ZCT1AA"
		Me._lbl1_4.AutoSize = True
		Me._lbl1_4.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_4, CType(4, Short))
		Me._lbl1_4.Location = New System.Drawing.Point(441, 516)
		Me._lbl1_4.Name = "_lbl1_4"
		Me._lbl1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_4.Size = New System.Drawing.Size(48, 13)
		Me._lbl1_4.TabIndex = 131
		Me._lbl1_4.Text = "CNIRAN"
		Me._lbl1_3.AutoSize = True
		Me._lbl1_3.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_3, CType(3, Short))
		Me._lbl1_3.Location = New System.Drawing.Point(441, 503)
		Me._lbl1_3.Name = "_lbl1_3"
		Me._lbl1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_3.Size = New System.Drawing.Size(43, 13)
		Me._lbl1_3.TabIndex = 130
		Me._lbl1_3.Text = "DNCOJ"
		Me.lbl_DNCOM.AutoSize = True
		Me.lbl_DNCOM.BackColor = System.Drawing.Color.Transparent
		Me.lbl_DNCOM.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DNCOM.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_DNCOM.Location = New System.Drawing.Point(23, 842)
		Me.lbl_DNCOM.Name = "lbl_DNCOM"
		Me.lbl_DNCOM.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_DNCOM.Size = New System.Drawing.Size(47, 13)
		Me.lbl_DNCOM.TabIndex = 129
		Me.lbl_DNCOM.Text = "DNCOM"
		Me.lbl_DNCOSI.AutoSize = True
		Me.lbl_DNCOSI.BackColor = System.Drawing.Color.Transparent
		Me.lbl_DNCOSI.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_DNCOSI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_DNCOSI.Location = New System.Drawing.Point(2, 258)
		Me.lbl_DNCOSI.Name = "lbl_DNCOSI"
		Me.lbl_DNCOSI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_DNCOSI.Size = New System.Drawing.Size(89, 13)
		Me.lbl_DNCOSI.TabIndex = 128
		Me.lbl_DNCOSI.Text = "Année naissance"
		Me.lbl_CTCNN.AutoSize = True
		Me.lbl_CTCNN.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CTCNN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CTCNN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_CTCNN.Location = New System.Drawing.Point(444, 854)
		Me.lbl_CTCNN.Name = "lbl_CTCNN"
		Me.lbl_CTCNN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CTCNN.Size = New System.Drawing.Size(44, 13)
		Me.lbl_CTCNN.TabIndex = 127
		Me.lbl_CTCNN.Text = "CTCNN"
		Me.lbl_CTDPN.AutoSize = True
		Me.lbl_CTDPN.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CTDPN.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CTDPN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_CTDPN.Location = New System.Drawing.Point(23, 778)
		Me.lbl_CTDPN.Name = "lbl_CTDPN"
		Me.lbl_CTDPN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CTDPN.Size = New System.Drawing.Size(44, 13)
		Me.lbl_CTDPN.TabIndex = 126
		Me.lbl_CTDPN.Text = "CTDPN"
		Me.lbl_CTDAB.AutoSize = True
		Me.lbl_CTDAB.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CTDAB.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CTDAB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_CTDAB.Location = New System.Drawing.Point(1014, 519)
		Me.lbl_CTDAB.Name = "lbl_CTDAB"
		Me.lbl_CTDAB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CTDAB.Size = New System.Drawing.Size(43, 13)
		Me.lbl_CTDAB.TabIndex = 125
		Me.lbl_CTDAB.Text = "CTDAB"
		Me.lbl_NIDA.AutoSize = True
		Me.lbl_NIDA.BackColor = System.Drawing.Color.Transparent
		Me.lbl_NIDA.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_NIDA.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_NIDA.Location = New System.Drawing.Point(961, 521)
		Me.lbl_NIDA.Name = "lbl_NIDA"
		Me.lbl_NIDA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_NIDA.Size = New System.Drawing.Size(33, 13)
		Me.lbl_NIDA.TabIndex = 124
		Me.lbl_NIDA.Text = "NIDA"
		Me.lbl_CIDEE.AutoSize = True
		Me.lbl_CIDEE.BackColor = System.Drawing.Color.Transparent
		Me.lbl_CIDEE.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_CIDEE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_CIDEE.Location = New System.Drawing.Point(197, 260)
		Me.lbl_CIDEE.Name = "lbl_CIDEE"
		Me.lbl_CIDEE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_CIDEE.Size = New System.Drawing.Size(95, 13)
		Me.lbl_CIDEE.TabIndex = 123
		Me.lbl_CIDEE.Text = "Evénement familial"
		Me.lbl_LTDACT.AutoSize = True
		Me.lbl_LTDACT.BackColor = System.Drawing.Color.Transparent
		Me.lbl_LTDACT.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_LTDACT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_LTDACT.Location = New System.Drawing.Point(686, 523)
		Me.lbl_LTDACT.Name = "lbl_LTDACT"
		Me.lbl_LTDACT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_LTDACT.Size = New System.Drawing.Size(49, 13)
		Me.lbl_LTDACT.TabIndex = 122
		Me.lbl_LTDACT.Text = "LTDACT"
		Me.lbl_LTDAR1.AutoSize = True
		Me.lbl_LTDAR1.BackColor = System.Drawing.Color.Transparent
		Me.lbl_LTDAR1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_LTDAR1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_LTDAR1.Location = New System.Drawing.Point(725, 730)
		Me.lbl_LTDAR1.Name = "lbl_LTDAR1"
		Me.lbl_LTDAR1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_LTDAR1.Size = New System.Drawing.Size(49, 13)
		Me.lbl_LTDAR1.TabIndex = 121
		Me.lbl_LTDAR1.Text = "LTDAR1"
		Me.lbl_LNCOC2.AutoSize = True
		Me.lbl_LNCOC2.BackColor = System.Drawing.Color.Transparent
		Me.lbl_LNCOC2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_LNCOC2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_LNCOC2.Location = New System.Drawing.Point(787, 549)
		Me.lbl_LNCOC2.Name = "lbl_LNCOC2"
		Me.lbl_LNCOC2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_LNCOC2.Size = New System.Drawing.Size(49, 13)
		Me.lbl_LNCOC2.TabIndex = 120
		Me.lbl_LNCOC2.Text = "LNCOC2"
		Me._lbl1_0.AutoSize = True
		Me._lbl1_0.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_0, CType(0, Short))
		Me._lbl1_0.Location = New System.Drawing.Point(230, 730)
		Me._lbl1_0.Name = "_lbl1_0"
		Me._lbl1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_0.Size = New System.Drawing.Size(47, 13)
		Me._lbl1_0.TabIndex = 119
		Me._lbl1_0.Text = "COIREX"
		Me._lbl1_45.AutoSize = True
		Me._lbl1_45.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_45, CType(45, Short))
		Me._lbl1_45.Location = New System.Drawing.Point(229, 717)
		Me._lbl1_45.Name = "_lbl1_45"
		Me._lbl1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_45.Size = New System.Drawing.Size(48, 13)
		Me._lbl1_45.TabIndex = 118
		Me._lbl1_45.Text = "CNIRTR"
		Me._lbl1_39.AutoSize = True
		Me._lbl1_39.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_39, CType(39, Short))
		Me._lbl1_39.Location = New System.Drawing.Point(229, 637)
		Me._lbl1_39.Name = "_lbl1_39"
		Me._lbl1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_39.Size = New System.Drawing.Size(50, 13)
		Me._lbl1_39.TabIndex = 117
		Me._lbl1_39.Text = "CTTDCV"
		Me._lbl1_38.AutoSize = True
		Me._lbl1_38.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_38, CType(38, Short))
		Me._lbl1_38.Location = New System.Drawing.Point(229, 624)
		Me._lbl1_38.Name = "_lbl1_38"
		Me._lbl1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_38.Size = New System.Drawing.Size(40, 13)
		Me._lbl1_38.TabIndex = 116
		Me._lbl1_38.Text = "CSDIR"
		Me._lbl1_37.AutoSize = True
		Me._lbl1_37.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_37, CType(37, Short))
		Me._lbl1_37.Location = New System.Drawing.Point(229, 610)
		Me._lbl1_37.Name = "_lbl1_37"
		Me._lbl1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_37.Size = New System.Drawing.Size(41, 13)
		Me._lbl1_37.TabIndex = 115
		Me._lbl1_37.Text = "CTAFC"
		Me._lbl1_36.AutoSize = True
		Me._lbl1_36.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_36, CType(36, Short))
		Me._lbl1_36.Location = New System.Drawing.Point(963, 621)
		Me._lbl1_36.Name = "_lbl1_36"
		Me._lbl1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_36.Size = New System.Drawing.Size(48, 13)
		Me._lbl1_36.TabIndex = 114
		Me._lbl1_36.Text = "ZCSPEF"
		Me._lbl1_35.AutoSize = True
		Me._lbl1_35.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_35, CType(35, Short))
		Me._lbl1_35.Location = New System.Drawing.Point(246, 214)
		Me._lbl1_35.Name = "_lbl1_35"
		Me._lbl1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_35.Size = New System.Drawing.Size(54, 13)
		Me._lbl1_35.TabIndex = 113
		Me._lbl1_35.Text = "Trésorerie"
		Me._lbl1_34.AutoSize = True
		Me._lbl1_34.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_34, CType(34, Short))
		Me._lbl1_34.Location = New System.Drawing.Point(147, 213)
		Me._lbl1_34.Name = "_lbl1_34"
		Me._lbl1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_34.Size = New System.Drawing.Size(21, 13)
		Me._lbl1_34.TabIndex = 112
		Me._lbl1_34.Text = "SA"
		Me._lbl1_33.AutoSize = True
		Me._lbl1_33.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_33, CType(33, Short))
		Me._lbl1_33.Location = New System.Drawing.Point(76, 213)
		Me._lbl1_33.Name = "_lbl1_33"
		Me._lbl1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_33.Size = New System.Drawing.Size(17, 13)
		Me._lbl1_33.TabIndex = 111
		Me._lbl1_33.Text = "CI"
		Me._lbl1_32.AutoSize = True
		Me._lbl1_32.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_32, CType(32, Short))
		Me._lbl1_32.Location = New System.Drawing.Point(229, 544)
		Me._lbl1_32.Name = "_lbl1_32"
		Me._lbl1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_32.Size = New System.Drawing.Size(32, 13)
		Me._lbl1_32.TabIndex = 110
		Me._lbl1_32.Text = "CSDI"
		Me._lbl1_31.AutoSize = True
		Me._lbl1_31.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_31, CType(31, Short))
		Me._lbl1_31.Location = New System.Drawing.Point(229, 530)
		Me._lbl1_31.Name = "_lbl1_31"
		Me._lbl1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_31.Size = New System.Drawing.Size(46, 13)
		Me._lbl1_31.TabIndex = 109
		Me._lbl1_31.Text = "COFIRA"
		Me._lbl1_30.AutoSize = True
		Me._lbl1_30.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_30, CType(30, Short))
		Me._lbl1_30.Location = New System.Drawing.Point(229, 517)
		Me._lbl1_30.Name = "_lbl1_30"
		Me._lbl1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_30.Size = New System.Drawing.Size(41, 13)
		Me._lbl1_30.TabIndex = 108
		Me._lbl1_30.Text = "ZCT8A"
		Me._lbl1_29.AutoSize = True
		Me._lbl1_29.BackColor = System.Drawing.Color.Transparent
		Me._lbl1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl1_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl1.SetIndex(Me._lbl1_29, CType(29, Short))
		Me._lbl1_29.Location = New System.Drawing.Point(680, 656)
		Me._lbl1_29.Name = "_lbl1_29"
		Me._lbl1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl1_29.Size = New System.Drawing.Size(43, 13)
		Me._lbl1_29.TabIndex = 107
		Me._lbl1_29.Text = "CPDAC"
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(2, 1)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(637, 19)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = " REDEVABLE"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(1082, 1024)
		Me.Controls.Add(NBEFCI)
		Me.Controls.Add(NBEFCH)
		Me.Controls.Add(ltafb1)
		Me.Controls.Add(cpafr)
		Me.Controls.Add(ltafr1)
		Me.Controls.Add(ctafb)
		Me.Controls.Add(niaf)
		Me.Controls.Add(DateAFT)
		Me.Controls.Add(AnneeAFT)
		Me.Controls.Add(ccodir)
		Me.Controls.Add(ccodep)
		Me.Controls.Add(NTCD1)
		Me.Controls.Add(LICIA4)
		Me.Controls.Add(LICIA3)
		Me.Controls.Add(LSSA)
		Me.Controls.Add(LSCD)
		Me.Controls.Add(LDSAJ2)
		Me.Controls.Add(LDSAJ1)
		Me.Controls.Add(zgl1av)
		Me.Controls.Add(zgl2av)
		Me.Controls.Add(LTDAP)
		Me.Controls.Add(LTDABP)
		Me.Controls.Add(CIDEC)
		Me.Controls.Add(NBEFCF)
		Me.Controls.Add(NBEFCG)
		Me.Controls.Add(NBEFCJ)
		Me.Controls.Add(NBEFCN)
		Me.Controls.Add(NBEFCR)
		Me.Controls.Add(NBIRPZ)
		Me.Controls.Add(CODEF)
		Me.Controls.Add(DNEFH1)
		Me.Controls.Add(txtDateEdition)
		Me.Controls.Add(LSSEMI)
		Me.Controls.Add(DNCOAN)
		Me.Controls.Add(NDCOKD)
		Me.Controls.Add(ZGXYZ)
		Me.Controls.Add(MOIRC1)
		Me.Controls.Add(MBSGC)
		Me.Controls.Add(MOIRC2)
		Me.Controls.Add(MNSGAN)
		Me.Controls.Add(MOIRC3)
		Me.Controls.Add(MNSGNG)
		Me.Controls.Add(MOIRC4)
		Me.Controls.Add(MNIRAC)
		Me.Controls.Add(MOIRC5)
		Me.Controls.Add(CIDAOR)
		Me.Controls.Add(LCCOT)
		Me.Controls.Add(LNCOC)
		Me.Controls.Add(LNCOS2)
		Me.Controls.Add(LTAFP)
		Me.Controls.Add(LTEVH2)
		Me.Controls.Add(LTDEAF)
		Me.Controls.Add(LTDACT)
		Me.Controls.Add(NUDOTR)
		Me.Controls.Add(CEIRN)
		Me.Controls.Add(DPDI4H)
		Me.Controls.Add(DPDIMH)
		Me.Controls.Add(DPDIJH)
		Me.Controls.Add(MNCLBB)
		Me.Controls.Add(MOIRCB)
		Me.Controls.Add(MNCLBA)
		Me.Controls.Add(MOIRCA)
		Me.Controls.Add(MNRBPE)
		Me.Controls.Add(MNRBTC)
		Me.Controls.Add(MNRBAF)
		Me.Controls.Add(COCOB)
		Me.Controls.Add(COCOG)
		Me.Controls.Add(NCCOB)
		Me.Controls.Add(NCCOK)
		Me.Controls.Add(LNCOBQ)
		Me.Controls.Add(NDEPKD)
		Me.Controls.Add(CCEPEC)
		Me.Controls.Add(NDEPD)
		Me.Controls.Add(CICOIM)
		Me.Controls.Add(DPDIJE)
		Me.Controls.Add(DPDIME)
		Me.Controls.Add(DPDI4E)
		Me.Controls.Add(MOIRC8)
		Me.Controls.Add(MNRDNG)
		Me.Controls.Add(MOIRC7)
		Me.Controls.Add(MNRDB)
		Me.Controls.Add(CIDECP)
		Me.Controls.Add(CIIRNV)
		Me.Controls.Add(MOIRC0)
		Me.Controls.Add(MNIMPS)
		Me.Controls.Add(MOIRC9)
		Me.Controls.Add(MNBSSO)
		Me.Controls.Add(MNRBCP)
		Me.Controls.Add(CIIRMP)
		Me.Controls.Add(MCIRPR)
		Me.Controls.Add(COIRRD)
		Me.Controls.Add(TXIRP6)
		Me.Controls.Add(MNBSBO)
		Me.Controls.Add(NBIRP6)
		Me.Controls.Add(CRDE)
		Me.Controls.Add(PARV4C)
		Me.Controls.Add(LTCNN)
		Me.Controls.Add(PAIREX)
		Me.Controls.Add(NDCOD)
		Me.Controls.Add(CIIRNA)
		Me.Controls.Add(CSCDP)
		Me.Controls.Add(CSIRCI)
		Me.Controls.Add(CIDOKZ)
		Me.Controls.Add(CIDOKY)
		Me.Controls.Add(CIDOKX)
		Me.Controls.Add(MOIRC6)
		Me.Controls.Add(MNAPT)
	End Sub
#End Region 
End Class
