Partial Class frmCotisIFERH
    Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Me._lbl_droitcommun_lignes_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_lignes_2.Name = "_lbl_droitcommun_lignes_2"
        Me._lbl_droitcommun_lignes_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_lignes_2.Size = New System.Drawing.Size(68, 18)
        Me._lbl_droitcommun_lignes_2.TabIndex = 78
        Me._lbl_droitcommun_lignes_2.Text = "(ligne 1) (ligne 2) (ligne 3)"
        Me._lbl_droitcommun_lignes_0.BackColor = System.Drawing.Color.Transparent
        Me._lbl_droitcommun_lignes_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_droitcommun_lignes_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun_lignes.SetIndex(Me._lbl_droitcommun_lignes_0, CType(0, Short))
        Me._lbl_droitcommun_lignes_0.Location = New System.Drawing.Point(213, 20)
        Me._lbl_droitcommun_lignes_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_lignes_0.Name = "_lbl_droitcommun_lignes_0"
        Me._lbl_droitcommun_lignes_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_lignes_0.Size = New System.Drawing.Size(68, 18)
        Me._lbl_droitcommun_lignes_0.TabIndex = 76
        Me._lbl_droitcommun_lignes_0.Text = "(ligne 1) (ligne 2) (ligne 3)"
        Me._tarif_h_11.AutoSize = True
        Me._tarif_h_11.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_11, CType(11, Short))
        Me._tarif_h_11.Location = New System.Drawing.Point(647, 239)
        Me._tarif_h_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_11.Name = "_tarif_h_11"
        Me._tarif_h_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_11.Size = New System.Drawing.Size(13, 17)
        Me._tarif_h_11.TabIndex = 61
        Me._tarif_h_11.Text = """"
        Me._tarif_h_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_10.AutoSize = True
        Me._tarif_h_10.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_10, CType(10, Short))
        Me._tarif_h_10.Location = New System.Drawing.Point(647, 178)
        Me._tarif_h_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_10.Name = "_tarif_h_10"
        Me._tarif_h_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_10.Size = New System.Drawing.Size(13, 17)
        Me._tarif_h_10.TabIndex = 52
        Me._tarif_h_10.Text = """"
        Me._tarif_h_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lbl_droitcommun_2.BackColor = System.Drawing.Color.Transparent
        Me._lbl_droitcommun_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_droitcommun_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun.SetIndex(Me._lbl_droitcommun_2, CType(2, Short))
        Me._lbl_droitcommun_2.Location = New System.Drawing.Point(11, 138)
        Me._lbl_droitcommun_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_2.Name = "_lbl_droitcommun_2"
        Me._lbl_droitcommun_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_2.Size = New System.Drawing.Size(193, 50)
        Me._lbl_droitcommun_2.TabIndex = 46
        Me._lbl_droitcommun_2.Text = "Quart de tarif droit commun"
        Me._tarif_h_2.AutoSize = True
        Me._tarif_h_2.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_2, CType(2, Short))
        Me._tarif_h_2.Location = New System.Drawing.Point(627, 138)
        Me._tarif_h_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_2.MaximumSize = New System.Drawing.Size(74, 17)
        Me._tarif_h_2.Name = "_tarif_h_2"
        Me._tarif_h_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_2.Size = New System.Drawing.Size(64, 17)
        Me._tarif_h_2.TabIndex = 44
        Me._tarif_h_2.Text = "456,75 €"
        Me._tarif_h_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_6.AutoSize = True
        Me._tarif_h_6.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_6, CType(6, Short))
        Me._tarif_h_6.Location = New System.Drawing.Point(647, 42)
        Me._tarif_h_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_6.Name = "_tarif_h_6"
        Me._tarif_h_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_6.Size = New System.Drawing.Size(13, 17)
        Me._tarif_h_6.TabIndex = 28
        Me._tarif_h_6.Text = """"
        Me._tarif_h_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lbl_droitcommun_0.BackColor = System.Drawing.Color.Transparent
        Me._lbl_droitcommun_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_droitcommun_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun.SetIndex(Me._lbl_droitcommun_0, CType(0, Short))
        Me._lbl_droitcommun_0.Location = New System.Drawing.Point(11, 20)
        Me._lbl_droitcommun_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_0.Name = "_lbl_droitcommun_0"
        Me._lbl_droitcommun_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_0.Size = New System.Drawing.Size(193, 50)
        Me._lbl_droitcommun_0.TabIndex = 22
        Me._lbl_droitcommun_0.Text = "Tarif droit commun"
        Me._Label3_26.BackColor = System.Drawing.Color.Transparent
        Me._Label3_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_26, CType(26, Short))
        Me._Label3_26.Location = New System.Drawing.Point(320, 0)
        Me._Label3_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_26.Name = "_Label3_26"
        Me._Label3_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_26.Size = New System.Drawing.Size(129, 460)
        Me._Label3_26.TabIndex = 17
        Me._Label3_26.Text = "Nb. redevables"
        Me._Label3_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_24.BackColor = System.Drawing.Color.Transparent
        Me._Label3_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_24, CType(24, Short))
        Me._Label3_24.Location = New System.Drawing.Point(711, 0)
        Me._Label3_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_24.Name = "_Label3_24"
        Me._Label3_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_24.Size = New System.Drawing.Size(129, 460)
        Me._Label3_24.TabIndex = 15
        Me._Label3_24.Text = "Cotisations"
        Me._Label3_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_22.BackColor = System.Drawing.Color.Transparent
        Me._Label3_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_22, CType(22, Short))
        Me._Label3_22.Location = New System.Drawing.Point(448, 0)
        Me._Label3_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_22.Name = "_Label3_22"
        Me._Label3_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_22.Size = New System.Drawing.Size(155, 460)
        Me._Label3_22.TabIndex = 13
        Me._Label3_22.Text = "Éléments d'assiette"
        Me._Label3_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_25.BackColor = System.Drawing.Color.Transparent
        Me._Label3_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_25, CType(25, Short))
        Me._Label3_25.Location = New System.Drawing.Point(0, 0)
        Me._Label3_25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_25.Name = "_Label3_25"
        Me._Label3_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_25.Size = New System.Drawing.Size(321, 460)
        Me._Label3_25.TabIndex = 16
        Me._Label3_25.Text = " Cotisations IFER 1519 H"
        Me._tarif_h_0.AutoSize = True
        Me._tarif_h_0.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_0, CType(0, Short))
        Me._tarif_h_0.Location = New System.Drawing.Point(627, 21)
        Me._tarif_h_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_0.MaximumSize = New System.Drawing.Size(66, 17)
        Me._tarif_h_0.Name = "_tarif_h_0"
        Me._tarif_h_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_0.Size = New System.Drawing.Size(56, 17)
        Me._tarif_h_0.TabIndex = 20
        Me._tarif_h_0.Text = "1 827 €"
        Me._tarif_h_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_3.AutoSize = True
        Me._tarif_h_3.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_3, CType(3, Short))
        Me._tarif_h_3.Location = New System.Drawing.Point(627, 197)
        Me._tarif_h_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_3.MaximumSize = New System.Drawing.Size(74, 17)
        Me._tarif_h_3.Name = "_tarif_h_3"
        Me._tarif_h_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_3.Size = New System.Drawing.Size(64, 17)
        Me._tarif_h_3.TabIndex = 56
        Me._tarif_h_3.Text = "182,70 €"
        Me._tarif_h_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_30.AutoSize = True
        Me._tarif_h_30.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_30, CType(30, Short))
        Me._tarif_h_30.Location = New System.Drawing.Point(630, 317)
        Me._tarif_h_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_30.MaximumSize = New System.Drawing.Size(66, 17)
        Me._tarif_h_30.Name = "_tarif_h_30"
        Me._tarif_h_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_30.Size = New System.Drawing.Size(56, 17)
        Me._tarif_h_30.TabIndex = 220
        Me._tarif_h_30.Text = "45,68 €"
        Me._tarif_h_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label3_23.BackColor = System.Drawing.Color.Transparent
        Me._Label3_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_23, CType(23, Short))
        Me._Label3_23.Location = New System.Drawing.Point(603, 0)
        Me._Label3_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_23.Name = "_Label3_23"
        Me._Label3_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_23.Size = New System.Drawing.Size(109, 460)
        Me._Label3_23.TabIndex = 14
        Me._Label3_23.Text = "Tarifs/station"
        Me._Label3_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._lbl_droitcommun_lignes_1.BackColor = System.Drawing.Color.Transparent
        Me._lbl_droitcommun_lignes_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_droitcommun_lignes_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun_lignes.SetIndex(Me._lbl_droitcommun_lignes_1, CType(1, Short))
        Me._lbl_droitcommun_lignes_1.Location = New System.Drawing.Point(213, 79)
        Me._lbl_droitcommun_lignes_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_lignes_1.Name = "_lbl_droitcommun_lignes_1"
        Me._lbl_droitcommun_lignes_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_lignes_1.Size = New System.Drawing.Size(76, 50)
        Me._lbl_droitcommun_lignes_1.TabIndex = 77
        Me._lbl_droitcommun_lignes_1.Text = "(ligne 1) (ligne 2) (ligne 3)"
        Me._lbl_droitcommun_lignes_1.Visible = False
        Me._tarif_h_8.AutoSize = True
        Me._tarif_h_8.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_8, CType(8, Short))
        Me._tarif_h_8.Location = New System.Drawing.Point(605, 118)
        Me._tarif_h_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_8.Name = "_tarif_h_8"
        Me._tarif_h_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_8.Size = New System.Drawing.Size(13, 17)
        Me._tarif_h_8.TabIndex = 40
        Me._tarif_h_8.Text = """"
        Me._tarif_h_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_8.Visible = False
        Me._lbl_droitcommun_1.BackColor = System.Drawing.Color.Transparent
        Me._lbl_droitcommun_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_droitcommun_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun.SetIndex(Me._lbl_droitcommun_1, CType(1, Short))
        Me._lbl_droitcommun_1.Location = New System.Drawing.Point(11, 79)
        Me._lbl_droitcommun_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_1.Name = "_lbl_droitcommun_1"
        Me._lbl_droitcommun_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_1.Size = New System.Drawing.Size(193, 50)
        Me._lbl_droitcommun_1.TabIndex = 34
        Me._lbl_droitcommun_1.Text = "Demi-tarif droit commun"
        Me._lbl_droitcommun_1.Visible = False
        Me._tarif_h_1.AutoSize = True
        Me._tarif_h_1.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_1, CType(1, Short))
        Me._tarif_h_1.Location = New System.Drawing.Point(605, 79)
        Me._tarif_h_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_1.Name = "_tarif_h_1"
        Me._tarif_h_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_1.Size = New System.Drawing.Size(110, 17)
        Me._tarif_h_1.TabIndex = 32
        Me._tarif_h_1.Text = "828,50 €/station"
        Me._tarif_h_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_1.Visible = False
        Me._tarif_h_14.AutoSize = True
        Me._tarif_h_14.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_14, CType(14, Short))
        Me._tarif_h_14.Location = New System.Drawing.Point(605, 295)
        Me._tarif_h_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_14.Name = "_tarif_h_14"
        Me._tarif_h_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_14.Size = New System.Drawing.Size(13, 17)
        Me._tarif_h_14.TabIndex = 217
        Me._tarif_h_14.Text = """"
        Me._tarif_h_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_14.Visible = False
        Me._lbl_droitcommun_lignes_3.BackColor = System.Drawing.Color.Transparent
        Me._lbl_droitcommun_lignes_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_droitcommun_lignes_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun_lignes.SetIndex(Me._lbl_droitcommun_lignes_3, CType(3, Short))
        Me._lbl_droitcommun_lignes_3.Location = New System.Drawing.Point(213, 256)
        Me._lbl_droitcommun_lignes_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_lignes_3.Name = "_lbl_droitcommun_lignes_3"
        Me._lbl_droitcommun_lignes_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_lignes_3.Size = New System.Drawing.Size(76, 50)
        Me._lbl_droitcommun_lignes_3.TabIndex = 79
        Me._lbl_droitcommun_lignes_3.Text = "(ligne 1) (ligne 2) (ligne 3)"
        Me._lbl_droitcommun_lignes_3.Visible = False
        Me._lbl_droitcommun_3.BackColor = System.Drawing.Color.Transparent
        Me._lbl_droitcommun_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_droitcommun_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun.SetIndex(Me._lbl_droitcommun_3, CType(3, Short))
        Me._lbl_droitcommun_3.Location = New System.Drawing.Point(11, 256)
        Me._lbl_droitcommun_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lbl_droitcommun_3.Name = "_lbl_droitcommun_3"
        Me._lbl_droitcommun_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_droitcommun_3.Size = New System.Drawing.Size(193, 50)
        Me._lbl_droitcommun_3.TabIndex = 58
        Me._lbl_droitcommun_3.Text = "Demi-tarif droit commun réduit de 90%"
        Me._lbl_droitcommun_3.Visible = False
        Me._tarif_h_15.AutoSize = True
        Me._tarif_h_15.BackColor = System.Drawing.Color.Transparent
        Me._tarif_h_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._tarif_h_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(Me._tarif_h_15, CType(15, Short))
        Me._tarif_h_15.Location = New System.Drawing.Point(605, 256)
        Me._tarif_h_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._tarif_h_15.Name = "_tarif_h_15"
        Me._tarif_h_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._tarif_h_15.Size = New System.Drawing.Size(102, 17)
        Me._tarif_h_15.TabIndex = 218
        Me._tarif_h_15.Text = "82,85 €/station"
        Me._tarif_h_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._tarif_h_15.Visible = False
        Me.frmIFERtotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.frmIFERtotal.Controls.Add(Me.bn10abp3)
        Me.frmIFERtotal.Controls.Add(Me.motpsr)
        Me.frmIFERtotal.Controls.Add(Me.modph1)
        Me.frmIFERtotal.Controls.Add(Me.mocuh1)
        Me.frmIFERtotal.Controls.Add(Me.mocnh1)
        Me.frmIFERtotal.Controls.Add(Me._Label4_5)
        Me.frmIFERtotal.Controls.Add(Me._Label3_0)
        Me.frmIFERtotal.Controls.Add(Me._Label3_103)
        Me.frmIFERtotal.Controls.Add(Me._Label3_107)
        Me.frmIFERtotal.Controls.Add(Me._Label3_106)
        Me.frmIFERtotal.Controls.Add(Me.Label1)
        Me.frmIFERtotal.Controls.Add(Me._Label3_65)
        Me.frmIFERtotal.Controls.Add(Me._Label3_1)
        Me.frmIFERtotal.Controls.Add(Me.ShapeContainer3)
        Me.frmIFERtotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmIFERtotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmIFERtotal.Location = New System.Drawing.Point(0, 49)
        Me.frmIFERtotal.Margin = New System.Windows.Forms.Padding(4)
        Me.frmIFERtotal.Name = "frmIFERtotal"
        Me.frmIFERtotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmIFERtotal.Size = New System.Drawing.Size(1100, 582)
        Me.frmIFERtotal.TabIndex = 10
        Me.frmIFERtotal.Text = "Frame1"
        Me.bn10abp3.AcceptsReturn = True
        Me.bn10abp3.BackColor = System.Drawing.SystemColors.Window
        Me.bn10abp3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10abp3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10abp3.Location = New System.Drawing.Point(725, 42)
        Me.bn10abp3.MaxLength = 0
        Me.bn10abp3.Name = "bn10abp3"
        Me.bn10abp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10abp3.Size = New System.Drawing.Size(75, 22)
        Me.bn10abp3.TabIndex = 92
        Me.bn10abp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.motpsr.AcceptsReturn = True
        Me.motpsr.BackColor = System.Drawing.SystemColors.Window
        Me.motpsr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.motpsr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.motpsr.Location = New System.Drawing.Point(725, 73)
        Me.motpsr.MaximumSize = New System.Drawing.Size(98, 22)
        Me.motpsr.MaxLength = 0
        Me.motpsr.Name = "motpsr"
        Me.motpsr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.motpsr.Size = New System.Drawing.Size(75, 22)
        Me.motpsr.TabIndex = 91
        Me.motpsr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.modph1.AcceptsReturn = True
        Me.modph1.BackColor = System.Drawing.SystemColors.Window
        Me.modph1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.modph1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.modph1.Location = New System.Drawing.Point(725, 107)
        Me.modph1.MaxLength = 0
        Me.modph1.Name = "modph1"
        Me.modph1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modph1.Size = New System.Drawing.Size(75, 22)
        Me.modph1.TabIndex = 90
        Me.modph1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mocuh1.AcceptsReturn = True
        Me.mocuh1.BackColor = System.Drawing.SystemColors.Window
        Me.mocuh1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocuh1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocuh1.Location = New System.Drawing.Point(416, 107)
        Me.mocuh1.MaxLength = 0
        Me.mocuh1.Name = "mocuh1"
        Me.mocuh1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocuh1.Size = New System.Drawing.Size(91, 22)
        Me.mocuh1.TabIndex = 89
        Me.mocuh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mocnh1.AcceptsReturn = True
        Me.mocnh1.BackColor = System.Drawing.SystemColors.Window
        Me.mocnh1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mocnh1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mocnh1.Location = New System.Drawing.Point(152, 107)
        Me.mocnh1.MaxLength = 0
        Me.mocnh1.Name = "mocnh1"
        Me.mocnh1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mocnh1.Size = New System.Drawing.Size(75, 22)
        Me.mocnh1.TabIndex = 88
        Me.mocnh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me._Label4_5.TabIndex = 11
        Me._Label4_5.Text = "Total IFER H"
        Me._Label4_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label4_5.Visible = False
        Me._Label3_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label3_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(256, 39)
        Me._Label3_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(583, 32)
        Me._Label3_0.TabIndex = 97
        Me._Label3_0.Text = " Total après frais de gestion"
        Me._Label3_103.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label3_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_103, CType(103, Short))
        Me._Label3_103.Location = New System.Drawing.Point(565, 110)
        Me._Label3_103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_103.Name = "_Label3_103"
        Me._Label3_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_103.Size = New System.Drawing.Size(168, 23)
        Me._Label3_103.TabIndex = 95
        Me._Label3_103.Text = " Part départ. HFG"
        Me._Label3_107.BackColor = System.Drawing.Color.Transparent
        Me._Label3_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_107, CType(107, Short))
        Me._Label3_107.Location = New System.Drawing.Point(2, 110)
        Me._Label3_107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_107.Name = "_Label3_107"
        Me._Label3_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_107.Size = New System.Drawing.Size(144, 25)
        Me._Label3_107.TabIndex = 93
        Me._Label3_107.Text = " Part commune HFG"
        Me._Label3_106.BackColor = System.Drawing.Color.Transparent
        Me._Label3_106.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_106, CType(106, Short))
        Me._Label3_106.Location = New System.Drawing.Point(256, 110)
        Me._Label3_106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_106.Name = "_Label3_106"
        Me._Label3_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_106.Size = New System.Drawing.Size(168, 23)
        Me._Label3_106.TabIndex = 94
        Me._Label3_106.Text = " Part interco. HFG"
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(0, 98)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(839, 41)
        Me.Label1.TabIndex = 99
        Me._Label3_65.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label3_65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_65, CType(65, Short))
        Me._Label3_65.Location = New System.Drawing.Point(256, 69)
        Me._Label3_65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_65.Name = "_Label3_65"
        Me._Label3_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_65.Size = New System.Drawing.Size(583, 70)
        Me._Label3_65.TabIndex = 96
        Me._Label3_65.Text = " Frais de gestion (FG)"
        Me._Label3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(0, 39)
        Me._Label3_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(839, 137)
        Me._Label3_1.TabIndex = 98
        Me._Label3_1.Text = "            IFER 1519 H"
        Me.mbtpsrp3.AcceptsReturn = True
        Me.mbtpsrp3.BackColor = System.Drawing.SystemColors.Window
        Me.mbtpsrp3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mbtpsrp3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mbtpsrp3.Location = New System.Drawing.Point(875, 847)
        Me.mbtpsrp3.Margin = New System.Windows.Forms.Padding(4)
        Me.mbtpsrp3.MaxLength = 0
        Me.mbtpsrp3.Name = "mbtpsrp3"
        Me.mbtpsrp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mbtpsrp3.Size = New System.Drawing.Size(120, 22)
        Me.mbtpsrp3.TabIndex = 226
        Me.mbtpsrp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mbtpsrp3.Visible = False
        Me.mntpsrp3.AcceptsReturn = True
        Me.mntpsrp3.BackColor = System.Drawing.SystemColors.Window
        Me.mntpsrp3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpsrp3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpsrp3.Location = New System.Drawing.Point(1099, 842)
        Me.mntpsrp3.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpsrp3.MaxLength = 0
        Me.mntpsrp3.Name = "mntpsrp3"
        Me.mntpsrp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpsrp3.Size = New System.Drawing.Size(99, 22)
        Me.mntpsrp3.TabIndex = 225
        Me.mntpsrp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpsrp3.Visible = False
        Me.mntpr3.AcceptsReturn = True
        Me.mntpr3.BackColor = System.Drawing.SystemColors.Window
        Me.mntpr3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpr3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpr3.Location = New System.Drawing.Point(1579, 847)
        Me.mntpr3.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpr3.MaxLength = 0
        Me.mntpr3.Name = "mntpr3"
        Me.mntpr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpr3.Size = New System.Drawing.Size(99, 22)
        Me.mntpr3.TabIndex = 83
        Me.mntpr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpr3.Visible = False
        Me.mntpr4.AcceptsReturn = True
        Me.mntpr4.BackColor = System.Drawing.SystemColors.Window
        Me.mntpr4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpr4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpr4.Location = New System.Drawing.Point(1579, 871)
        Me.mntpr4.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpr4.MaxLength = 0
        Me.mntpr4.Name = "mntpr4"
        Me.mntpr4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpr4.Size = New System.Drawing.Size(99, 22)
        Me.mntpr4.TabIndex = 82
        Me.mntpr4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpr4.Visible = False
        Me.nbtpr3.AcceptsReturn = True
        Me.nbtpr3.BackColor = System.Drawing.SystemColors.Window
        Me.nbtpr3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbtpr3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbtpr3.Location = New System.Drawing.Point(1269, 847)
        Me.nbtpr3.Margin = New System.Windows.Forms.Padding(4)
        Me.nbtpr3.MaxLength = 0
        Me.nbtpr3.Name = "nbtpr3"
        Me.nbtpr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbtpr3.Size = New System.Drawing.Size(120, 22)
        Me.nbtpr3.TabIndex = 81
        Me.nbtpr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nbtpr3.Visible = False
        Me.bn10acp4.AcceptsReturn = True
        Me.bn10acp4.BackColor = System.Drawing.SystemColors.Window
        Me.bn10acp4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10acp4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10acp4.Location = New System.Drawing.Point(160, 916)
        Me.bn10acp4.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10acp4.MaxLength = 0
        Me.bn10acp4.Name = "bn10acp4"
        Me.bn10acp4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10acp4.Size = New System.Drawing.Size(120, 22)
        Me.bn10acp4.TabIndex = 75
        Me.bn10acp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpmr.AcceptsReturn = True
        Me.mntpmr.BackColor = System.Drawing.SystemColors.Window
        Me.mntpmr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpmr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpmr.Location = New System.Drawing.Point(437, 857)
        Me.mntpmr.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpmr.MaxLength = 0
        Me.mntpmr.Name = "mntpmr"
        Me.mntpmr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpmr.Size = New System.Drawing.Size(99, 22)
        Me.mntpmr.TabIndex = 71
        Me.mntpmr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nbtpsn.AcceptsReturn = True
        Me.nbtpsn.BackColor = System.Drawing.SystemColors.Window
        Me.nbtpsn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbtpsn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbtpsn.Location = New System.Drawing.Point(800, 896)
        Me.nbtpsn.Margin = New System.Windows.Forms.Padding(4)
        Me.nbtpsn.MaxLength = 0
        Me.nbtpsn.Name = "nbtpsn"
        Me.nbtpsn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbtpsn.Size = New System.Drawing.Size(120, 22)
        Me.nbtpsn.TabIndex = 70
        Me.nbtpsn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bn10ab.AcceptsReturn = True
        Me.bn10ab.BackColor = System.Drawing.SystemColors.Window
        Me.bn10ab.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10ab.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10ab.Location = New System.Drawing.Point(309, 916)
        Me.bn10ab.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10ab.MaxLength = 0
        Me.bn10ab.Name = "bn10ab"
        Me.bn10ab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10ab.Size = New System.Drawing.Size(120, 22)
        Me.bn10ab.TabIndex = 69
        Me.bn10ab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bn10aap2.AcceptsReturn = True
        Me.bn10aap2.BackColor = System.Drawing.SystemColors.Window
        Me.bn10aap2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10aap2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10aap2.Location = New System.Drawing.Point(437, 916)
        Me.bn10aap2.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10aap2.MaxLength = 0
        Me.bn10aap2.Name = "bn10aap2"
        Me.bn10aap2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10aap2.Size = New System.Drawing.Size(120, 22)
        Me.bn10aap2.TabIndex = 68
        Me.bn10aap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bn10aap3.AcceptsReturn = True
        Me.bn10aap3.BackColor = System.Drawing.SystemColors.Window
        Me.bn10aap3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10aap3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10aap3.Location = New System.Drawing.Point(437, 886)
        Me.bn10aap3.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10aap3.MaxLength = 0
        Me.bn10aap3.Name = "bn10aap3"
        Me.bn10aap3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10aap3.Size = New System.Drawing.Size(120, 22)
        Me.bn10aap3.TabIndex = 67
        Me.bn10aap3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bn10aep4.AcceptsReturn = True
        Me.bn10aep4.BackColor = System.Drawing.SystemColors.Window
        Me.bn10aep4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10aep4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10aep4.Location = New System.Drawing.Point(309, 857)
        Me.bn10aep4.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10aep4.MaxLength = 0
        Me.bn10aep4.Name = "bn10aep4"
        Me.bn10aep4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10aep4.Size = New System.Drawing.Size(120, 22)
        Me.bn10aep4.TabIndex = 66
        Me.bn10aep4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpva.AcceptsReturn = True
        Me.mntpva.BackColor = System.Drawing.SystemColors.Window
        Me.mntpva.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpva.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpva.Location = New System.Drawing.Point(856, 817)
        Me.mntpva.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpva.MaxLength = 0
        Me.mntpva.Name = "mntpva"
        Me.mntpva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpva.Size = New System.Drawing.Size(99, 22)
        Me.mntpva.TabIndex = 8
        Me.mntpva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bn10b.AcceptsReturn = True
        Me.bn10b.BackColor = System.Drawing.SystemColors.Window
        Me.bn10b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10b.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10b.Location = New System.Drawing.Point(437, 768)
        Me.bn10b.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10b.MaxLength = 0
        Me.bn10b.Name = "bn10b"
        Me.bn10b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10b.Size = New System.Drawing.Size(120, 22)
        Me.bn10b.TabIndex = 7
        Me.bn10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.bn10a.AcceptsReturn = True
        Me.bn10a.BackColor = System.Drawing.SystemColors.Window
        Me.bn10a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bn10a.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bn10a.Location = New System.Drawing.Point(309, 768)
        Me.bn10a.Margin = New System.Windows.Forms.Padding(4)
        Me.bn10a.MaxLength = 0
        Me.bn10a.Name = "bn10a"
        Me.bn10a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bn10a.Size = New System.Drawing.Size(120, 22)
        Me.bn10a.TabIndex = 6
        Me.bn10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mbbsav.AcceptsReturn = True
        Me.mbbsav.BackColor = System.Drawing.SystemColors.Window
        Me.mbbsav.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mbbsav.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mbbsav.Location = New System.Drawing.Point(43, 768)
        Me.mbbsav.Margin = New System.Windows.Forms.Padding(4)
        Me.mbbsav.MaxLength = 0
        Me.mbbsav.Name = "mbbsav"
        Me.mbbsav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mbbsav.Size = New System.Drawing.Size(120, 22)
        Me.mbbsav.TabIndex = 5
        Me.mbbsav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpisomme.AcceptsReturn = True
        Me.mntpisomme.BackColor = System.Drawing.SystemColors.Window
        Me.mntpisomme.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpisomme.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpisomme.Location = New System.Drawing.Point(864, 768)
        Me.mntpisomme.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpisomme.MaxLength = 0
        Me.mntpisomme.Name = "mntpisomme"
        Me.mntpisomme.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpisomme.Size = New System.Drawing.Size(120, 22)
        Me.mntpisomme.TabIndex = 4
        Me.mntpisomme.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.tbInfo.Controls.Add(Me.TabIFERHtotal)
        Me.tbInfo.Controls.Add(Me.TabIFERHdroitcommun)
        Me.tbInfo.Controls.Add(Me.TabIFERHtotalzb)
        Me.tbInfo.Location = New System.Drawing.Point(0, 20)
        Me.tbInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.tbInfo.Name = "tbInfo"
        Me.tbInfo.SelectedIndex = 0
        Me.tbInfo.Size = New System.Drawing.Size(845, 28)
        Me.tbInfo.TabIndex = 3
        Me.TabIFERHtotal.Location = New System.Drawing.Point(4, 25)
        Me.TabIFERHtotal.Name = "TabIFERHtotal"
        Me.TabIFERHtotal.Size = New System.Drawing.Size(837, 0)
        Me.TabIFERHtotal.TabIndex = 0
        Me.TabIFERHtotal.Text = "Total IFER 1519 H"
        Me.TabIFERHtotal.UseVisualStyleBackColor = True
        Me.TabIFERHdroitcommun.Location = New System.Drawing.Point(4, 25)
        Me.TabIFERHdroitcommun.Name = "TabIFERHdroitcommun"
        Me.TabIFERHdroitcommun.Size = New System.Drawing.Size(837, 0)
        Me.TabIFERHdroitcommun.TabIndex = 1
        Me.TabIFERHdroitcommun.Text = "IFER 1519 H droit commun"
        Me.TabIFERHdroitcommun.UseVisualStyleBackColor = True
        Me.TabIFERHtotalzb.Location = New System.Drawing.Point(4, 25)
        Me.TabIFERHtotalzb.Name = "TabIFERHtotalzb"
        Me.TabIFERHtotalzb.Size = New System.Drawing.Size(837, 0)
        Me.TabIFERHtotalzb.TabIndex = 2
        Me.TabIFERHtotalzb.Text = "IFER 1519 H zone blanche"
        Me.TabIFERHtotalzb.UseVisualStyleBackColor = True
        Me.lib_mntpva.AcceptsReturn = True
        Me.lib_mntpva.BackColor = System.Drawing.SystemColors.Window
        Me.lib_mntpva.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lib_mntpva.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lib_mntpva.Location = New System.Drawing.Point(768, 798)
        Me.lib_mntpva.Margin = New System.Windows.Forms.Padding(4)
        Me.lib_mntpva.MaxLength = 0
        Me.lib_mntpva.Name = "lib_mntpva"
        Me.lib_mntpva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lib_mntpva.Size = New System.Drawing.Size(291, 22)
        Me.lib_mntpva.TabIndex = 1
        Me.lib_mntpva.Text = "ex mntpva ne pas supprimer pour le moment"
        Me.lib_mntpva.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lib_mntpva.Visible = False
        Me.lbl_mntpsrp3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mntpsrp3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_mntpsrp3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_mntpsrp3.Location = New System.Drawing.Point(939, 839)
        Me.lbl_mntpsrp3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_mntpsrp3.Name = "lbl_mntpsrp3"
        Me.lbl_mntpsrp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_mntpsrp3.Size = New System.Drawing.Size(168, 23)
        Me.lbl_mntpsrp3.TabIndex = 228
        Me.lbl_mntpsrp3.Text = "4%"
        Me.lbl_mntpsrp3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl_mntpsrp3.Visible = False
        Me.lbl_mbtpsrp3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_mbtpsrp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_mbtpsrp3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_mbtpsrp3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_mbtpsrp3.Location = New System.Drawing.Point(608, 837)
        Me.lbl_mbtpsrp3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_mbtpsrp3.Name = "lbl_mbtpsrp3"
        Me.lbl_mbtpsrp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_mbtpsrp3.Size = New System.Drawing.Size(605, 38)
        Me.lbl_mbtpsrp3.TabIndex = 227
        Me.lbl_mbtpsrp3.Text = " Contribution additionnelle 1519 H"
        Me.lbl_mbtpsrp3.Visible = False
        Me._Label3_160.BackColor = System.Drawing.Color.Transparent
        Me._Label3_160.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_160.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_160, CType(160, Short))
        Me._Label3_160.Location = New System.Drawing.Point(1141, 871)
        Me._Label3_160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_160.Name = "_Label3_160"
        Me._Label3_160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_160.Size = New System.Drawing.Size(392, 25)
        Me._Label3_160.TabIndex = 87
        Me._Label3_160.Text = " Cartes d'abonnés"
        Me._Label3_160.Visible = False
        Me._Label3_159.BackColor = System.Drawing.Color.Transparent
        Me._Label3_159.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_159.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_159, CType(159, Short))
        Me._Label3_159.Location = New System.Drawing.Point(1141, 847)
        Me._Label3_159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_159.Name = "_Label3_159"
        Me._Label3_159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_159.Size = New System.Drawing.Size(392, 25)
        Me._Label3_159.TabIndex = 86
        Me._Label3_159.Text = " Unités de raccordement"
        Me._Label3_159.Visible = False
        Me._Label3_157.AutoSize = True
        Me._Label3_157.BackColor = System.Drawing.Color.Transparent
        Me._Label3_157.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_157, CType(157, Short))
        Me._Label3_157.Location = New System.Drawing.Point(1451, 871)
        Me._Label3_157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_157.Name = "_Label3_157"
        Me._Label3_157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_157.Size = New System.Drawing.Size(56, 17)
        Me._Label3_157.TabIndex = 85
        Me._Label3_157.Text = "18,28 €"
        Me._Label3_157.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label3_157.Visible = False
        Me._Label3_156.AutoSize = True
        Me._Label3_156.BackColor = System.Drawing.Color.Transparent
        Me._Label3_156.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_156, CType(156, Short))
        Me._Label3_156.Location = New System.Drawing.Point(1451, 847)
        Me._Label3_156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_156.Name = "_Label3_156"
        Me._Label3_156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_156.Size = New System.Drawing.Size(56, 17)
        Me._Label3_156.TabIndex = 84
        Me._Label3_156.Text = "1 675 €"
        Me._Label3_156.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label3_156.Visible = False
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(0, 0)
        Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(849, 20)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "COTISATIONS"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1789, 1024)
        Me.Controls.Add(Me.mbtpsrp3)
        Me.Controls.Add(Me.mntpsrp3)
        Me.Controls.Add(Me.mntpr3)
        Me.Controls.Add(Me.mntpr4)
        Me.Controls.Add(Me.nbtpr3)
        Me.Controls.Add(Me.nbtpr4)
        Me.Controls.Add(Me.bn10acp4)
        Me.Controls.Add(Me.mntpmr)
        Me.Controls.Add(Me.nbtpsn)
        Me.Controls.Add(Me.bn10ab)
        Me.Controls.Add(Me.bn10aap2)
        Me.Controls.Add(Me.bn10aap3)
        Me.Controls.Add(Me.bn10aep4)
        Me.Controls.Add(Me.mntpva)
        Me.Controls.Add(Me.bn10b)
        Me.Controls.Add(Me.bn10a)
        Me.Controls.Add(Me.mbbsav)
        Me.Controls.Add(Me.mntpisomme)
        Me.Controls.Add(Me.tbInfo)
        Me.Controls.Add(Me.lib_mntpva)
        Me.Controls.Add(Me.lbl_mntpsrp3)
        Me.Controls.Add(Me.lbl_mbtpsrp3)
        Me.Controls.Add(Me._Label3_160)
        Me.Controls.Add(Me._Label3_159)
        Me.Controls.Add(Me._Label3_157)
        Me.Controls.Add(Me._Label3_156)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.frmIFERHzb)
        Me.Controls.Add(Me.frmIFERH)
        Me.Controls.Add(Me.frmIFERtotal)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmCotisIFERH"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.frmIFERHzb.ResumeLayout(False)
        Me.frmIFERHzb.PerformLayout()
        Me.frmIFERH.ResumeLayout(False)
        Me.frmIFERH.PerformLayout()
        Me.frmIFERtotal.ResumeLayout(False)
        Me.frmIFERtotal.PerformLayout()
        Me.tbInfo.ResumeLayout(False)
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_droitcommun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_droitcommun_lignes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tarif_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
