Partial Class MDIDGI
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me._Label2_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_45, CType(45, Short))
		Me._Label2_45.Location = New System.Drawing.Point(675, 1)
		Me._Label2_45.Name = "_Label2_45"
		Me._Label2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_45.Size = New System.Drawing.Size(72, 15)
		Me._Label2_45.TabIndex = 207
		Me._Label2_45.Text = "Code Voie"
		Me._Label2_44.BackColor = System.Drawing.Color.Transparent
		Me._Label2_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_44.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_44, CType(44, Short))
		Me._Label2_44.Location = New System.Drawing.Point(499, 1)
		Me._Label2_44.Name = "_Label2_44"
		Me._Label2_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_44.Size = New System.Drawing.Size(28, 15)
		Me._Label2_44.TabIndex = 206
		Me._Label2_44.Text = "N°"
		Me._Label2_43.BackColor = System.Drawing.Color.Transparent
		Me._Label2_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_43.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_43, CType(43, Short))
		Me._Label2_43.Location = New System.Drawing.Point(536, 1)
		Me._Label2_43.Name = "_Label2_43"
		Me._Label2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_43.Size = New System.Drawing.Size(44, 15)
		Me._Label2_43.TabIndex = 205
		Me._Label2_43.Text = "b/t/q"
		Me._Label2_42.BackColor = System.Drawing.Color.Transparent
		Me._Label2_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_42.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_42, CType(42, Short))
		Me._Label2_42.Location = New System.Drawing.Point(600, 1)
		Me._Label2_42.Name = "_Label2_42"
		Me._Label2_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_42.Size = New System.Drawing.Size(38, 15)
		Me._Label2_42.TabIndex = 204
		Me._Label2_42.Text = "Voie"
		Me._Label2_32.BackColor = System.Drawing.Color.Transparent
		Me._Label2_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_32.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_32, CType(32, Short))
		Me._Label2_32.Location = New System.Drawing.Point(8, 1)
		Me._Label2_32.Name = "_Label2_32"
		Me._Label2_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_32.Size = New System.Drawing.Size(96, 15)
		Me._Label2_32.TabIndex = 125
		Me._Label2_32.Text = "Commune"
		Me._lbl_THRedevable_28.BackColor = System.Drawing.Color.Transparent
		Me._lbl_THRedevable_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lbl_THRedevable_28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lbl_THRedevable_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_THRedevable.SetIndex(_lbl_THRedevable_28, CType(28, Short))
		Me._lbl_THRedevable_28.Location = New System.Drawing.Point(280, 1)
		Me._lbl_THRedevable_28.Name = "_lbl_THRedevable_28"
		Me._lbl_THRedevable_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lbl_THRedevable_28.Size = New System.Drawing.Size(184, 23)
		Me._lbl_THRedevable_28.TabIndex = 124
		Me._lbl_THRedevable_28.Text = "Contribuable"
		Me.lbl_THnumfip.BackColor = System.Drawing.Color.Transparent
		Me.lbl_THnumfip.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_THnumfip.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_THnumfip.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_THnumfip.Location = New System.Drawing.Point(118, 49)
		Me.lbl_THnumfip.Name = "lbl_THnumfip"
		Me.lbl_THnumfip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_THnumfip.Size = New System.Drawing.Size(114, 15)
		Me.lbl_THnumfip.TabIndex = 123
		Me.lbl_THnumfip.Text = "N° FIP"
		Me.lbl_THnumfact.BackColor = System.Drawing.Color.Transparent
		Me.lbl_THnumfact.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_THnumfact.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_THnumfact.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_THnumfact.Location = New System.Drawing.Point(360, 49)
		Me.lbl_THnumfact.Name = "lbl_THnumfact"
		Me.lbl_THnumfact.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_THnumfact.Size = New System.Drawing.Size(94, 15)
		Me.lbl_THnumfact.TabIndex = 122
		Me.lbl_THnumfact.Text = "N° facture"
		Me.lbl_THinvar.BackColor = System.Drawing.Color.Transparent
		Me.lbl_THinvar.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_THinvar.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_THinvar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_THinvar.Location = New System.Drawing.Point(232, 49)
		Me.lbl_THinvar.Name = "lbl_THinvar"
		Me.lbl_THinvar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_THinvar.Size = New System.Drawing.Size(121, 15)
		Me.lbl_THinvar.TabIndex = 121
		Me.lbl_THinvar.Text = "Invariant"
		Me._Label2_21.BackColor = System.Drawing.Color.Transparent
		Me._Label2_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_21.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_21, CType(21, Short))
		Me._Label2_21.Location = New System.Drawing.Point(200, 1)
		Me._Label2_21.Name = "_Label2_21"
		Me._Label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_21.Size = New System.Drawing.Size(103, 15)
		Me._Label2_21.TabIndex = 120
		Me._Label2_21.Text = "Insee"
		Me.lbl_THccdif.BackColor = System.Drawing.Color.Transparent
		Me.lbl_THccdif.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_THccdif.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_THccdif.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_THccdif.Location = New System.Drawing.Point(8, 49)
		Me.lbl_THccdif.Name = "lbl_THccdif"
		Me.lbl_THccdif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_THccdif.Size = New System.Drawing.Size(39, 15)
		Me.lbl_THccdif.TabIndex = 118
		Me.lbl_THccdif.Text = "SIP"
		Me.lbl_THsect.BackColor = System.Drawing.Color.Transparent
		Me.lbl_THsect.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_THsect.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_THsect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_THsect.Location = New System.Drawing.Point(45, 49)
		Me.lbl_THsect.Name = "lbl_THsect"
		Me.lbl_THsect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_THsect.Size = New System.Drawing.Size(50, 15)
		Me.lbl_THsect.TabIndex = 116
		Me.lbl_THsect.Text = "SAID"
		Me.frmRechentiteTF.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.frmRechentiteTF.Controls.Add(BOND)
		Me.frmRechentiteTF.Controls.Add(HCNT)
		Me.frmRechentiteTF.Controls.Add(TFccoriv)
		Me.frmRechentiteTF.Controls.Add(TFadrtaxation)
		Me.frmRechentiteTF.Controls.Add(TFbtq)
		Me.frmRechentiteTF.Controls.Add(TFnumimm)
		Me.frmRechentiteTF.Controls.Add(TFNumSPI)
		Me.frmRechentiteTF.Controls.Add(TFcsect)
		Me.frmRechentiteTF.Controls.Add(TFccdif)
		Me.frmRechentiteTF.Controls.Add(TFdebmajic)
		Me.frmRechentiteTF.Controls.Add(TFnumfact)
		Me.frmRechentiteTF.Controls.Add(TFdnupro)
		Me.frmRechentiteTF.Controls.Add(TFDebiteur)
		Me.frmRechentiteTF.Controls.Add(Label11)
		Me.frmRechentiteTF.Controls.Add(Label5)
		Me.frmRechentiteTF.Controls.Add(_Label2_41)
		Me.frmRechentiteTF.Controls.Add(_Label2_40)
		Me.frmRechentiteTF.Controls.Add(_Label2_38)
		Me.frmRechentiteTF.Controls.Add(lbl_TFnumSpi)
		Me.frmRechentiteTF.Controls.Add(lbl_TFcsect)
		Me.frmRechentiteTF.Controls.Add(lbl_TFccdif)
		Me.frmRechentiteTF.Controls.Add(_Label2_22)
		Me.frmRechentiteTF.Controls.Add(lbl_TFdebmajic)
		Me.frmRechentiteTF.Controls.Add(lbl_TFnumfact)
		Me.frmRechentiteTF.Controls.Add(_Label2_24)
		Me.frmRechentiteTF.Controls.Add(lbl_Tfdnupro)
		Me.frmRechentiteTF.Controls.Add(_Label2_20)
		Me.frmRechentiteTF.Controls.Add(_Label2_23)
		Me.frmRechentiteTF.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentiteTF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentiteTF.Location = New System.Drawing.Point(0, 0)
		Me.frmRechentiteTF.Name = "frmRechentiteTF"
		Me.frmRechentiteTF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentiteTF.Size = New System.Drawing.Size(752, 94)
		Me.frmRechentiteTF.TabIndex = 91
		Me.frmRechentiteTF.Visible = False
		Me.TFccoriv.AcceptsReturn = True
		Me.TFccoriv.BackColor = System.Drawing.SystemColors.Window
		Me.TFccoriv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFccoriv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFccoriv.Location = New System.Drawing.Point(687, 21)
		Me.TFccoriv.MaxLength = 0
		Me.TFccoriv.Name = "TFccoriv"
		Me.TFccoriv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFccoriv.Size = New System.Drawing.Size(64, 22)
		Me.TFccoriv.TabIndex = 199
		Me.TFadrtaxation.BackColor = System.Drawing.SystemColors.Window
		Me.TFadrtaxation.Cursor = System.Windows.Forms.Cursors.Default
		Me.TFadrtaxation.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFadrtaxation.Location = New System.Drawing.Point(578, 21)
		Me.TFadrtaxation.Name = "TFadrtaxation"
		Me.TFadrtaxation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFadrtaxation.Size = New System.Drawing.Size(103, 24)
		Me.TFadrtaxation.Sorted = True
		Me.TFadrtaxation.TabIndex = 198
		Me.TFbtq.AcceptsReturn = True
		Me.TFbtq.BackColor = System.Drawing.SystemColors.Window
		Me.TFbtq.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFbtq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFbtq.Location = New System.Drawing.Point(547, 21)
		Me.TFbtq.MaxLength = 0
		Me.TFbtq.Name = "TFbtq"
		Me.TFbtq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFbtq.Size = New System.Drawing.Size(29, 22)
		Me.TFbtq.TabIndex = 194
		Me.TFnumimm.AcceptsReturn = True
		Me.TFnumimm.BackColor = System.Drawing.SystemColors.Window
		Me.TFnumimm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFnumimm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFnumimm.Location = New System.Drawing.Point(505, 21)
		Me.TFnumimm.MaxLength = 0
		Me.TFnumimm.Name = "TFnumimm"
		Me.TFnumimm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFnumimm.Size = New System.Drawing.Size(38, 22)
		Me.TFnumimm.TabIndex = 193
		Me.TFNumSPI.AcceptsReturn = True
		Me.TFNumSPI.BackColor = System.Drawing.SystemColors.Window
		Me.TFNumSPI.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFNumSPI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFNumSPI.Location = New System.Drawing.Point(520, 68)
		Me.TFNumSPI.MaxLength = 0
		Me.TFNumSPI.Name = "TFNumSPI"
		Me.TFNumSPI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFNumSPI.Size = New System.Drawing.Size(85, 22)
		Me.TFNumSPI.TabIndex = 190
		Me.TFcsect.AcceptsReturn = True
		Me.TFcsect.BackColor = System.Drawing.SystemColors.Window
		Me.TFcsect.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFcsect.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFcsect.Location = New System.Drawing.Point(88, 68)
		Me.TFcsect.MaxLength = 0
		Me.TFcsect.Name = "TFcsect"
		Me.TFcsect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFcsect.Size = New System.Drawing.Size(77, 22)
		Me.TFcsect.TabIndex = 25
		Me.TFccdif.AcceptsReturn = True
		Me.TFccdif.BackColor = System.Drawing.SystemColors.Window
		Me.TFccdif.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFccdif.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFccdif.Location = New System.Drawing.Point(9, 68)
		Me.TFccdif.MaxLength = 0
		Me.TFccdif.Name = "TFccdif"
		Me.TFccdif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFccdif.Size = New System.Drawing.Size(77, 22)
		Me.TFccdif.TabIndex = 24
		Me.TFdebmajic.AcceptsReturn = True
		Me.TFdebmajic.BackColor = System.Drawing.SystemColors.Window
		Me.TFdebmajic.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFdebmajic.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFdebmajic.Location = New System.Drawing.Point(264, 68)
		Me.TFdebmajic.MaxLength = 0
		Me.TFdebmajic.Name = "TFdebmajic"
		Me.TFdebmajic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFdebmajic.Size = New System.Drawing.Size(85, 22)
		Me.TFdebmajic.TabIndex = 27
		Me.TFdebmajic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TFnumfact.AcceptsReturn = True
		Me.TFnumfact.BackColor = System.Drawing.SystemColors.Window
		Me.TFnumfact.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFnumfact.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFnumfact.Location = New System.Drawing.Point(376, 68)
		Me.TFnumfact.MaxLength = 0
		Me.TFnumfact.Name = "TFnumfact"
		Me.TFnumfact.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFnumfact.Size = New System.Drawing.Size(140, 22)
		Me.TFnumfact.TabIndex = 28
		Me.TFdnupro.AcceptsReturn = True
		Me.TFdnupro.BackColor = System.Drawing.SystemColors.Window
		Me.TFdnupro.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFdnupro.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFdnupro.Location = New System.Drawing.Point(168, 68)
		Me.TFdnupro.MaxLength = 0
		Me.TFdnupro.Name = "TFdnupro"
		Me.TFdnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFdnupro.Size = New System.Drawing.Size(91, 22)
		Me.TFdnupro.TabIndex = 26
		Me.TFDebiteur.AcceptsReturn = True
		Me.TFDebiteur.BackColor = System.Drawing.SystemColors.Window
		Me.TFDebiteur.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TFDebiteur.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TFDebiteur.Location = New System.Drawing.Point(280, 21)
		Me.TFDebiteur.MaxLength = 0
		Me.TFDebiteur.Name = "TFDebiteur"
		Me.TFDebiteur.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TFDebiteur.Size = New System.Drawing.Size(216, 22)
		Me.TFDebiteur.TabIndex = 23
		Me._Label2_41.BackColor = System.Drawing.Color.Transparent
		Me._Label2_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_41.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_41, CType(41, Short))
		Me._Label2_41.Location = New System.Drawing.Point(606, 1)
		Me._Label2_41.Name = "_Label2_41"
		Me._Label2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_41.Size = New System.Drawing.Size(38, 15)
		Me._Label2_41.TabIndex = 197
		Me._Label2_41.Text = "Voie"
		Me._Label2_40.BackColor = System.Drawing.Color.Transparent
		Me._Label2_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_40.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_40, CType(40, Short))
		Me._Label2_40.Location = New System.Drawing.Point(542, 1)
		Me._Label2_40.Name = "_Label2_40"
		Me._Label2_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_40.Size = New System.Drawing.Size(52, 15)
		Me._Label2_40.TabIndex = 196
		Me._Label2_40.Text = "b/t/q"
		Me._Label2_38.BackColor = System.Drawing.Color.Transparent
		Me._Label2_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_38.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_38, CType(38, Short))
		Me._Label2_38.Location = New System.Drawing.Point(507, 1)
		Me._Label2_38.Name = "_Label2_38"
		Me._Label2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_38.Size = New System.Drawing.Size(26, 15)
		Me._Label2_38.TabIndex = 195
		Me._Label2_38.Text = "N°"
		Me.lbl_TFnumSpi.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TFnumSpi.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TFnumSpi.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TFnumSpi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_TFnumSpi.Location = New System.Drawing.Point(520, 48)
		Me.lbl_TFnumSpi.Name = "lbl_TFnumSpi"
		Me.lbl_TFnumSpi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TFnumSpi.Size = New System.Drawing.Size(105, 15)
		Me.lbl_TFnumSpi.TabIndex = 191
		Me.lbl_TFnumSpi.Text = "n°fiscal (1e/2è)"
		Me.lbl_TFcsect.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TFcsect.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TFcsect.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TFcsect.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_TFcsect.Location = New System.Drawing.Point(96, 49)
		Me.lbl_TFcsect.Name = "lbl_TFcsect"
		Me.lbl_TFcsect.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TFcsect.Size = New System.Drawing.Size(69, 15)
		Me.lbl_TFcsect.TabIndex = 106
		Me.lbl_TFcsect.Text = "SF/SAID"
		Me.lbl_TFccdif.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TFccdif.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TFccdif.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TFccdif.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_TFccdif.Location = New System.Drawing.Point(3, 49)
		Me.lbl_TFccdif.Name = "lbl_TFccdif"
		Me.lbl_TFccdif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TFccdif.Size = New System.Drawing.Size(94, 15)
		Me.lbl_TFccdif.TabIndex = 105
		Me.lbl_TFccdif.Text = "CDIF/CDI/SIP"
		Me._Label2_22.BackColor = System.Drawing.Color.Transparent
		Me._Label2_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_22.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_22, CType(22, Short))
		Me._Label2_22.Location = New System.Drawing.Point(200, 1)
		Me._Label2_22.Name = "_Label2_22"
		Me._Label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_22.Size = New System.Drawing.Size(73, 15)
		Me._Label2_22.TabIndex = 100
		Me._Label2_22.Text = "Insee"
		Me.lbl_TFdebmajic.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TFdebmajic.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TFdebmajic.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TFdebmajic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_TFdebmajic.Location = New System.Drawing.Point(264, 50)
		Me.lbl_TFdebmajic.Name = "lbl_TFdebmajic"
		Me.lbl_TFdebmajic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TFdebmajic.Size = New System.Drawing.Size(114, 15)
		Me.lbl_TFdebmajic.TabIndex = 97
		Me.lbl_TFdebmajic.Text = "n°MAJIC (1e/2è)"
		Me.lbl_TFnumfact.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TFnumfact.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TFnumfact.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TFnumfact.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_TFnumfact.Location = New System.Drawing.Point(376, 50)
		Me.lbl_TFnumfact.Name = "lbl_TFnumfact"
		Me.lbl_TFnumfact.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TFnumfact.Size = New System.Drawing.Size(94, 15)
		Me.lbl_TFnumfact.TabIndex = 96
		Me.lbl_TFnumfact.Text = "n°facture"
		Me._Label2_24.BackColor = System.Drawing.Color.Transparent
		Me._Label2_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_24.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_24, CType(24, Short))
		Me._Label2_24.Location = New System.Drawing.Point(684, 1)
		Me._Label2_24.Name = "_Label2_24"
		Me._Label2_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_24.Size = New System.Drawing.Size(69, 15)
		Me._Label2_24.TabIndex = 95
		Me._Label2_24.Text = "Code Voie"
		Me.lbl_Tfdnupro.BackColor = System.Drawing.Color.Transparent
		Me.lbl_Tfdnupro.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_Tfdnupro.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_Tfdnupro.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_Tfdnupro.Location = New System.Drawing.Point(168, 49)
		Me.lbl_Tfdnupro.Name = "lbl_Tfdnupro"
		Me.lbl_Tfdnupro.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_Tfdnupro.Size = New System.Drawing.Size(114, 15)
		Me.lbl_Tfdnupro.TabIndex = 94
		Me.lbl_Tfdnupro.Text = "n°compte ppre"
		Me._Label2_20.BackColor = System.Drawing.Color.Transparent
		Me._Label2_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_20.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_20, CType(20, Short))
		Me._Label2_20.Location = New System.Drawing.Point(280, 1)
		Me._Label2_20.Name = "_Label2_20"
		Me._Label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_20.Size = New System.Drawing.Size(184, 23)
		Me._Label2_20.TabIndex = 93
		Me._Label2_20.Text = "Nom du débiteur (1er ou 2è)"
		Me._Label2_23.BackColor = System.Drawing.Color.Transparent
		Me._Label2_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_23.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_23, CType(23, Short))
		Me._Label2_23.Location = New System.Drawing.Point(8, 1)
		Me._Label2_23.Name = "_Label2_23"
		Me._Label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_23.Size = New System.Drawing.Size(96, 15)
		Me._Label2_23.TabIndex = 92
		Me._Label2_23.Text = "Commune"
		Me.frmRechentiteIR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.frmRechentiteIR.Controls.Add(IRCdi)
		Me.frmRechentiteIR.Controls.Add(IRLibVoie)
		Me.frmRechentiteIR.Controls.Add(IRPrenom)
		Me.frmRechentiteIR.Controls.Add(IRnsco)
		Me.frmRechentiteIR.Controls.Add(IRNumVoie)
		Me.frmRechentiteIR.Controls.Add(IRRedevable)
		Me.frmRechentiteIR.Controls.Add(IRbtq)
		Me.frmRechentiteIR.Controls.Add(IRCodeVoie)
		Me.frmRechentiteIR.Controls.Add(IRCommune)
		Me.frmRechentiteIR.Controls.Add(lbl_IRPrenom)
		Me.frmRechentiteIR.Controls.Add(lbl_IRCdi)
		Me.frmRechentiteIR.Controls.Add(lbl_IRnsco)
		Me.frmRechentiteIR.Controls.Add(lbl_IRLibVoie)
		Me.frmRechentiteIR.Controls.Add(lbl_IRNumVoie)
		Me.frmRechentiteIR.Controls.Add(lbl_IRCommune)
		Me.frmRechentiteIR.Controls.Add(lbl_IRRedevable)
		Me.frmRechentiteIR.Controls.Add(lbl_IRbtq)
		Me.frmRechentiteIR.Controls.Add(lbl_IRCodeVoie)
		Me.frmRechentiteIR.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentiteIR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentiteIR.Location = New System.Drawing.Point(0, -1)
		Me.frmRechentiteIR.Name = "frmRechentiteIR"
		Me.frmRechentiteIR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentiteIR.Size = New System.Drawing.Size(752, 94)
		Me.frmRechentiteIR.TabIndex = 160
		Me.frmRechentiteIR.Visible = False
		Me.IRCdi.BackColor = System.Drawing.SystemColors.Window
		Me.IRCdi.Cursor = System.Windows.Forms.Cursors.Default
		Me.IRCdi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRCdi.Location = New System.Drawing.Point(650, 66)
		Me.IRCdi.Name = "IRCdi"
		Me.IRCdi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRCdi.Size = New System.Drawing.Size(77, 24)
		Me.IRCdi.TabIndex = 225
		Me.IRLibVoie.BackColor = System.Drawing.SystemColors.Window
		Me.IRLibVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.IRLibVoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRLibVoie.Location = New System.Drawing.Point(460, 42)
		Me.IRLibVoie.Name = "IRLibVoie"
		Me.IRLibVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRLibVoie.Size = New System.Drawing.Size(196, 24)
		Me.IRLibVoie.TabIndex = 224
		Me.IRPrenom.AcceptsReturn = True
		Me.IRPrenom.BackColor = System.Drawing.SystemColors.Window
		Me.IRPrenom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IRPrenom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRPrenom.Location = New System.Drawing.Point(104, 42)
		Me.IRPrenom.MaxLength = 0
		Me.IRPrenom.Name = "IRPrenom"
		Me.IRPrenom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRPrenom.Size = New System.Drawing.Size(82, 22)
		Me.IRPrenom.TabIndex = 180
		Me.IRnsco.AcceptsReturn = True
		Me.IRnsco.BackColor = System.Drawing.SystemColors.Window
		Me.IRnsco.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IRnsco.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRnsco.Location = New System.Drawing.Point(134, 70)
		Me.IRnsco.MaxLength = 0
		Me.IRnsco.Name = "IRnsco"
		Me.IRnsco.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRnsco.Size = New System.Drawing.Size(75, 22)
		Me.IRnsco.TabIndex = 176
		Me.IRNumVoie.AcceptsReturn = True
		Me.IRNumVoie.BackColor = System.Drawing.SystemColors.Window
		Me.IRNumVoie.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IRNumVoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRNumVoie.Location = New System.Drawing.Point(423, 68)
		Me.IRNumVoie.MaxLength = 0
		Me.IRNumVoie.Name = "IRNumVoie"
		Me.IRNumVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRNumVoie.Size = New System.Drawing.Size(44, 22)
		Me.IRNumVoie.TabIndex = 164
		Me.IRNumVoie.Visible = False
		Me.IRRedevable.AcceptsReturn = True
		Me.IRRedevable.BackColor = System.Drawing.SystemColors.Window
		Me.IRRedevable.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IRRedevable.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRRedevable.Location = New System.Drawing.Point(8, 43)
		Me.IRRedevable.MaxLength = 0
		Me.IRRedevable.Name = "IRRedevable"
		Me.IRRedevable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRRedevable.Size = New System.Drawing.Size(82, 22)
		Me.IRRedevable.TabIndex = 163
		Me.IRbtq.AcceptsReturn = True
		Me.IRbtq.BackColor = System.Drawing.SystemColors.Window
		Me.IRbtq.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IRbtq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRbtq.Location = New System.Drawing.Point(514, 66)
		Me.IRbtq.MaxLength = 0
		Me.IRbtq.Name = "IRbtq"
		Me.IRbtq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRbtq.Size = New System.Drawing.Size(32, 22)
		Me.IRbtq.TabIndex = 162
		Me.IRbtq.Visible = False
		Me.IRCodeVoie.AcceptsReturn = True
		Me.IRCodeVoie.BackColor = System.Drawing.SystemColors.Window
		Me.IRCodeVoie.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IRCodeVoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRCodeVoie.Location = New System.Drawing.Point(291, 70)
		Me.IRCodeVoie.MaxLength = 0
		Me.IRCodeVoie.Name = "IRCodeVoie"
		Me.IRCodeVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRCodeVoie.Size = New System.Drawing.Size(85, 22)
		Me.IRCodeVoie.TabIndex = 161
		Me.IRCodeVoie.Visible = False
		Me.IRCommune.BackColor = System.Drawing.SystemColors.Window
		Me.IRCommune.Cursor = System.Windows.Forms.Cursors.Default
		Me.IRCommune.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRCommune.Location = New System.Drawing.Point(219, 42)
		Me.IRCommune.Name = "IRCommune"
		Me.IRCommune.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRCommune.Size = New System.Drawing.Size(196, 24)
		Me.IRCommune.TabIndex = 223
		Me.lbl_IRPrenom.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRPrenom.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRPrenom.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRPrenom.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRPrenom.Location = New System.Drawing.Point(106, 23)
		Me.lbl_IRPrenom.Name = "lbl_IRPrenom"
		Me.lbl_IRPrenom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRPrenom.Size = New System.Drawing.Size(43, 18)
		Me.lbl_IRPrenom.TabIndex = 181
		Me.lbl_IRPrenom.Text = "Prénom"
		Me.lbl_IRCdi.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRCdi.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRCdi.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRCdi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRCdi.Location = New System.Drawing.Point(562, 70)
		Me.lbl_IRCdi.Name = "lbl_IRCdi"
		Me.lbl_IRCdi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRCdi.Size = New System.Drawing.Size(96, 18)
		Me.lbl_IRCdi.TabIndex = 179
		Me.lbl_IRCdi.Text = "SIP/CDI"
		Me.lbl_IRnsco.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRnsco.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRnsco.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRnsco.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRnsco.Location = New System.Drawing.Point(48, 71)
		Me.lbl_IRnsco.Name = "lbl_IRnsco"
		Me.lbl_IRnsco.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRnsco.Size = New System.Drawing.Size(73, 18)
		Me.lbl_IRnsco.TabIndex = 177
		Me.lbl_IRnsco.Text = "N° FIP"
		Me.lbl_IRLibVoie.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRLibVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRLibVoie.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRLibVoie.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRLibVoie.Location = New System.Drawing.Point(460, 23)
		Me.lbl_IRLibVoie.Name = "lbl_IRLibVoie"
		Me.lbl_IRLibVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRLibVoie.Size = New System.Drawing.Size(79, 15)
		Me.lbl_IRLibVoie.TabIndex = 170
		Me.lbl_IRLibVoie.Text = "Libellé voie"
		Me.lbl_IRNumVoie.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRNumVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRNumVoie.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRNumVoie.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRNumVoie.Location = New System.Drawing.Point(396, 71)
		Me.lbl_IRNumVoie.Name = "lbl_IRNumVoie"
		Me.lbl_IRNumVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRNumVoie.Size = New System.Drawing.Size(37, 15)
		Me.lbl_IRNumVoie.TabIndex = 169
		Me.lbl_IRNumVoie.Text = "N°"
		Me.lbl_IRNumVoie.Visible = False
		Me.lbl_IRCommune.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRCommune.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRCommune.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRCommune.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRCommune.Location = New System.Drawing.Point(219, 23)
		Me.lbl_IRCommune.Name = "lbl_IRCommune"
		Me.lbl_IRCommune.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRCommune.Size = New System.Drawing.Size(149, 15)
		Me.lbl_IRCommune.TabIndex = 168
		Me.lbl_IRCommune.Text = "Commune"
		Me.lbl_IRRedevable.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRRedevable.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRRedevable.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRRedevable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRRedevable.Location = New System.Drawing.Point(10, 24)
		Me.lbl_IRRedevable.Name = "lbl_IRRedevable"
		Me.lbl_IRRedevable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRRedevable.Size = New System.Drawing.Size(43, 18)
		Me.lbl_IRRedevable.TabIndex = 167
		Me.lbl_IRRedevable.Text = "Nom"
		Me.lbl_IRbtq.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRbtq.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRbtq.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRbtq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRbtq.Location = New System.Drawing.Point(475, 69)
		Me.lbl_IRbtq.Name = "lbl_IRbtq"
		Me.lbl_IRbtq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRbtq.Size = New System.Drawing.Size(39, 18)
		Me.lbl_IRbtq.TabIndex = 166
		Me.lbl_IRbtq.Text = "b,t,q"
		Me.lbl_IRbtq.Visible = False
		Me.lbl_IRCodeVoie.BackColor = System.Drawing.Color.Transparent
		Me.lbl_IRCodeVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_IRCodeVoie.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_IRCodeVoie.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_IRCodeVoie.Location = New System.Drawing.Point(217, 72)
		Me.lbl_IRCodeVoie.Name = "lbl_IRCodeVoie"
		Me.lbl_IRCodeVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_IRCodeVoie.Size = New System.Drawing.Size(79, 15)
		Me.lbl_IRCodeVoie.TabIndex = 165
		Me.lbl_IRCodeVoie.Text = "Code Voie"
		Me.lbl_IRCodeVoie.Visible = False
		Me.frmRechentitePub.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.frmRechentitePub.Controls.Add(PUBLibVoie)
		Me.frmRechentitePub.Controls.Add(PUBprenom)
		Me.frmRechentitePub.Controls.Add(PUBCommune)
		Me.frmRechentitePub.Controls.Add(PUBCodVoie)
		Me.frmRechentitePub.Controls.Add(PUBbtq)
		Me.frmRechentitePub.Controls.Add(PUBRedevable)
		Me.frmRechentitePub.Controls.Add(PUBNumVoie)
		Me.frmRechentitePub.Controls.Add(_Label2_50)
		Me.frmRechentitePub.Controls.Add(Label12)
		Me.frmRechentitePub.Controls.Add(Label9)
		Me.frmRechentitePub.Controls.Add(_Label2_39)
		Me.frmRechentitePub.Controls.Add(_Label2_37)
		Me.frmRechentitePub.Controls.Add(_Label2_36)
		Me.frmRechentitePub.Controls.Add(Label8)
		Me.frmRechentitePub.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentitePub.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentitePub.Location = New System.Drawing.Point(0, 0)
		Me.frmRechentitePub.Name = "frmRechentitePub"
		Me.frmRechentitePub.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentitePub.Size = New System.Drawing.Size(752, 94)
		Me.frmRechentitePub.TabIndex = 153
		Me.frmRechentitePub.Visible = False
		Me.PUBLibVoie.BackColor = System.Drawing.SystemColors.Window
		Me.PUBLibVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.PUBLibVoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUBLibVoie.Location = New System.Drawing.Point(272, 64)
		Me.PUBLibVoie.Name = "PUBLibVoie"
		Me.PUBLibVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUBLibVoie.Size = New System.Drawing.Size(381, 24)
		Me.PUBLibVoie.TabIndex = 222
		Me.PUBprenom.AcceptsReturn = True
		Me.PUBprenom.BackColor = System.Drawing.SystemColors.Window
		Me.PUBprenom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUBprenom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUBprenom.Location = New System.Drawing.Point(622, 21)
		Me.PUBprenom.MaxLength = 1
		Me.PUBprenom.Name = "PUBprenom"
		Me.PUBprenom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUBprenom.Size = New System.Drawing.Size(51, 22)
		Me.PUBprenom.TabIndex = 220
		Me.PUBCommune.AcceptsReturn = True
		Me.PUBCommune.BackColor = System.Drawing.SystemColors.Window
		Me.PUBCommune.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUBCommune.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUBCommune.Location = New System.Drawing.Point(7, 21)
		Me.PUBCommune.MaxLength = 0
		Me.PUBCommune.Name = "PUBCommune"
		Me.PUBCommune.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUBCommune.Size = New System.Drawing.Size(254, 22)
		Me.PUBCommune.TabIndex = 182
		Me.PUBCommune.Visible = False
		Me.PUBCodVoie.AcceptsReturn = True
		Me.PUBCodVoie.BackColor = System.Drawing.SystemColors.Window
		Me.PUBCodVoie.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUBCodVoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUBCodVoie.Location = New System.Drawing.Point(164, 64)
		Me.PUBCodVoie.MaxLength = 0
		Me.PUBCodVoie.Name = "PUBCodVoie"
		Me.PUBCodVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUBCodVoie.Size = New System.Drawing.Size(98, 22)
		Me.PUBCodVoie.TabIndex = 186
		Me.PUBbtq.AcceptsReturn = True
		Me.PUBbtq.BackColor = System.Drawing.SystemColors.Window
		Me.PUBbtq.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUBbtq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUBbtq.Location = New System.Drawing.Point(89, 63)
		Me.PUBbtq.MaxLength = 0
		Me.PUBbtq.Name = "PUBbtq"
		Me.PUBbtq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUBbtq.Size = New System.Drawing.Size(32, 22)
		Me.PUBbtq.TabIndex = 185
		Me.PUBRedevable.AcceptsReturn = True
		Me.PUBRedevable.BackColor = System.Drawing.SystemColors.Window
		Me.PUBRedevable.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUBRedevable.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUBRedevable.Location = New System.Drawing.Point(272, 21)
		Me.PUBRedevable.MaxLength = 0
		Me.PUBRedevable.Name = "PUBRedevable"
		Me.PUBRedevable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUBRedevable.Size = New System.Drawing.Size(342, 22)
		Me.PUBRedevable.TabIndex = 183
		Me.PUBNumVoie.AcceptsReturn = True
		Me.PUBNumVoie.BackColor = System.Drawing.SystemColors.Window
		Me.PUBNumVoie.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PUBNumVoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PUBNumVoie.Location = New System.Drawing.Point(10, 65)
		Me.PUBNumVoie.MaxLength = 0
		Me.PUBNumVoie.Name = "PUBNumVoie"
		Me.PUBNumVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PUBNumVoie.Size = New System.Drawing.Size(44, 22)
		Me.PUBNumVoie.TabIndex = 184
		Me._Label2_50.BackColor = System.Drawing.Color.Transparent
		Me._Label2_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_50.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_50, CType(50, Short))
		Me._Label2_50.Location = New System.Drawing.Point(621, 1)
		Me._Label2_50.Name = "_Label2_50"
		Me._Label2_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_50.Size = New System.Drawing.Size(165, 18)
		Me._Label2_50.TabIndex = 221
		Me._Label2_50.Text = "Prénom"
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(165, 45)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(79, 15)
		Me.Label12.TabIndex = 159
		Me.Label12.Text = "Code Voie"
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(90, 44)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(46, 15)
		Me.Label9.TabIndex = 158
		Me.Label9.Text = "b,t,q"
		Me._Label2_39.BackColor = System.Drawing.Color.Transparent
		Me._Label2_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_39.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_39, CType(39, Short))
		Me._Label2_39.Location = New System.Drawing.Point(272, 1)
		Me._Label2_39.Name = "_Label2_39"
		Me._Label2_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_39.Size = New System.Drawing.Size(184, 18)
		Me._Label2_39.TabIndex = 157
		Me._Label2_39.Text = "Nom du contribuable"
		Me._Label2_37.BackColor = System.Drawing.Color.Transparent
		Me._Label2_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_37.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_37, CType(37, Short))
		Me._Label2_37.Location = New System.Drawing.Point(8, 1)
		Me._Label2_37.Name = "_Label2_37"
		Me._Label2_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_37.Size = New System.Drawing.Size(149, 15)
		Me._Label2_37.TabIndex = 156
		Me._Label2_37.Text = "Commune"
		Me._Label2_36.BackColor = System.Drawing.Color.Transparent
		Me._Label2_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_36.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_36, CType(36, Short))
		Me._Label2_36.Location = New System.Drawing.Point(14, 45)
		Me._Label2_36.Name = "_Label2_36"
		Me._Label2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_36.Size = New System.Drawing.Size(37, 15)
		Me._Label2_36.TabIndex = 155
		Me._Label2_36.Text = "N°"
		Me._Label2_36.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(271, 45)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(79, 15)
		Me.Label8.TabIndex = 154
		Me.Label8.Text = "Libellé voie"
		Me.frmRechentiteParc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.frmRechentiteParc.Controls.Add(ParcDNUPLA)
		Me.frmRechentiteParc.Controls.Add(ParcCCOPRE)
		Me.frmRechentiteParc.Controls.Add(ParcDNUPRO)
		Me.frmRechentiteParc.Controls.Add(ParcCCORIV)
		Me.frmRechentiteParc.Controls.Add(ParcCCOSEC)
		Me.frmRechentiteParc.Controls.Add(ParcLibVoie)
		Me.frmRechentiteParc.Controls.Add(_Label2_31)
		Me.frmRechentiteParc.Controls.Add(_Label2_15)
		Me.frmRechentiteParc.Controls.Add(_Label2_14)
		Me.frmRechentiteParc.Controls.Add(_Label2_13)
		Me.frmRechentiteParc.Controls.Add(LabelParcLibVoie)
		Me.frmRechentiteParc.Controls.Add(_Label2_12)
		Me.frmRechentiteParc.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentiteParc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentiteParc.Location = New System.Drawing.Point(0, 0)
		Me.frmRechentiteParc.Name = "frmRechentiteParc"
		Me.frmRechentiteParc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentiteParc.Size = New System.Drawing.Size(752, 89)
		Me.frmRechentiteParc.TabIndex = 74
		Me.frmRechentiteParc.Visible = False
		Me.ParcDNUPLA.AcceptsReturn = True
		Me.ParcDNUPLA.BackColor = System.Drawing.SystemColors.Window
		Me.ParcDNUPLA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ParcDNUPLA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ParcDNUPLA.Location = New System.Drawing.Point(355, 21)
		Me.ParcDNUPLA.MaxLength = 0
		Me.ParcDNUPLA.Name = "ParcDNUPLA"
		Me.ParcDNUPLA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParcDNUPLA.Size = New System.Drawing.Size(83, 22)
		Me.ParcDNUPLA.TabIndex = 14
		Me.ParcCCOPRE.AcceptsReturn = True
		Me.ParcCCOPRE.BackColor = System.Drawing.SystemColors.Window
		Me.ParcCCOPRE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ParcCCOPRE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ParcCCOPRE.Location = New System.Drawing.Point(279, 21)
		Me.ParcCCOPRE.MaxLength = 0
		Me.ParcCCOPRE.Name = "ParcCCOPRE"
		Me.ParcCCOPRE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParcCCOPRE.Size = New System.Drawing.Size(36, 22)
		Me.ParcCCOPRE.TabIndex = 12
		Me.ParcDNUPRO.AcceptsReturn = True
		Me.ParcDNUPRO.BackColor = System.Drawing.SystemColors.Window
		Me.ParcDNUPRO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ParcDNUPRO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ParcDNUPRO.Location = New System.Drawing.Point(444, 21)
		Me.ParcDNUPRO.MaxLength = 0
		Me.ParcDNUPRO.Name = "ParcDNUPRO"
		Me.ParcDNUPRO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParcDNUPRO.Size = New System.Drawing.Size(128, 22)
		Me.ParcDNUPRO.TabIndex = 15
		Me.ParcCCORIV.AcceptsReturn = True
		Me.ParcCCORIV.BackColor = System.Drawing.SystemColors.Window
		Me.ParcCCORIV.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ParcCCORIV.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ParcCCORIV.Location = New System.Drawing.Point(604, 21)
		Me.ParcCCORIV.MaxLength = 0
		Me.ParcCCORIV.Name = "ParcCCORIV"
		Me.ParcCCORIV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParcCCORIV.Size = New System.Drawing.Size(131, 22)
		Me.ParcCCORIV.TabIndex = 16
		Me.ParcCCOSEC.AcceptsReturn = True
		Me.ParcCCOSEC.BackColor = System.Drawing.SystemColors.Window
		Me.ParcCCOSEC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ParcCCOSEC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ParcCCOSEC.Location = New System.Drawing.Point(318, 21)
		Me.ParcCCOSEC.MaxLength = 0
		Me.ParcCCOSEC.Name = "ParcCCOSEC"
		Me.ParcCCOSEC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParcCCOSEC.Size = New System.Drawing.Size(34, 22)
		Me.ParcCCOSEC.TabIndex = 13
		Me.ParcLibVoie.BackColor = System.Drawing.SystemColors.Window
		Me.ParcLibVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.ParcLibVoie.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ParcLibVoie.Location = New System.Drawing.Point(576, 21)
		Me.ParcLibVoie.Name = "ParcLibVoie"
		Me.ParcLibVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ParcLibVoie.Size = New System.Drawing.Size(165, 24)
		Me.ParcLibVoie.TabIndex = 234
		Me._Label2_31.BackColor = System.Drawing.Color.Transparent
		Me._Label2_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_31.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_31, CType(31, Short))
		Me._Label2_31.Location = New System.Drawing.Point(200, 1)
		Me._Label2_31.Name = "_Label2_31"
		Me._Label2_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_31.Size = New System.Drawing.Size(58, 15)
		Me._Label2_31.TabIndex = 104
		Me._Label2_31.Text = "Insee"
		Me._Label2_15.BackColor = System.Drawing.Color.Transparent
		Me._Label2_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_15.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_15, CType(15, Short))
		Me._Label2_15.Location = New System.Drawing.Point(8, 1)
		Me._Label2_15.Name = "_Label2_15"
		Me._Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_15.Size = New System.Drawing.Size(149, 15)
		Me._Label2_15.TabIndex = 78
		Me._Label2_15.Text = "Commune"
		Me._Label2_14.BackColor = System.Drawing.Color.Transparent
		Me._Label2_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_14.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_14, CType(14, Short))
		Me._Label2_14.Location = New System.Drawing.Point(285, 1)
		Me._Label2_14.Name = "_Label2_14"
		Me._Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_14.Size = New System.Drawing.Size(148, 15)
		Me._Label2_14.TabIndex = 77
		Me._Label2_14.Text = "Référence cadastrale"
		Me._Label2_13.BackColor = System.Drawing.Color.Transparent
		Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_13.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region

End Class
