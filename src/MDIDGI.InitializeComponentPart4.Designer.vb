Partial Class MDIDGI
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponentPart4()
		Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_13, CType(13, Short))
		Me._Label2_13.Location = New System.Drawing.Point(444, 1)
		Me._Label2_13.Name = "_Label2_13"
		Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_13.Size = New System.Drawing.Size(96, 15)
		Me._Label2_13.TabIndex = 76
		Me._Label2_13.Text = "N° compte"
		Me.LabelParcLibVoie.BackColor = System.Drawing.Color.Transparent
		Me.LabelParcLibVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.LabelParcLibVoie.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelParcLibVoie.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LabelParcLibVoie.Location = New System.Drawing.Point(577, 1)
		Me.LabelParcLibVoie.Name = "LabelParcLibVoie"
		Me.LabelParcLibVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LabelParcLibVoie.Size = New System.Drawing.Size(79, 15)
		Me.LabelParcLibVoie.TabIndex = 235
		Me.LabelParcLibVoie.Text = "Libellé voie"
		Me._Label2_12.BackColor = System.Drawing.Color.Transparent
		Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_12.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_12, CType(12, Short))
		Me._Label2_12.Location = New System.Drawing.Point(604, 1)
		Me._Label2_12.Name = "_Label2_12"
		Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_12.Size = New System.Drawing.Size(98, 15)
		Me._Label2_12.TabIndex = 75
		Me._Label2_12.Text = "Code Rivoli"
		Me.frmRechentitePDL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.frmRechentitePDL.Controls.Add(Me.PDLCCOSEC)
		Me.frmRechentitePDL.Controls.Add(Me.PDLdnupdl)
		Me.frmRechentitePDL.Controls.Add(Me.PDLDNUPRO)
		Me.frmRechentitePDL.Controls.Add(Me.PDLCCOPRE)
		Me.frmRechentitePDL.Controls.Add(Me.PDLDNUPLA)
		Me.frmRechentitePDL.Controls.Add(Me._Label2_29)
		Me.frmRechentitePDL.Controls.Add(Me._Label2_11)
		Me.frmRechentitePDL.Controls.Add(Me._Label2_10)
		Me.frmRechentitePDL.Controls.Add(Me._Label2_9)
		Me.frmRechentitePDL.Controls.Add(Me._Label2_8)
		Me.frmRechentitePDL.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentitePDL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentitePDL.Location = New System.Drawing.Point(0, 0)
		Me.frmRechentitePDL.Name = "frmRechentitePDL"
		Me.frmRechentitePDL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentitePDL.Size = New System.Drawing.Size(752, 52)
		Me.frmRechentitePDL.TabIndex = 69
		Me.frmRechentitePDL.Visible = False
		Me.PDLCCOSEC.AcceptsReturn = True
		Me.PDLCCOSEC.BackColor = System.Drawing.SystemColors.Window
		Me.PDLCCOSEC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PDLCCOSEC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PDLCCOSEC.Location = New System.Drawing.Point(318, 21)
		Me.PDLCCOSEC.MaxLength = 0
		Me.PDLCCOSEC.Name = "PDLCCOSEC"
		Me.PDLCCOSEC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PDLCCOSEC.Size = New System.Drawing.Size(34, 22)
		Me.PDLCCOSEC.TabIndex = 6
		Me.PDLdnupdl.AcceptsReturn = True
		Me.PDLdnupdl.BackColor = System.Drawing.SystemColors.Window
		Me.PDLdnupdl.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PDLdnupdl.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PDLdnupdl.Location = New System.Drawing.Point(444, 21)
		Me.PDLdnupdl.MaxLength = 0
		Me.PDLdnupdl.Name = "PDLdnupdl"
		Me.PDLdnupdl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PDLdnupdl.Size = New System.Drawing.Size(71, 22)
		Me.PDLdnupdl.TabIndex = 8
		Me.PDLDNUPRO.AcceptsReturn = True
		Me.PDLDNUPRO.BackColor = System.Drawing.SystemColors.Window
		Me.PDLDNUPRO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PDLDNUPRO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PDLDNUPRO.Location = New System.Drawing.Point(545, 21)
		Me.PDLDNUPRO.MaxLength = 0
		Me.PDLDNUPRO.Name = "PDLDNUPRO"
		Me.PDLDNUPRO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PDLDNUPRO.Size = New System.Drawing.Size(190, 22)
		Me.PDLDNUPRO.TabIndex = 9
		Me.PDLCCOPRE.AcceptsReturn = True
		Me.PDLCCOPRE.BackColor = System.Drawing.SystemColors.Window
		Me.PDLCCOPRE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PDLCCOPRE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PDLCCOPRE.Location = New System.Drawing.Point(279, 21)
		Me.PDLCCOPRE.MaxLength = 0
		Me.PDLCCOPRE.Name = "PDLCCOPRE"
		Me.PDLCCOPRE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PDLCCOPRE.Size = New System.Drawing.Size(36, 22)
		Me.PDLCCOPRE.TabIndex = 5
		Me.PDLDNUPLA.AcceptsReturn = True
		Me.PDLDNUPLA.BackColor = System.Drawing.SystemColors.Window
		Me.PDLDNUPLA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PDLDNUPLA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PDLDNUPLA.Location = New System.Drawing.Point(355, 21)
		Me.PDLDNUPLA.MaxLength = 0
		Me.PDLDNUPLA.Name = "PDLDNUPLA"
		Me.PDLDNUPLA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PDLDNUPLA.Size = New System.Drawing.Size(62, 22)
		Me.PDLDNUPLA.TabIndex = 7
		Me._Label2_29.BackColor = System.Drawing.Color.Transparent
		Me._Label2_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_29.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_29, CType(29, Short))
		Me._Label2_29.Location = New System.Drawing.Point(200, 1)
		Me._Label2_29.Name = "_Label2_29"
		Me._Label2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_29.Size = New System.Drawing.Size(58, 15)
		Me._Label2_29.TabIndex = 102
		Me._Label2_29.Text = "Insee"
		Me._Label2_11.BackColor = System.Drawing.Color.Transparent
		Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_11.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_11, CType(11, Short))
		Me._Label2_11.Location = New System.Drawing.Point(445, 1)
		Me._Label2_11.Name = "_Label2_11"
		Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_11.Size = New System.Drawing.Size(60, 15)
		Me._Label2_11.TabIndex = 73
		Me._Label2_11.Text = "N° PDL"
		Me._Label2_10.BackColor = System.Drawing.Color.Transparent
		Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_10, CType(10, Short))
		Me._Label2_10.Location = New System.Drawing.Point(547, 1)
		Me._Label2_10.Name = "_Label2_10"
		Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_10.Size = New System.Drawing.Size(76, 15)
		Me._Label2_10.TabIndex = 72
		Me._Label2_10.Text = "N° compte"
		Me._Label2_9.BackColor = System.Drawing.Color.Transparent
		Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_9, CType(9, Short))
		Me._Label2_9.Location = New System.Drawing.Point(285, 1)
		Me._Label2_9.Name = "_Label2_9"
		Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_9.Size = New System.Drawing.Size(153, 15)
		Me._Label2_9.TabIndex = 71
		Me._Label2_9.Text = "Référence cadastrale"
		Me._Label2_8.BackColor = System.Drawing.Color.Transparent
		Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_8, CType(8, Short))
		Me._Label2_8.Location = New System.Drawing.Point(8, 1)
		Me._Label2_8.Name = "_Label2_8"
		Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_8.Size = New System.Drawing.Size(149, 16)
		Me._Label2_8.TabIndex = 70
		Me._Label2_8.Text = "Commune"
		Me.frmRechentiteVoie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.frmRechentiteVoie.Controls.Add(Me.VoieLibelle)
		Me.frmRechentiteVoie.Controls.Add(Me.VoiePrefixe)
		Me.frmRechentiteVoie.Controls.Add(Me.voieCCOVOI)
		Me.frmRechentiteVoie.Controls.Add(Me.voieCCORIV)
		Me.frmRechentiteVoie.Controls.Add(Me.Voiedindic)
		Me.frmRechentiteVoie.Controls.Add(Me.Voiednvoiri)
		Me.frmRechentiteVoie.Controls.Add(Me._Label2_51)
		Me.frmRechentiteVoie.Controls.Add(Me.Label10)
		Me.frmRechentiteVoie.Controls.Add(Me.Label6)
		Me.frmRechentiteVoie.Controls.Add(Me._Label2_30)
		Me.frmRechentiteVoie.Controls.Add(Me._Label2_19)
		Me.frmRechentiteVoie.Controls.Add(Me._Label2_18)
		Me.frmRechentiteVoie.Controls.Add(Me._Label2_16)
		Me.frmRechentiteVoie.Controls.Add(Me._Label2_17)
		Me.frmRechentiteVoie.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentiteVoie.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentiteVoie.Location = New System.Drawing.Point(0, 0)
		Me.frmRechentiteVoie.Name = "frmRechentiteVoie"
		Me.frmRechentiteVoie.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentiteVoie.Size = New System.Drawing.Size(752, 56)
		Me.frmRechentiteVoie.TabIndex = 79
		Me.frmRechentiteVoie.Visible = False
		Me.VoieLibelle.BackColor = System.Drawing.SystemColors.Window
		Me.VoieLibelle.Cursor = System.Windows.Forms.Cursors.Default
		Me.VoieLibelle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VoieLibelle.Location = New System.Drawing.Point(405, 22)
		Me.VoieLibelle.Name = "VoieLibelle"
		Me.VoieLibelle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VoieLibelle.Size = New System.Drawing.Size(208, 24)
		Me.VoieLibelle.Sorted = True
		Me.VoieLibelle.TabIndex = 226
		Me.VoiePrefixe.BackColor = System.Drawing.SystemColors.Window
		Me.VoiePrefixe.Cursor = System.Windows.Forms.Cursors.Default
		Me.VoiePrefixe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VoiePrefixe.Location = New System.Drawing.Point(274, 22)
		Me.VoiePrefixe.Name = "VoiePrefixe"
		Me.VoiePrefixe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VoiePrefixe.Size = New System.Drawing.Size(44, 24)
		Me.VoiePrefixe.Sorted = True
		Me.VoiePrefixe.TabIndex = 229
		Me.voieCCOVOI.BackColor = System.Drawing.SystemColors.Window
		Me.voieCCOVOI.Cursor = System.Windows.Forms.Cursors.Default
		Me.voieCCOVOI.ForeColor = System.Drawing.SystemColors.WindowText
		Me.voieCCOVOI.Location = New System.Drawing.Point(679, 22)
		Me.voieCCOVOI.Name = "voieCCOVOI"
		Me.voieCCOVOI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.voieCCOVOI.Size = New System.Drawing.Size(63, 24)
		Me.voieCCOVOI.Sorted = True
		Me.voieCCOVOI.TabIndex = 228
		Me.voieCCORIV.BackColor = System.Drawing.SystemColors.Window
		Me.voieCCORIV.Cursor = System.Windows.Forms.Cursors.Default
		Me.voieCCORIV.ForeColor = System.Drawing.SystemColors.WindowText
		Me.voieCCORIV.Location = New System.Drawing.Point(617, 22)
		Me.voieCCORIV.Name = "voieCCORIV"
		Me.voieCCORIV.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.voieCCORIV.Size = New System.Drawing.Size(56, 24)
		Me.voieCCORIV.Sorted = True
		Me.voieCCORIV.TabIndex = 227
		Me.Voiedindic.AcceptsReturn = True
		Me.Voiedindic.BackColor = System.Drawing.SystemColors.Window
		Me.Voiedindic.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Voiedindic.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Voiedindic.Location = New System.Drawing.Point(367, 22)
		Me.Voiedindic.MaxLength = 0
		Me.Voiedindic.Name = "Voiedindic"
		Me.Voiedindic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Voiedindic.Size = New System.Drawing.Size(32, 22)
		Me.Voiedindic.TabIndex = 11
		Me.Voiednvoiri.AcceptsReturn = True
		Me.Voiednvoiri.BackColor = System.Drawing.SystemColors.Window
		Me.Voiednvoiri.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Voiednvoiri.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Voiednvoiri.Location = New System.Drawing.Point(321, 22)
		Me.Voiednvoiri.MaxLength = 0
		Me.Voiednvoiri.Name = "Voiednvoiri"
		Me.Voiednvoiri.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Voiednvoiri.Size = New System.Drawing.Size(38, 22)
		Me.Voiednvoiri.TabIndex = 10
		Me._Label2_51.BackColor = System.Drawing.Color.Transparent
		Me._Label2_51.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_51.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_51.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_51, CType(51, Short))
		Me._Label2_51.Location = New System.Drawing.Point(273, 1)
		Me._Label2_51.Name = "_Label2_51"
		Me._Label2_51.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_51.Size = New System.Drawing.Size(51, 15)
		Me._Label2_51.TabIndex = 230
		Me._Label2_51.Text = "Préfixe"
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(369, 1)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(39, 18)
		Me.Label10.TabIndex = 188
		Me.Label10.Text = "b,t,q"
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(332, 1)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(28, 15)
		Me.Label6.TabIndex = 187
		Me.Label6.Text = "N°"
		Me._Label2_30.BackColor = System.Drawing.Color.Transparent
		Me._Label2_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_30.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_30, CType(30, Short))
		Me._Label2_30.Location = New System.Drawing.Point(200, 1)
		Me._Label2_30.Name = "_Label2_30"
		Me._Label2_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_30.Size = New System.Drawing.Size(58, 15)
		Me._Label2_30.TabIndex = 103
		Me._Label2_30.Text = "Insee"
		Me._Label2_19.BackColor = System.Drawing.Color.Transparent
		Me._Label2_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_19.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_19, CType(19, Short))
		Me._Label2_19.Location = New System.Drawing.Point(606, 1)
		Me._Label2_19.Name = "_Label2_19"
		Me._Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_19.Size = New System.Drawing.Size(75, 15)
		Me._Label2_19.TabIndex = 82
		Me._Label2_19.Text = "Code Rivoli"
		Me._Label2_18.BackColor = System.Drawing.Color.Transparent
		Me._Label2_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_18.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_18, CType(18, Short))
		Me._Label2_18.Location = New System.Drawing.Point(406, 1)
		Me._Label2_18.Name = "_Label2_18"
		Me._Label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_18.Size = New System.Drawing.Size(114, 15)
		Me._Label2_18.TabIndex = 81
		Me._Label2_18.Text = "Libellé de la voie"
		Me._Label2_16.BackColor = System.Drawing.Color.Transparent
		Me._Label2_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_16.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_16, CType(16, Short))
		Me._Label2_16.Location = New System.Drawing.Point(8, 1)
		Me._Label2_16.Name = "_Label2_16"
		Me._Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_16.Size = New System.Drawing.Size(149, 16)
		Me._Label2_16.TabIndex = 80
		Me._Label2_16.Text = "Commune"
		Me._Label2_17.BackColor = System.Drawing.Color.Transparent
		Me._Label2_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_17.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_17, CType(17, Short))
		Me._Label2_17.Location = New System.Drawing.Point(681, 1)
		Me._Label2_17.Name = "_Label2_17"
		Me._Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_17.Size = New System.Drawing.Size(67, 15)
		Me._Label2_17.TabIndex = 83
		Me._Label2_17.Text = "Code Voie"
		Me.frmRechentiteTP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.frmRechentiteTP.Controls.Add(Me.TPccoriv)
		Me.frmRechentiteTP.Controls.Add(Me.TPadrtaxation)
		Me.frmRechentiteTP.Controls.Add(Me.TPbtq)
		Me.frmRechentiteTP.Controls.Add(Me.TPnumimm)
		Me.frmRechentiteTP.Controls.Add(Me.TPNic)
		Me.frmRechentiteTP.Controls.Add(Me.TPnaf)
		Me.frmRechentiteTP.Controls.Add(Me.TPcontribuable)
		Me.frmRechentiteTP.Controls.Add(Me.TPsatp)
		Me.frmRechentiteTP.Controls.Add(Me.TPactivite)
		Me.frmRechentiteTP.Controls.Add(Me.TPfacture)
		Me.frmRechentiteTP.Controls.Add(Me.TPsiret)
		Me.frmRechentiteTP.Controls.Add(Me.TPcicb)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_49)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_48)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_47)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_46)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_35)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_28)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_34)
		Me.frmRechentiteTP.Controls.Add(Me.Label7)
		Me.frmRechentiteTP.Controls.Add(Me.lbl_TPfacture)
		Me.frmRechentiteTP.Controls.Add(Me.lblTPsiret)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_26)
		Me.frmRechentiteTP.Controls.Add(Me.Label3)
		Me.frmRechentiteTP.Controls.Add(Me.lbl_TPNic)
		Me.frmRechentiteTP.Controls.Add(Me._Label2_33)
		Me.frmRechentiteTP.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentiteTP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentiteTP.Location = New System.Drawing.Point(0, 0)
		Me.frmRechentiteTP.Name = "frmRechentiteTP"
		Me.frmRechentiteTP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentiteTP.Size = New System.Drawing.Size(749, 94)
		Me.frmRechentiteTP.TabIndex = 126
		Me.frmRechentiteTP.Visible = False
		Me.TPccoriv.AcceptsReturn = True
		Me.TPccoriv.BackColor = System.Drawing.SystemColors.Window
		Me.TPccoriv.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPccoriv.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPccoriv.Location = New System.Drawing.Point(679, 68)
		Me.TPccoriv.MaxLength = 0
		Me.TPccoriv.Name = "TPccoriv"
		Me.TPccoriv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPccoriv.Size = New System.Drawing.Size(63, 22)
		Me.TPccoriv.TabIndex = 215
		Me.TPadrtaxation.BackColor = System.Drawing.SystemColors.Window
		Me.TPadrtaxation.Cursor = System.Windows.Forms.Cursors.Default
		Me.TPadrtaxation.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPadrtaxation.Location = New System.Drawing.Point(559, 68)
		Me.TPadrtaxation.Name = "TPadrtaxation"
		Me.TPadrtaxation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPadrtaxation.Size = New System.Drawing.Size(114, 24)
		Me.TPadrtaxation.Sorted = True
		Me.TPadrtaxation.TabIndex = 214
		Me.TPbtq.AcceptsReturn = True
		Me.TPbtq.BackColor = System.Drawing.SystemColors.Window
		Me.TPbtq.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPbtq.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPbtq.Location = New System.Drawing.Point(538, 68)
		Me.TPbtq.MaxLength = 0
		Me.TPbtq.Name = "TPbtq"
		Me.TPbtq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPbtq.Size = New System.Drawing.Size(18, 22)
		Me.TPbtq.TabIndex = 213
		Me.TPnumimm.AcceptsReturn = True
		Me.TPnumimm.BackColor = System.Drawing.SystemColors.Window
		Me.TPnumimm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPnumimm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPnumimm.Location = New System.Drawing.Point(496, 68)
		Me.TPnumimm.MaxLength = 0
		Me.TPnumimm.Name = "TPnumimm"
		Me.TPnumimm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPnumimm.Size = New System.Drawing.Size(38, 22)
		Me.TPnumimm.TabIndex = 212
		Me.TPNic.AcceptsReturn = True
		Me.TPNic.BackColor = System.Drawing.SystemColors.Window
		Me.TPNic.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPNic.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPNic.Location = New System.Drawing.Point(208, 68)
		Me.TPNic.MaxLength = 5
		Me.TPNic.Name = "TPNic"
		Me.TPNic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPNic.Size = New System.Drawing.Size(76, 22)
		Me.TPNic.TabIndex = 150
		Me.TPnaf.AcceptsReturn = True
		Me.TPnaf.BackColor = System.Drawing.SystemColors.Window
		Me.TPnaf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPnaf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPnaf.Location = New System.Drawing.Point(670, 21)
		Me.TPnaf.MaxLength = 0
		Me.TPnaf.Name = "TPnaf"
		Me.TPnaf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPnaf.Size = New System.Drawing.Size(75, 22)
		Me.TPnaf.TabIndex = 144
		Me.TPcontribuable.AcceptsReturn = True
		Me.TPcontribuable.BackColor = System.Drawing.SystemColors.Window
		Me.TPcontribuable.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPcontribuable.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPcontribuable.Location = New System.Drawing.Point(278, 21)
		Me.TPcontribuable.MaxLength = 0
		Me.TPcontribuable.Name = "TPcontribuable"
		Me.TPcontribuable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPcontribuable.Size = New System.Drawing.Size(208, 22)
		Me.TPcontribuable.TabIndex = 135
		Me.TPsatp.AcceptsReturn = True
		Me.TPsatp.BackColor = System.Drawing.SystemColors.Window
		Me.TPsatp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPsatp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPsatp.Location = New System.Drawing.Point(382, 68)
		Me.TPsatp.MaxLength = 0
		Me.TPsatp.Name = "TPsatp"
		Me.TPsatp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPsatp.Size = New System.Drawing.Size(91, 22)
		Me.TPsatp.TabIndex = 134
		Me.TPactivite.AcceptsReturn = True
		Me.TPactivite.BackColor = System.Drawing.SystemColors.Window
		Me.TPactivite.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPactivite.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPactivite.Location = New System.Drawing.Point(490, 21)
		Me.TPactivite.MaxLength = 0
		Me.TPactivite.Name = "TPactivite"
		Me.TPactivite.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPactivite.Size = New System.Drawing.Size(177, 22)
		Me.TPactivite.TabIndex = 133
		Me.TPfacture.AcceptsReturn = True
		Me.TPfacture.BackColor = System.Drawing.SystemColors.Window
		Me.TPfacture.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPfacture.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPfacture.Location = New System.Drawing.Point(7, 67)
		Me.TPfacture.MaxLength = 0
		Me.TPfacture.Name = "TPfacture"
		Me.TPfacture.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPfacture.Size = New System.Drawing.Size(108, 22)
		Me.TPfacture.TabIndex = 132
		Me.TPsiret.AcceptsReturn = True
		Me.TPsiret.BackColor = System.Drawing.SystemColors.Window
		Me.TPsiret.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPsiret.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPsiret.Location = New System.Drawing.Point(119, 68)
		Me.TPsiret.MaxLength = 9
		Me.TPsiret.Name = "TPsiret"
		Me.TPsiret.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPsiret.Size = New System.Drawing.Size(85, 22)
		Me.TPsiret.TabIndex = 131
		Me.TPcicb.AcceptsReturn = True
		Me.TPcicb.BackColor = System.Drawing.SystemColors.Window
		Me.TPcicb.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TPcicb.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TPcicb.Location = New System.Drawing.Point(291, 68)
		Me.TPcicb.MaxLength = 0
		Me.TPcicb.Name = "TPcicb"
		Me.TPcicb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TPcicb.Size = New System.Drawing.Size(85, 22)
		Me.TPcicb.TabIndex = 129
		Me._Label2_49.BackColor = System.Drawing.Color.Transparent
		Me._Label2_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_49.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_49, CType(49, Short))
		Me._Label2_49.Location = New System.Drawing.Point(670, 48)
		Me._Label2_49.Name = "_Label2_49"
		Me._Label2_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_49.Size = New System.Drawing.Size(74, 15)
		Me._Label2_49.TabIndex = 219
		Me._Label2_49.Text = "Code Voie"
		Me._Label2_48.BackColor = System.Drawing.Color.Transparent
		Me._Label2_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_48.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_48, CType(48, Short))
		Me._Label2_48.Location = New System.Drawing.Point(495, 48)
		Me._Label2_48.Name = "_Label2_48"
		Me._Label2_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_48.Size = New System.Drawing.Size(29, 15)
		Me._Label2_48.TabIndex = 218
		Me._Label2_48.Text = "N°"
		Me._Label2_47.BackColor = System.Drawing.Color.Transparent
		Me._Label2_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_47.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_47, CType(47, Short))
		Me._Label2_47.Location = New System.Drawing.Point(533, 48)
		Me._Label2_47.Name = "_Label2_47"
		Me._Label2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_47.Size = New System.Drawing.Size(44, 15)
		Me._Label2_47.TabIndex = 217
		Me._Label2_47.Text = "b/t/q"
		Me._Label2_46.BackColor = System.Drawing.Color.Transparent
		Me._Label2_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_46.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_46, CType(46, Short))
		Me._Label2_46.Location = New System.Drawing.Point(597, 48)
		Me._Label2_46.Name = "_Label2_46"
		Me._Label2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_46.Size = New System.Drawing.Size(38, 15)
		Me._Label2_46.TabIndex = 216
		Me._Label2_46.Text = "Voie"
		Me._Label2_35.BackColor = System.Drawing.Color.Transparent
		Me._Label2_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_35.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_35, CType(35, Short))
		Me._Label2_35.Location = New System.Drawing.Point(672, 1)
		Me._Label2_35.Name = "_Label2_35"
		Me._Label2_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_35.Size = New System.Drawing.Size(55, 15)
		Me._Label2_35.TabIndex = 145
		Me._Label2_35.Text = "NACE"
		Me._Label2_28.BackColor = System.Drawing.Color.Transparent
		Me._Label2_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_28.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_28, CType(28, Short))
		Me._Label2_28.Location = New System.Drawing.Point(492, 1)
		Me._Label2_28.Name = "_Label2_28"
		Me._Label2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_28.Size = New System.Drawing.Size(149, 15)
		Me._Label2_28.TabIndex = 143
		Me._Label2_28.Text = "Activité"
		Me._Label2_34.BackColor = System.Drawing.Color.Transparent
		Me._Label2_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_34, CType(34, Short))
		Me._Label2_34.Location = New System.Drawing.Point(8, 1)
		Me._Label2_34.Name = "_Label2_34"
		Me._Label2_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_34.Size = New System.Drawing.Size(96, 15)
		Me._Label2_34.TabIndex = 142
		Me._Label2_34.Text = "Commune"
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(383, 49)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(86, 15)
		Me.Label7.TabIndex = 140
		Me.Label7.Text = "IFU"
		Me.lbl_TPfacture.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TPfacture.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TPfacture.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TPfacture.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_TPfacture.Location = New System.Drawing.Point(3, 48)
		Me.lbl_TPfacture.Name = "lbl_TPfacture"
		Me.lbl_TPfacture.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TPfacture.Size = New System.Drawing.Size(133, 15)
		Me.lbl_TPfacture.TabIndex = 139
		Me.lbl_TPfacture.Text = "Référence de l'avis"
		Me.lblTPsiret.BackColor = System.Drawing.Color.Transparent
		Me.lblTPsiret.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTPsiret.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTPsiret.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTPsiret.Location = New System.Drawing.Point(136, 49)
		Me.lblTPsiret.Name = "lblTPsiret"
		Me.lblTPsiret.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTPsiret.Size = New System.Drawing.Size(68, 15)
		Me.lblTPsiret.TabIndex = 138
		Me.lblTPsiret.Text = "SIREN"
		Me.lblTPsiret.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label2_26.BackColor = System.Drawing.Color.Transparent
		Me._Label2_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_26.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_26, CType(26, Short))
		Me._Label2_26.Location = New System.Drawing.Point(200, 1)
		Me._Label2_26.Name = "_Label2_26"
		Me._Label2_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_26.Size = New System.Drawing.Size(74, 15)
		Me._Label2_26.TabIndex = 137
		Me._Label2_26.Text = "Insee"
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(294, 49)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(79, 15)
		Me.Label3.TabIndex = 136
		Me.Label3.Text = "SIE"
		Me.lbl_TPNic.BackColor = System.Drawing.Color.Transparent
		Me.lbl_TPNic.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_TPNic.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TPNic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_TPNic.Location = New System.Drawing.Point(211, 49)
		Me.lbl_TPNic.Name = "lbl_TPNic"
		Me.lbl_TPNic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_TPNic.Size = New System.Drawing.Size(79, 15)
		Me.lbl_TPNic.TabIndex = 151
		Me.lbl_TPNic.Text = "NIC"
		Me._Label2_33.BackColor = System.Drawing.Color.Transparent
		Me._Label2_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_33.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_33, CType(33, Short))
		Me._Label2_33.Location = New System.Drawing.Point(280, 1)
		Me._Label2_33.Name = "_Label2_33"
		Me._Label2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_33.Size = New System.Drawing.Size(204, 23)
		Me._Label2_33.TabIndex = 141
		Me._Label2_33.Text = "Nom du redevable"
		Me.frmRechentiteBati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(215, Byte), Integer))
		Me.frmRechentiteBati.Controls.Add(Me.BatiInseeInvar)
		Me.frmRechentiteBati.Controls.Add(Me.BatiDNUPLA)
		Me.frmRechentiteBati.Controls.Add(Me.BatiDNUPRO)
		Me.frmRechentiteBati.Controls.Add(Me.BatiInvar)
		Me.frmRechentiteBati.Controls.Add(Me.BatiCCOSEC)
		Me.frmRechentiteBati.Controls.Add(Me.BatiCCOPRE)
		Me.frmRechentiteBati.Controls.Add(Me._Label2_25)
		Me.frmRechentiteBati.Controls.Add(Me._Label2_6)
		Me.frmRechentiteBati.Controls.Add(Me._Label2_5)
		Me.frmRechentiteBati.Controls.Add(Me._Label2_4)
		Me.frmRechentiteBati.Controls.Add(Me._Label2_7)
		Me.frmRechentiteBati.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmRechentiteBati.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmRechentiteBati.Location = New System.Drawing.Point(0, 0)
		Me.frmRechentiteBati.Name = "frmRechentiteBati"
		Me.frmRechentiteBati.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmRechentiteBati.Size = New System.Drawing.Size(752, 49)
		Me.frmRechentiteBati.TabIndex = 64
		Me.frmRechentiteBati.Visible = False
		Me.BatiInseeInvar.AcceptsReturn = True
		Me.BatiInseeInvar.BackColor = System.Drawing.SystemColors.Window
		Me.BatiInseeInvar.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BatiInseeInvar.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BatiInseeInvar.Location = New System.Drawing.Point(582, 21)
		Me.BatiInseeInvar.MaxLength = 0
		Me.BatiInseeInvar.Name = "BatiInseeInvar"
		Me.BatiInseeInvar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BatiInseeInvar.Size = New System.Drawing.Size(37, 22)
		Me.BatiInseeInvar.TabIndex = 21
		Me.BatiDNUPLA.AcceptsReturn = True
		Me.BatiDNUPLA.BackColor = System.Drawing.SystemColors.Window
		Me.BatiDNUPLA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BatiDNUPLA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BatiDNUPLA.Location = New System.Drawing.Point(355, 21)
		Me.BatiDNUPLA.MaxLength = 0
		Me.BatiDNUPLA.Name = "BatiDNUPLA"
		Me.BatiDNUPLA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BatiDNUPLA.Size = New System.Drawing.Size(83, 22)
		Me.BatiDNUPLA.TabIndex = 19
		Me.BatiDNUPRO.AcceptsReturn = True
		Me.BatiDNUPRO.BackColor = System.Drawing.SystemColors.Window
		Me.BatiDNUPRO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BatiDNUPRO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BatiDNUPRO.Location = New System.Drawing.Point(444, 21)
		Me.BatiDNUPRO.MaxLength = 0
		Me.BatiDNUPRO.Name = "BatiDNUPRO"
		Me.BatiDNUPRO.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BatiDNUPRO.Size = New System.Drawing.Size(132, 22)
		Me.BatiDNUPRO.TabIndex = 20
		Me.BatiInvar.AcceptsReturn = True
		Me.BatiInvar.BackColor = System.Drawing.SystemColors.Window
		Me.BatiInvar.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BatiInvar.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BatiInvar.Location = New System.Drawing.Point(619, 21)
		Me.BatiInvar.MaxLength = 0
		Me.BatiInvar.Name = "BatiInvar"
		Me.BatiInvar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BatiInvar.Size = New System.Drawing.Size(127, 22)
		Me.BatiInvar.TabIndex = 22
		Me.BatiCCOSEC.AcceptsReturn = True
		Me.BatiCCOSEC.BackColor = System.Drawing.SystemColors.Window
		Me.BatiCCOSEC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BatiCCOSEC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BatiCCOSEC.Location = New System.Drawing.Point(318, 21)
		Me.BatiCCOSEC.MaxLength = 0
		Me.BatiCCOSEC.Name = "BatiCCOSEC"
		Me.BatiCCOSEC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BatiCCOSEC.Size = New System.Drawing.Size(34, 22)
		Me.BatiCCOSEC.TabIndex = 18
		Me.BatiCCOPRE.AcceptsReturn = True
		Me.BatiCCOPRE.BackColor = System.Drawing.SystemColors.Window
		Me.BatiCCOPRE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BatiCCOPRE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BatiCCOPRE.Location = New System.Drawing.Point(279, 21)
		Me.BatiCCOPRE.MaxLength = 0
		Me.BatiCCOPRE.Name = "BatiCCOPRE"
		Me.BatiCCOPRE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BatiCCOPRE.Size = New System.Drawing.Size(36, 22)
		Me.BatiCCOPRE.TabIndex = 17
		Me._Label2_25.BackColor = System.Drawing.Color.Transparent
		Me._Label2_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_25.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_25, CType(25, Short))
		Me._Label2_25.Location = New System.Drawing.Point(200, 1)
		Me._Label2_25.Name = "_Label2_25"
		Me._Label2_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_25.Size = New System.Drawing.Size(79, 15)
		Me._Label2_25.TabIndex = 99
		Me._Label2_25.Text = "Insee"
		Me._Label2_6.BackColor = System.Drawing.Color.Transparent
		Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_6, CType(6, Short))
		Me._Label2_6.Location = New System.Drawing.Point(285, 1)
		Me._Label2_6.Name = "_Label2_6"
		Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_6.Size = New System.Drawing.Size(153, 15)
		Me._Label2_6.TabIndex = 67
		Me._Label2_6.Text = "Référence cadastrale"
		Me._Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._Label2_5.BackColor = System.Drawing.Color.Transparent
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_5, CType(5, Short))
		Me._Label2_5.Location = New System.Drawing.Point(444, 1)
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.Size = New System.Drawing.Size(96, 15)
		Me._Label2_5.TabIndex = 66
		Me._Label2_5.Text = "N° compte"
		Me._Label2_4.BackColor = System.Drawing.Color.Transparent
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_4, CType(4, Short))
		Me._Label2_4.Location = New System.Drawing.Point(583, 1)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(157, 15)
		Me._Label2_4.TabIndex = 65
		Me._Label2_4.Text = "N° invariant (insee | n°)"
		Me._Label2_7.BackColor = System.Drawing.Color.Transparent
		Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.SetIndex(_Label2_7, CType(7, Short))
		Me._Label2_7.Location = New System.Drawing.Point(8, 1)
		Me._Label2_7.Name = "_Label2_7"
		Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_7.Size = New System.Drawing.Size(149, 16)
		Me._Label2_7.TabIndex = 68
		Me._Label2_7.Text = "Commune"
	End Sub
End Class
