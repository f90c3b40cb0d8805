Partial Class frmCotisIFER
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		Me.lbl_anneeparcourskm.Size = New System.Drawing.Size(311, 22)
		Me.lbl_anneeparcourskm.TabIndex = 259
		Me.lbl_anneeparcourskm.Text = "Nombre de kilomètres parcourus en AAAA"
		Me._Label5_32.AutoSize = True
		Me._Label5_32.BackColor = System.Drawing.Color.Transparent
		Me._Label5_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_32, CType(32, Short))
		Me._Label5_32.Location = New System.Drawing.Point(583, 256)
		Me._Label5_32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_32.MaximumSize = New System.Drawing.Size(79, 17)
		Me._Label5_32.Name = "_Label5_32"
		Me._Label5_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_32.Size = New System.Drawing.Size(74, 17)
		Me._Label5_32.TabIndex = 258
		Me._Label5_32.Text = "Coefficient"
		Me._Label5_32.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_21.AutoSize = True
		Me._Label5_21.BackColor = System.Drawing.Color.Transparent
		Me._Label5_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_21, CType(21, Short))
		Me._Label5_21.Location = New System.Drawing.Point(605, 209)
		Me._Label5_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_21.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_21.Name = "_Label5_21"
		Me._Label5_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_21.Size = New System.Drawing.Size(56, 17)
		Me._Label5_21.TabIndex = 203
		Me._Label5_21.Text = "2 866 €"
		Me._Label5_21.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_24.AutoSize = True
		Me._Label5_24.BackColor = System.Drawing.Color.Transparent
		Me._Label5_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_24, CType(24, Short))
		Me._Label5_24.Location = New System.Drawing.Point(597, 142)
		Me._Label5_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_24.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_24.Name = "_Label5_24"
		Me._Label5_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_24.Size = New System.Drawing.Size(64, 17)
		Me._Label5_24.TabIndex = 202
		Me._Label5_24.Text = "13 738 €"
		Me._Label5_24.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_9.BackColor = System.Drawing.Color.Transparent
		Me._Label5_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_9, CType(9, Short))
		Me._Label5_9.Location = New System.Drawing.Point(4, 207)
		Me._Label5_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_9.Name = "_Label5_9"
		Me._Label5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_9.Size = New System.Drawing.Size(388, 24)
		Me._Label5_9.TabIndex = 201
		Me._Label5_9.Text = " Remorque tram-train"
		Me._Label5_6.BackColor = System.Drawing.Color.Transparent
		Me._Label5_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_6, CType(6, Short))
		Me._Label5_6.Location = New System.Drawing.Point(3, 142)
		Me._Label5_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_6.Name = "_Label5_6"
		Me._Label5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_6.Size = New System.Drawing.Size(389, 21)
		Me._Label5_6.TabIndex = 200
		Me._Label5_6.Text = " Automotrice tram-train"
		Me._Label5_14.BackColor = System.Drawing.Color.Transparent
		Me._Label5_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_14, CType(14, Short))
		Me._Label5_14.Location = New System.Drawing.Point(3, 379)
		Me._Label5_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_14.Name = "_Label5_14"
		Me._Label5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_14.Size = New System.Drawing.Size(378, 22)
		Me._Label5_14.TabIndex = 136
		Me._Label5_14.Text = " Autre remorque"
		Me._Label5_13.BackColor = System.Drawing.Color.Transparent
		Me._Label5_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_13, CType(13, Short))
		Me._Label5_13.Location = New System.Drawing.Point(4, 356)
		Me._Label5_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_13.Name = "_Label5_13"
		Me._Label5_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_13.Size = New System.Drawing.Size(388, 23)
		Me._Label5_13.TabIndex = 135
		Me._Label5_13.Text = " Automotrice et autre motrice"
		Me._Label5_17.AutoSize = True
		Me._Label5_17.BackColor = System.Drawing.Color.Transparent
		Me._Label5_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_17, CType(17, Short))
		Me._Label5_17.Location = New System.Drawing.Point(605, 374)
		Me._Label5_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_17.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_17.Name = "_Label5_17"
		Me._Label5_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_17.Size = New System.Drawing.Size(56, 17)
		Me._Label5_17.TabIndex = 132
		Me._Label5_17.Text = "5 734 €"
		Me._Label5_17.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_18.AutoSize = True
		Me._Label5_18.BackColor = System.Drawing.Color.Transparent
		Me._Label5_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_18, CType(18, Short))
		Me._Label5_18.Location = New System.Drawing.Point(597, 354)
		Me._Label5_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_18.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_18.Name = "_Label5_18"
		Me._Label5_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_18.Size = New System.Drawing.Size(64, 17)
		Me._Label5_18.TabIndex = 131
		Me._Label5_18.Text = "27 471 €"
		Me._Label5_18.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_19.AutoSize = True
		Me._Label5_19.BackColor = System.Drawing.Color.Transparent
		Me._Label5_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_19, CType(19, Short))
		Me._Label5_19.Location = New System.Drawing.Point(597, 331)
		Me._Label5_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_19.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_19.Name = "_Label5_19"
		Me._Label5_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_19.Size = New System.Drawing.Size(64, 17)
		Me._Label5_19.TabIndex = 130
		Me._Label5_19.Text = "14 643 €"
		Me._Label5_19.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_20.AutoSize = True
		Me._Label5_20.BackColor = System.Drawing.Color.Transparent
		Me._Label5_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_20, CType(20, Short))
		Me._Label5_20.Location = New System.Drawing.Point(597, 310)
		Me._Label5_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_20.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_20.Name = "_Label5_20"
		Me._Label5_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_20.Size = New System.Drawing.Size(64, 17)
		Me._Label5_20.TabIndex = 129
		Me._Label5_20.Text = "14 643 €"
		Me._Label5_20.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_15.BackColor = System.Drawing.Color.Transparent
		Me._Label5_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label5_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_15, CType(15, Short))
		Me._Label5_15.Location = New System.Drawing.Point(0, 404)
		Me._Label5_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_15.Name = "_Label5_15"
		Me._Label5_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_15.Size = New System.Drawing.Size(258, 28)
		Me._Label5_15.TabIndex = 128
		Me._Label5_15.Text = " Frais de gestion"
		Me._Label5_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label5_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label5_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_16, CType(16, Short))
		Me._Label5_16.Location = New System.Drawing.Point(256, 404)
		Me._Label5_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_16.Name = "_Label5_16"
		Me._Label5_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_16.Size = New System.Drawing.Size(585, 28)
		Me._Label5_16.TabIndex = 127
		Me._Label5_16.Text = "Total IFER 1599 quater A bis après frais de gestion (FG)"
		Me._Label5_10.BackColor = System.Drawing.Color.Transparent
		Me._Label5_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_10, CType(10, Short))
		Me._Label5_10.Location = New System.Drawing.Point(3, 283)
		Me._Label5_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_10.Name = "_Label5_10"
		Me._Label5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_10.Size = New System.Drawing.Size(133, 22)
		Me._Label5_10.TabIndex = 124
		Me._Label5_10.Text = " Frais de gestion"
		Me.lbl_mntpmr.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me.lbl_mntpmr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_mntpmr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_mntpmr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_mntpmr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_mntpmr.Location = New System.Drawing.Point(256, 281)
		Me.lbl_mntpmr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_mntpmr.Name = "lbl_mntpmr"
		Me.lbl_mntpmr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_mntpmr.Size = New System.Drawing.Size(585, 28)
		Me.lbl_mntpmr.TabIndex = 123
		Me.lbl_mntpmr.Text = "Total IFER 1599 quater A après frais de gestion (FG)"
		Me.titre_cotisation.BackColor = System.Drawing.Color.Transparent
		Me.titre_cotisation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.titre_cotisation.Cursor = System.Windows.Forms.Cursors.Default
		Me.titre_cotisation.ForeColor = System.Drawing.SystemColors.WindowText
		Me.titre_cotisation.Location = New System.Drawing.Point(712, 0)
		Me.titre_cotisation.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.titre_cotisation.Name = "titre_cotisation"
		Me.titre_cotisation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.titre_cotisation.Size = New System.Drawing.Size(129, 430)
		Me.titre_cotisation.TabIndex = 74
		Me.titre_cotisation.Text = "Cotisation"
		Me.titre_cotisation.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label5_5.BackColor = System.Drawing.Color.Transparent
		Me._Label5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_5, CType(5, Short))
		Me._Label5_5.Location = New System.Drawing.Point(3, 118)
		Me._Label5_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_5.Name = "_Label5_5"
		Me._Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_5.Size = New System.Drawing.Size(389, 25)
		Me._Label5_5.TabIndex = 68
		Me._Label5_5.Text = " Motrice de matériel à grande vitesse"
		Me._Label5_7.BackColor = System.Drawing.Color.Transparent
		Me._Label5_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_7, CType(7, Short))
		Me._Label5_7.Location = New System.Drawing.Point(4, 163)
		Me._Label5_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_7.Name = "_Label5_7"
		Me._Label5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_7.Size = New System.Drawing.Size(388, 24)
		Me._Label5_7.TabIndex = 67
		Me._Label5_7.Text = " Remorque pour le transport de voyageurs"
		Me._Label5_8.BackColor = System.Drawing.Color.Transparent
		Me._Label5_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_8, CType(8, Short))
		Me._Label5_8.Location = New System.Drawing.Point(4, 187)
		Me._Label5_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_8.Name = "_Label5_8"
		Me._Label5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_8.Size = New System.Drawing.Size(388, 20)
		Me._Label5_8.TabIndex = 66
		Me._Label5_8.Text = " Remorque transport de voyageurs à grande vitesse"
		Me.titre_elementsAssiette.BackColor = System.Drawing.Color.Transparent
		Me.titre_elementsAssiette.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.titre_elementsAssiette.Cursor = System.Windows.Forms.Cursors.Default
		Me.titre_elementsAssiette.ForeColor = System.Drawing.SystemColors.WindowText
		Me.titre_elementsAssiette.Location = New System.Drawing.Point(393, 0)
		Me.titre_elementsAssiette.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.titre_elementsAssiette.Name = "titre_elementsAssiette"
		Me.titre_elementsAssiette.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.titre_elementsAssiette.Size = New System.Drawing.Size(170, 233)
		Me.titre_elementsAssiette.TabIndex = 65
		Me.titre_elementsAssiette.Text = "Elements d'assiette"
		Me.titre_elementsAssiette.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label5_29.AutoSize = True
		Me._Label5_29.BackColor = System.Drawing.Color.Transparent
		Me._Label5_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_29, CType(29, Short))
		Me._Label5_29.Location = New System.Drawing.Point(597, 25)
		Me._Label5_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_29.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_29.Name = "_Label5_29"
		Me._Label5_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_29.Size = New System.Drawing.Size(64, 17)
		Me._Label5_29.TabIndex = 63
		Me._Label5_29.Text = "35 831 €"
		Me._Label5_29.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_28.AutoSize = True
		Me._Label5_28.BackColor = System.Drawing.Color.Transparent
		Me._Label5_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_28, CType(28, Short))
		Me._Label5_28.Location = New System.Drawing.Point(597, 48)
		Me._Label5_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_28.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_28.Name = "_Label5_28"
		Me._Label5_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_28.Size = New System.Drawing.Size(64, 17)
		Me._Label5_28.TabIndex = 62
		Me._Label5_28.Text = "35 831 €"
		Me._Label5_28.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_27.AutoSize = True
		Me._Label5_27.BackColor = System.Drawing.Color.Transparent
		Me._Label5_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_27, CType(27, Short))
		Me._Label5_27.Location = New System.Drawing.Point(597, 71)
		Me._Label5_27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_27.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_27.Name = "_Label5_27"
		Me._Label5_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_27.Size = New System.Drawing.Size(64, 17)
		Me._Label5_27.TabIndex = 61
		Me._Label5_27.Text = "27 471 €"
		Me._Label5_27.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_26.AutoSize = True
		Me._Label5_26.BackColor = System.Drawing.Color.Transparent
		Me._Label5_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_26, CType(26, Short))
		Me._Label5_26.Location = New System.Drawing.Point(597, 94)
		Me._Label5_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_26.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_26.Name = "_Label5_26"
		Me._Label5_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_26.Size = New System.Drawing.Size(64, 17)
		Me._Label5_26.TabIndex = 60
		Me._Label5_26.Text = "23 889 €"
		Me._Label5_26.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_25.AutoSize = True
		Me._Label5_25.BackColor = System.Drawing.Color.Transparent
		Me._Label5_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_25, CType(25, Short))
		Me._Label5_25.Location = New System.Drawing.Point(597, 118)
		Me._Label5_25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_25.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_25.Name = "_Label5_25"
		Me._Label5_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_25.Size = New System.Drawing.Size(64, 17)
		Me._Label5_25.TabIndex = 59
		Me._Label5_25.Text = "41 805 €"
		Me._Label5_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_23.AutoSize = True
		Me._Label5_23.BackColor = System.Drawing.Color.Transparent
		Me._Label5_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_23, CType(23, Short))
		Me._Label5_23.Location = New System.Drawing.Point(602, 165)
		Me._Label5_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_23.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_23.Name = "_Label5_23"
		Me._Label5_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_23.Size = New System.Drawing.Size(56, 17)
		Me._Label5_23.TabIndex = 58
		Me._Label5_23.Text = "5 734 €"
		Me._Label5_23.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label5_22.AutoSize = True
		Me._Label5_22.BackColor = System.Drawing.Color.Transparent
		Me._Label5_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(Me._Label5_22, CType(22, Short))
		Me._Label5_22.Location = New System.Drawing.Point(597, 187)
		Me._Label5_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_22.MaximumSize = New System.Drawing.Size(84, 17)
		Me._Label5_22.Name = "_Label5_22"
		Me._Label5_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_22.Size = New System.Drawing.Size(64, 17)
		Me._Label5_22.TabIndex = 57
		Me._Label5_22.Text = "11 943 €"
		Me._Label5_22.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label4_5.BackColor = System.Drawing.Color.Transparent
		Me._Label4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_5, CType(5, Short))
		Me._Label4_5.Location = New System.Drawing.Point(843, 561)
		Me._Label4_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_5.Name = "_Label4_5"
		Me._Label4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_5.Size = New System.Drawing.Size(257, 20)
		Me._Label4_5.TabIndex = 40
		Me._Label4_5.Text = "quater"
		Me._Label4_5.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label4_5.Visible = False
		Me._Label5_2.BackColor = System.Drawing.Color.Transparent
		Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_2, CType(2, Short))
		Me._Label5_2.Location = New System.Drawing.Point(4, 48)
		Me._Label5_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_2.Name = "_Label5_2"
		Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_2.Size = New System.Drawing.Size(388, 25)
		Me._Label5_2.TabIndex = 71
		Me._Label5_2.Text = " Locomotive diesel"
		Me._Label5_0.BackColor = System.Drawing.Color.Transparent
		Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_0, CType(0, Short))
		Me._Label5_0.Location = New System.Drawing.Point(3, 25)
		Me._Label5_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_0.Name = "_Label5_0"
		Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_0.Size = New System.Drawing.Size(389, 25)
		Me._Label5_0.TabIndex = 72
		Me._Label5_0.Text = " Automoteur à moteur thermique"
		Me._Label5_3.BackColor = System.Drawing.Color.Transparent
		Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_3, CType(3, Short))
		Me._Label5_3.Location = New System.Drawing.Point(4, 71)
		Me._Label5_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_3.Name = "_Label5_3"
		Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_3.Size = New System.Drawing.Size(377, 25)
		Me._Label5_3.TabIndex = 70
		Me._Label5_3.Text = " Automotrice à moteur électrique"
		Me._Label5_4.BackColor = System.Drawing.Color.Transparent
		Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_4, CType(4, Short))
		Me._Label5_4.Location = New System.Drawing.Point(3, 94)
		Me._Label5_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_4.Name = "_Label5_4"
		Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_4.Size = New System.Drawing.Size(378, 25)
		Me._Label5_4.TabIndex = 69
		Me._Label5_4.Text = " Locomotive électrique"
		Me._Label5_11.BackColor = System.Drawing.Color.Transparent
		Me._Label5_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_11, CType(11, Short))
		Me._Label5_11.Location = New System.Drawing.Point(3, 310)
		Me._Label5_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_11.Name = "_Label5_11"
		Me._Label5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_11.Size = New System.Drawing.Size(389, 25)
		Me._Label5_11.TabIndex = 133
		Me._Label5_11.Text = " Motrice de métro"
		Me._Label5_12.BackColor = System.Drawing.Color.Transparent
		Me._Label5_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_12, CType(12, Short))
		Me._Label5_12.Location = New System.Drawing.Point(3, 334)
		Me._Label5_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_12.Name = "_Label5_12"
		Me._Label5_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_12.Size = New System.Drawing.Size(389, 22)
		Me._Label5_12.TabIndex = 134
		Me._Label5_12.Text = " Remorque de métro"
		Me.titre_IFER_quaterA.BackColor = System.Drawing.Color.Transparent
		Me.titre_IFER_quaterA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.titre_IFER_quaterA.Cursor = System.Windows.Forms.Cursors.Default
		Me.titre_IFER_quaterA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.titre_IFER_quaterA.Location = New System.Drawing.Point(0, 0)
		Me.titre_IFER_quaterA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.titre_IFER_quaterA.Name = "titre_IFER_quaterA"
		Me.titre_IFER_quaterA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.titre_IFER_quaterA.Size = New System.Drawing.Size(394, 233)
		Me.titre_IFER_quaterA.TabIndex = 73
		Me.titre_IFER_quaterA.Text = " Catégorie de matériels roulants"
		Me._Label5_30.BackColor = System.Drawing.Color.Transparent
		Me._Label5_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.SetIndex(Me._Label5_30, CType(30, Short))
		Me._Label5_30.Location = New System.Drawing.Point(64, 236)
		Me._Label5_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_30.Name = "_Label5_30"
		Me._Label5_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_30.Size = New System.Drawing.Size(639, 21)
		Me._Label5_30.TabIndex = 260
		Me._Label5_30.Text = "Total des cotisations brutes avant application du coefficient progressif d'imposit" & "ion"
		Me.titre_tarifUnitaire.BackColor = System.Drawing.Color.Transparent
		Me.titre_tarifUnitaire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.titre_tarifUnitaire.Cursor = System.Windows.Forms.Cursors.Default
		Me.titre_tarifUnitaire.ForeColor = System.Drawing.SystemColors.WindowText
		Me.titre_tarifUnitaire.Location = New System.Drawing.Point(563, 0)
		Me.titre_tarifUnitaire.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.titre_tarifUnitaire.Name = "titre_tarifUnitaire"
		Me.titre_tarifUnitaire.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.titre_tarifUnitaire.Size = New System.Drawing.Size(150, 233)
		Me.titre_tarifUnitaire.TabIndex = 64
		Me.titre_tarifUnitaire.Text = "Tarif unitaire"
		Me.titre_tarifUnitaire.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label4_100.BackColor = System.Drawing.Color.Transparent
		Me._Label4_100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label4_100.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_100.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_100, CType(100, Short))
		Me._Label4_100.Location = New System.Drawing.Point(0, 308)
		Me._Label4_100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_100.Name = "_Label4_100"
		Me._Label4_100.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_100.Size = New System.Drawing.Size(394, 97)
		Me._Label4_100.TabIndex = 261
		Me.frmIFERGquaterB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
		Me.frmIFERGquaterB.Controls.Add(Me.morgoep2)
		Me.frmIFERGquaterB.Controls.Add(Me.mocnoep2)
		Me.frmIFERGquaterB.Controls.Add(Me.motpoep2)
		Me.frmIFERGquaterB.Controls.Add(Me.bn10ae)
		Me.frmIFERGquaterB.Controls.Add(Me.quetge)
		Me.frmIFERGquaterB.Controls.Add(Me.mntpoep2)
		Me.frmIFERGquaterB.Controls.Add(Me.mntpr6)
		Me.frmIFERGquaterB.Controls.Add(Me.nbtpr6)
		Me.frmIFERGquaterB.Controls.Add(Me.mntpr4)
		Me.frmIFERGquaterB.Controls.Add(Me.nbtpr4)
		Me.frmIFERGquaterB.Controls.Add(Me.bn10ag)
		Me.frmIFERGquaterB.Controls.Add(Me.bn10ah)
		Me.frmIFERGquaterB.Controls.Add(Me.motprp)
		Me.frmIFERGquaterB.Controls.Add(Me.nbtpr2)
		Me.frmIFERGquaterB.Controls.Add(Me.mntpr2)
		Me.frmIFERGquaterB.Controls.Add(Me.mntpt1)
		Me.frmIFERGquaterB.Controls.Add(Me.mntpt2)
		Me.frmIFERGquaterB.Controls.Add(Me.quett2)
		Me.frmIFERGquaterB.Controls.Add(Me.quett1)
		Me.frmIFERGquaterB.Controls.Add(Me.mntpt3)
		Me.frmIFERGquaterB.Controls.Add(Me.quett3)
		Me.frmIFERGquaterB.Controls.Add(Me.motpte)
		Me.frmIFERGquaterB.Controls.Add(Me.mctpte)
		Me.frmIFERGquaterB.Controls.Add(Me.mocnte)
		Me.frmIFERGquaterB.Controls.Add(Me.mocute)
		Me.frmIFERGquaterB.Controls.Add(Me._Label4_6)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_29)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_26)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_28)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_27)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_25)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_24)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_22)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_4)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_3)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_2)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_0)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_99)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_19)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_114)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_155)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_158)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_167)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_12)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_13)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_17)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_18)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_21)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_15)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_16)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_14)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_170)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_168)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_23)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_171)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_20)
		Me.frmIFERGquaterB.Controls.Add(Me._Label3_169)
		Me.frmIFERGquaterB.Cursor = System.Windows.Forms.Cursors.Default
		Me.frmIFERGquaterB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmIFERGquaterB.Location = New System.Drawing.Point(0, 49)
		Me.frmIFERGquaterB.Margin = New System.Windows.Forms.Padding(4)
		Me.frmIFERGquaterB.Name = "frmIFERGquaterB"
		Me.frmIFERGquaterB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmIFERGquaterB.Size = New System.Drawing.Size(1132, 553)
		Me.frmIFERGquaterB.TabIndex = 161
		Me.frmIFERGquaterB.Text = "Frame1"
		Me.morgoep2.AcceptsReturn = True
		Me.morgoep2.BackColor = System.Drawing.SystemColors.Window
		Me.morgoep2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.morgoep2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.morgoep2.Location = New System.Drawing.Point(427, 246)
		Me.morgoep2.Margin = New System.Windows.Forms.Padding(4)
		Me.morgoep2.MaxLength = 0
		Me.morgoep2.Name = "morgoep2"
		Me.morgoep2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.morgoep2.Size = New System.Drawing.Size(120, 22)
		Me.morgoep2.TabIndex = 290
		Me.morgoep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocnoep2.AcceptsReturn = True
		Me.mocnoep2.BackColor = System.Drawing.SystemColors.Window
		Me.mocnoep2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnoep2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnoep2.Location = New System.Drawing.Point(152, 246)
		Me.mocnoep2.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnoep2.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mocnoep2.MaxLength = 0
		Me.mocnoep2.Name = "mocnoep2"
		Me.mocnoep2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnoep2.Size = New System.Drawing.Size(99, 22)
		Me.mocnoep2.TabIndex = 289
		Me.mocnoep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.motpoep2.AcceptsReturn = True
		Me.motpoep2.BackColor = System.Drawing.SystemColors.Window
		Me.motpoep2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpoep2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpoep2.Location = New System.Drawing.Point(152, 219)
		Me.motpoep2.Margin = New System.Windows.Forms.Padding(4)
		Me.motpoep2.MaximumSize = New System.Drawing.Size(140, 23)
		Me.motpoep2.MaxLength = 0
		Me.motpoep2.Name = "motpoep2"
		Me.motpoep2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpoep2.Size = New System.Drawing.Size(99, 22)
		Me.motpoep2.TabIndex = 284
		Me.motpoep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10ae.AcceptsReturn = True
		Me.bn10ae.BackColor = System.Drawing.SystemColors.Window
		Me.bn10ae.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10ae.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10ae.Location = New System.Drawing.Point(725, 217)
		Me.bn10ae.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10ae.MaxLength = 0
		Me.bn10ae.Name = "bn10ae"
		Me.bn10ae.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10ae.Size = New System.Drawing.Size(99, 22)
		Me.bn10ae.TabIndex = 283
		Me.bn10ae.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.quetge.AcceptsReturn = True
		Me.quetge.BackColor = System.Drawing.SystemColors.Window
		Me.quetge.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.quetge.ForeColor = System.Drawing.SystemColors.WindowText
		Me.quetge.Location = New System.Drawing.Point(427, 185)
		Me.quetge.Margin = New System.Windows.Forms.Padding(4)
		Me.quetge.MaxLength = 0
		Me.quetge.Name = "quetge"
		Me.quetge.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.quetge.Size = New System.Drawing.Size(120, 22)
		Me.quetge.TabIndex = 282
		Me.quetge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpoep2.AcceptsReturn = True
		Me.mntpoep2.BackColor = System.Drawing.SystemColors.Window
		Me.mntpoep2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpoep2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpoep2.Location = New System.Drawing.Point(725, 185)
		Me.mntpoep2.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpoep2.MaxLength = 0
		Me.mntpoep2.Name = "mntpoep2"
		Me.mntpoep2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpoep2.Size = New System.Drawing.Size(99, 22)
		Me.mntpoep2.TabIndex = 281
		Me.mntpoep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpr6.AcceptsReturn = True
		Me.mntpr6.BackColor = System.Drawing.SystemColors.Window
		Me.mntpr6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpr6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpr6.Location = New System.Drawing.Point(725, 354)
		Me.mntpr6.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpr6.MaxLength = 0
		Me.mntpr6.Name = "mntpr6"
		Me.mntpr6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpr6.Size = New System.Drawing.Size(99, 22)
		Me.mntpr6.TabIndex = 277
		Me.mntpr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.nbtpr6.AcceptsReturn = True
		Me.nbtpr6.BackColor = System.Drawing.SystemColors.Window
		Me.nbtpr6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbtpr6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbtpr6.Location = New System.Drawing.Point(427, 354)
		Me.nbtpr6.Margin = New System.Windows.Forms.Padding(4)
		Me.nbtpr6.MaxLength = 0
		Me.nbtpr6.Name = "nbtpr6"
		Me.nbtpr6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbtpr6.Size = New System.Drawing.Size(120, 22)
		Me.nbtpr6.TabIndex = 276
		Me.nbtpr6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpr4.AcceptsReturn = True
		Me.mntpr4.BackColor = System.Drawing.SystemColors.Window
		Me.mntpr4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpr4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpr4.Location = New System.Drawing.Point(725, 335)
		Me.mntpr4.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpr4.MaxLength = 0
		Me.mntpr4.Name = "mntpr4"
		Me.mntpr4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpr4.Size = New System.Drawing.Size(99, 22)
		Me.mntpr4.TabIndex = 273
		Me.mntpr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.nbtpr4.AcceptsReturn = True
		Me.nbtpr4.BackColor = System.Drawing.SystemColors.Window
		Me.nbtpr4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbtpr4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbtpr4.Location = New System.Drawing.Point(427, 335)
		Me.nbtpr4.Margin = New System.Windows.Forms.Padding(4)
		Me.nbtpr4.MaxLength = 0
		Me.nbtpr4.Name = "nbtpr4"
		Me.nbtpr4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbtpr4.Size = New System.Drawing.Size(120, 22)
		Me.nbtpr4.TabIndex = 272
		Me.nbtpr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10ag.AcceptsReturn = True
		Me.bn10ag.BackColor = System.Drawing.SystemColors.Window
		Me.bn10ag.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10ag.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10ag.Location = New System.Drawing.Point(427, 414)
		Me.bn10ag.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10ag.MaxLength = 0
		Me.bn10ag.Name = "bn10ag"
		Me.bn10ag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10ag.Size = New System.Drawing.Size(99, 22)
		Me.bn10ag.TabIndex = 204
		Me.bn10ag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.bn10ah.AcceptsReturn = True
		Me.bn10ah.BackColor = System.Drawing.SystemColors.Window
		Me.bn10ah.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bn10ah.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bn10ah.Location = New System.Drawing.Point(725, 384)
		Me.bn10ah.Margin = New System.Windows.Forms.Padding(4)
		Me.bn10ah.MaxLength = 0
		Me.bn10ah.Name = "bn10ah"
		Me.bn10ah.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bn10ah.Size = New System.Drawing.Size(99, 22)
		Me.bn10ah.TabIndex = 190
		Me.bn10ah.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.motprp.AcceptsReturn = True
		Me.motprp.BackColor = System.Drawing.SystemColors.Window
		Me.motprp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motprp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motprp.Location = New System.Drawing.Point(148, 383)
		Me.motprp.Margin = New System.Windows.Forms.Padding(4)
		Me.motprp.MaxLength = 0
		Me.motprp.Name = "motprp"
		Me.motprp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motprp.Size = New System.Drawing.Size(99, 22)
		Me.motprp.TabIndex = 189
		Me.motprp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.nbtpr2.AcceptsReturn = True
		Me.nbtpr2.BackColor = System.Drawing.SystemColors.Window
		Me.nbtpr2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbtpr2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbtpr2.Location = New System.Drawing.Point(427, 315)
		Me.nbtpr2.Margin = New System.Windows.Forms.Padding(4)
		Me.nbtpr2.MaxLength = 0
		Me.nbtpr2.Name = "nbtpr2"
		Me.nbtpr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbtpr2.Size = New System.Drawing.Size(120, 22)
		Me.nbtpr2.TabIndex = 188
		Me.nbtpr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpr2.AcceptsReturn = True
		Me.mntpr2.BackColor = System.Drawing.SystemColors.Window
		Me.mntpr2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpr2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpr2.Location = New System.Drawing.Point(725, 315)
		Me.mntpr2.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpr2.MaxLength = 0
		Me.mntpr2.Name = "mntpr2"
		Me.mntpr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpr2.Size = New System.Drawing.Size(99, 22)
		Me.mntpr2.TabIndex = 187
		Me.mntpr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpt1.AcceptsReturn = True
		Me.mntpt1.BackColor = System.Drawing.SystemColors.Window
		Me.mntpt1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpt1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpt1.Location = New System.Drawing.Point(725, 27)
		Me.mntpt1.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpt1.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mntpt1.MaxLength = 0
		Me.mntpt1.Name = "mntpt1"
		Me.mntpt1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpt1.Size = New System.Drawing.Size(99, 22)
		Me.mntpt1.TabIndex = 172
		Me.mntpt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpt2.AcceptsReturn = True
		Me.mntpt2.BackColor = System.Drawing.SystemColors.Window
		Me.mntpt2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpt2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpt2.Location = New System.Drawing.Point(725, 52)
		Me.mntpt2.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpt2.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mntpt2.MaxLength = 0
		Me.mntpt2.Name = "mntpt2"
		Me.mntpt2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpt2.Size = New System.Drawing.Size(99, 22)
		Me.mntpt2.TabIndex = 171
		Me.mntpt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.quett2.AcceptsReturn = True
		Me.quett2.BackColor = System.Drawing.SystemColors.Window
		Me.quett2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.quett2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.quett2.Location = New System.Drawing.Point(427, 52)
		Me.quett2.Margin = New System.Windows.Forms.Padding(4)
		Me.quett2.MaximumSize = New System.Drawing.Size(140, 23)
		Me.quett2.MaxLength = 0
		Me.quett2.Name = "quett2"
		Me.quett2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.quett2.Size = New System.Drawing.Size(120, 22)
		Me.quett2.TabIndex = 170
		Me.quett2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.quett1.AcceptsReturn = True
		Me.quett1.BackColor = System.Drawing.SystemColors.Window
		Me.quett1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.quett1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.quett1.Location = New System.Drawing.Point(427, 27)
		Me.quett1.Margin = New System.Windows.Forms.Padding(4)
		Me.quett1.MaximumSize = New System.Drawing.Size(140, 23)
		Me.quett1.MaxLength = 0
		Me.quett1.Name = "quett1"
		Me.quett1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.quett1.Size = New System.Drawing.Size(120, 22)
		Me.quett1.TabIndex = 169
		Me.quett1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mntpt3.AcceptsReturn = True
		Me.mntpt3.BackColor = System.Drawing.SystemColors.Window
		Me.mntpt3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpt3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpt3.Location = New System.Drawing.Point(725, 78)
		Me.mntpt3.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpt3.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mntpt3.MaxLength = 0
		Me.mntpt3.Name = "mntpt3"
		Me.mntpt3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpt3.Size = New System.Drawing.Size(99, 22)
		Me.mntpt3.TabIndex = 168
		Me.mntpt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.quett3.AcceptsReturn = True
		Me.quett3.BackColor = System.Drawing.SystemColors.Window
		Me.quett3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.quett3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.quett3.Location = New System.Drawing.Point(427, 78)
		Me.quett3.Margin = New System.Windows.Forms.Padding(4)
		Me.quett3.MaximumSize = New System.Drawing.Size(140, 23)
		Me.quett3.MaxLength = 0
		Me.quett3.Name = "quett3"
		Me.quett3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.quett3.Size = New System.Drawing.Size(120, 22)
		Me.quett3.TabIndex = 167
		Me.quett3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.motpte.AcceptsReturn = True
		Me.motpte.BackColor = System.Drawing.SystemColors.Window
		Me.motpte.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpte.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpte.Location = New System.Drawing.Point(152, 110)
		Me.motpte.Margin = New System.Windows.Forms.Padding(4)
		Me.motpte.MaximumSize = New System.Drawing.Size(140, 23)
		Me.motpte.MaxLength = 0
		Me.motpte.Name = "motpte"
		Me.motpte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpte.Size = New System.Drawing.Size(99, 22)
		Me.motpte.TabIndex = 166
		Me.motpte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mctpte.AcceptsReturn = True
		Me.mctpte.BackColor = System.Drawing.SystemColors.Window
		Me.mctpte.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mctpte.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mctpte.Location = New System.Drawing.Point(725, 111)
		Me.mctpte.Margin = New System.Windows.Forms.Padding(4)
		Me.mctpte.MaxLength = 0
		Me.mctpte.Name = "mctpte"
		Me.mctpte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mctpte.Size = New System.Drawing.Size(99, 22)
		Me.mctpte.TabIndex = 165
		Me.mctpte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocnte.AcceptsReturn = True
		Me.mocnte.BackColor = System.Drawing.SystemColors.Window
		Me.mocnte.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocnte.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocnte.Location = New System.Drawing.Point(152, 140)
		Me.mocnte.Margin = New System.Windows.Forms.Padding(4)
		Me.mocnte.MaximumSize = New System.Drawing.Size(140, 23)
		Me.mocnte.MaxLength = 0
		Me.mocnte.Name = "mocnte"
		Me.mocnte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocnte.Size = New System.Drawing.Size(99, 22)
		Me.mocnte.TabIndex = 164
		Me.mocnte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.mocute.AcceptsReturn = True
		Me.mocute.BackColor = System.Drawing.SystemColors.Window
		Me.mocute.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mocute.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mocute.Location = New System.Drawing.Point(427, 143)
		Me.mocute.Margin = New System.Windows.Forms.Padding(4)
		Me.mocute.MaxLength = 0
		Me.mocute.Name = "mocute"
		Me.mocute.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mocute.Size = New System.Drawing.Size(120, 22)
		Me.mocute.TabIndex = 163
		Me.mocute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label4_6.BackColor = System.Drawing.Color.Transparent
		Me._Label4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.SetIndex(Me._Label4_6, CType(6, Short))
		Me._Label4_6.Location = New System.Drawing.Point(843, 532)
		Me._Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label4_6.Name = "_Label4_6"
		Me._Label4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_6.Size = New System.Drawing.Size(289, 20)
		Me._Label4_6.TabIndex = 162
		Me._Label4_6.Text = "G HB quater B"
		Me._Label4_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label4_6.Visible = False
		Me._Label3_29.BackColor = System.Drawing.Color.Transparent
		Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_29, CType(29, Short))
		Me._Label3_29.Location = New System.Drawing.Point(256, 246)
		Me._Label3_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_29.Name = "_Label3_29"
		Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_29.Size = New System.Drawing.Size(136, 33)
		Me._Label3_29.TabIndex = 292
		Me._Label3_29.Text = " Part région HFG"
		Me._Label3_26.BackColor = System.Drawing.Color.Transparent
		Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_26, CType(26, Short))
		Me._Label3_26.Location = New System.Drawing.Point(4, 246)
		Me._Label3_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_26.Name = "_Label3_26"
		Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_26.Size = New System.Drawing.Size(164, 33)
		Me._Label3_26.TabIndex = 291
		Me._Label3_26.Text = " Part commune HFG"
		Me._Label3_28.BackColor = System.Drawing.Color.Transparent
		Me._Label3_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_28, CType(28, Short))
		Me._Label3_28.Location = New System.Drawing.Point(3, 217)
		Me._Label3_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_28.Name = "_Label3_28"
		Me._Label3_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_28.Size = New System.Drawing.Size(133, 33)
		Me._Label3_28.TabIndex = 288
		Me._Label3_28.Text = " Frais de gestion"
		Me._Label3_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_27, CType(27, Short))
		Me._Label3_27.Location = New System.Drawing.Point(256, 212)
		Me._Label3_27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_27.Name = "_Label3_27"
		Me._Label3_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_27.Size = New System.Drawing.Size(583, 33)
		Me._Label3_27.TabIndex = 287
		Me._Label3_27.Text = "Total IFER 1519 HB après frais de gestion (FG)"
		Me._Label3_25.AutoSize = True
		Me._Label3_25.BackColor = System.Drawing.Color.Transparent
		Me._Label3_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_25, CType(25, Short))
		Me._Label3_25.Location = New System.Drawing.Point(600, 187)
		Me._Label3_25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_25.MaximumSize = New System.Drawing.Size(96, 17)
		Me._Label3_25.Name = "_Label3_25"
		Me._Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_25.Size = New System.Drawing.Size(88, 17)
		Me._Label3_25.TabIndex = 286
		Me._Label3_25.Text = "25,66 € / kW"
		Me._Label3_25.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_24.BackColor = System.Drawing.Color.Transparent
		Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
		Me._Label3_24.Location = New System.Drawing.Point(3, 187)
		Me._Label3_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_24.Name = "_Label3_24"
		Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_24.Size = New System.Drawing.Size(400, 25)
		Me._Label3_24.TabIndex = 285
		Me._Label3_24.Text = " Puissance électrique installée origine géothermie"
		Me._Label3_22.BackColor = System.Drawing.Color.Transparent
		Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
		Me._Label3_22.Location = New System.Drawing.Point(4, 354)
		Me._Label3_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_22.Name = "_Label3_22"
		Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_22.Size = New System.Drawing.Size(399, 25)
		Me._Label3_22.TabIndex = 279
		Me._Label3_22.Text = " Câble coaxial raccordé à un noeud de raccordement"
		Me._Label3_4.AutoSize = True
		Me._Label3_4.BackColor = System.Drawing.Color.Transparent
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(612, 354)
		Me._Label3_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_4.MaximumSize = New System.Drawing.Size(60, 17)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(56, 17)
		Me._Label3_4.TabIndex = 278
		Me._Label3_4.Text = "21,19 €"
		Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_3.BackColor = System.Drawing.Color.Transparent
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(4, 335)
		Me._Label3_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(399, 25)
		Me._Label3_3.TabIndex = 275
		Me._Label3_3.Text = " Fibre optique raccordée à un point de mutualisation"
		Me._Label3_2.AutoSize = True
		Me._Label3_2.BackColor = System.Drawing.Color.Transparent
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(612, 335)
		Me._Label3_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_2.MaximumSize = New System.Drawing.Size(60, 17)
	End Sub
#End Region
End Class
