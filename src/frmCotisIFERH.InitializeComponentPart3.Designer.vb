Partial Class frmCotisIFERH
    Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        _tarif_h_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        _tarif_h_33.Size = New System.Drawing.Size(102, 17)
        _tarif_h_33.TabIndex = 222
        _tarif_h_33.Text = "41,43 €/station"
        _tarif_h_33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _tarif_h_33.Visible = False
        frmIFERH.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        frmIFERH.Controls.Add(Label32)
        frmIFERH.Controls.Add(Label31)
        frmIFERH.Controls.Add(Label30)
        frmIFERH.Controls.Add(Label29)
        frmIFERH.Controls.Add(Label28)
        frmIFERH.Controls.Add(Label27)
        frmIFERH.Controls.Add(Label26)
        frmIFERH.Controls.Add(Label25)
        frmIFERH.Controls.Add(Label8)
        frmIFERH.Controls.Add(Label6)
        frmIFERH.Controls.Add(Label5)
        frmIFERH.Controls.Add(Label2)
        frmIFERH.Controls.Add(mntpsj24)
        frmIFERH.Controls.Add(mntpsj23)
        frmIFERH.Controls.Add(mntpsj22)
        frmIFERH.Controls.Add(mntpsj21_)
        frmIFERH.Controls.Add(mntpsj20_)
        frmIFERH.Controls.Add(mntpsj19_)
        frmIFERH.Controls.Add(mntpsj12)
        frmIFERH.Controls.Add(mntpsj11)
        frmIFERH.Controls.Add(mntpsj10)
        frmIFERH.Controls.Add(mntpsj18)
        frmIFERH.Controls.Add(mntpsj17)
        frmIFERH.Controls.Add(mntpsj16)
        frmIFERH.Controls.Add(mntpsj6_)
        frmIFERH.Controls.Add(mntpsj5_)
        frmIFERH.Controls.Add(mntpsj4_)
        frmIFERH.Controls.Add(mntpsj3)
        frmIFERH.Controls.Add(mntpsj2)
        frmIFERH.Controls.Add(mntpsj1)
        frmIFERH.Controls.Add(qutpsr24)
        frmIFERH.Controls.Add(qutpsr23)
        frmIFERH.Controls.Add(qutpsr22)
        frmIFERH.Controls.Add(qutpsr21_)
        frmIFERH.Controls.Add(qutpsr20_)
        frmIFERH.Controls.Add(qutpsr19_)
        frmIFERH.Controls.Add(qutpsr12)
        frmIFERH.Controls.Add(qutpsr11)
        frmIFERH.Controls.Add(qutpsr10)
        frmIFERH.Controls.Add(qutpsr18)
        frmIFERH.Controls.Add(qutpsr17)
        frmIFERH.Controls.Add(qutpsr16)
        frmIFERH.Controls.Add(qutpsr6_)
        frmIFERH.Controls.Add(qutpsr5_)
        frmIFERH.Controls.Add(qutpsr4_)
        frmIFERH.Controls.Add(qutpsr3)
        frmIFERH.Controls.Add(qutpsr2)
        frmIFERH.Controls.Add(qutpsr1)
        frmIFERH.Controls.Add(qurpsr24)
        frmIFERH.Controls.Add(qurpsr23)
        frmIFERH.Controls.Add(qurpsr22)
        frmIFERH.Controls.Add(qurpsr21_)
        frmIFERH.Controls.Add(qurpsr20_)
        frmIFERH.Controls.Add(qurpsr19_)
        frmIFERH.Controls.Add(qurpsr12)
        frmIFERH.Controls.Add(qurpsr11)
        frmIFERH.Controls.Add(qurpsr10)
        frmIFERH.Controls.Add(qurpsr18)
        frmIFERH.Controls.Add(qurpsr17)
        frmIFERH.Controls.Add(qurpsr16)
        frmIFERH.Controls.Add(qurpsr6_)
        frmIFERH.Controls.Add(qurpsr5_)
        frmIFERH.Controls.Add(qurpsr4_)
        frmIFERH.Controls.Add(qurpsr3)
        frmIFERH.Controls.Add(qurpsr2)
        frmIFERH.Controls.Add(qurpsr1)
        frmIFERH.Controls.Add(_Label4_3)
        frmIFERH.Controls.Add(_tarif_h_29)
        frmIFERH.Controls.Add(_lbl_droitcommun_11)
        frmIFERH.Controls.Add(_lbl_droitcommun_10)
        frmIFERH.Controls.Add(_lbl_droitcommun_lignes_11)
        frmIFERH.Controls.Add(_lbl_droitcommun_lignes_10)
        frmIFERH.Controls.Add(_lbl_droitcommun_lignes_2)
        frmIFERH.Controls.Add(_lbl_droitcommun_lignes_0)
        frmIFERH.Controls.Add(_tarif_h_11)
        frmIFERH.Controls.Add(_tarif_h_10)
        frmIFERH.Controls.Add(_lbl_droitcommun_2)
        frmIFERH.Controls.Add(_tarif_h_2)
        frmIFERH.Controls.Add(_tarif_h_6)
        frmIFERH.Controls.Add(_lbl_droitcommun_0)
        frmIFERH.Controls.Add(_Label3_26)
        frmIFERH.Controls.Add(_Label3_24)
        frmIFERH.Controls.Add(_Label3_22)
        frmIFERH.Controls.Add(_Label3_25)
        frmIFERH.Controls.Add(_tarif_h_0)
        frmIFERH.Controls.Add(_tarif_h_3)
        frmIFERH.Controls.Add(_tarif_h_30)
        frmIFERH.Controls.Add(_Label3_23)
        frmIFERH.Controls.Add(_lbl_droitcommun_lignes_1)
        frmIFERH.Controls.Add(_tarif_h_8)
        frmIFERH.Controls.Add(_lbl_droitcommun_1)
        frmIFERH.Controls.Add(_tarif_h_1)
        frmIFERH.Controls.Add(_tarif_h_14)
        frmIFERH.Controls.Add(_lbl_droitcommun_lignes_3)
        frmIFERH.Controls.Add(_lbl_droitcommun_3)
        frmIFERH.Controls.Add(_tarif_h_15)
        frmIFERH.Controls.Add(ShapeContainer2)
        frmIFERH.Cursor = System.Windows.Forms.Cursors.Default
        frmIFERH.ForeColor = System.Drawing.SystemColors.ControlText
        frmIFERH.Location = New System.Drawing.Point(0, 49)
        frmIFERH.Margin = New System.Windows.Forms.Padding(4)
        frmIFERH.Name = "frmIFERH"
        frmIFERH.RightToLeft = System.Windows.Forms.RightToLeft.No
        frmIFERH.Size = New System.Drawing.Size(1036, 641)
        frmIFERH.TabIndex = 9
        frmIFERH.Text = "Frame1"
        Label32.BackColor = System.Drawing.Color.Transparent
        Label32.Cursor = System.Windows.Forms.Cursors.Default
        Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Label32.Location = New System.Drawing.Point(213, 356)
        Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label32.Size = New System.Drawing.Size(68, 18)
        Label32.TabIndex = 233
        Label32.Text = "(ligne 3)"
        Label31.BackColor = System.Drawing.Color.Transparent
        Label31.Cursor = System.Windows.Forms.Cursors.Default
        Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Label31.Location = New System.Drawing.Point(213, 334)
        Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label31.Size = New System.Drawing.Size(68, 18)
        Label31.TabIndex = 232
        Label31.Text = "(ligne 2)"
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Cursor = System.Windows.Forms.Cursors.Default
        Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Label30.Location = New System.Drawing.Point(213, 236)
        Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label30.Size = New System.Drawing.Size(68, 18)
        Label30.TabIndex = 231
        Label30.Text = "(ligne 3)"
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Cursor = System.Windows.Forms.Cursors.Default
        Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Label29.Location = New System.Drawing.Point(213, 216)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label29.Size = New System.Drawing.Size(68, 18)
        Label29.TabIndex = 230
        Label29.Text = "(ligne 2)"
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Cursor = System.Windows.Forms.Cursors.Default
        Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Label28.Location = New System.Drawing.Point(212, 175)
        Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label28.Size = New System.Drawing.Size(68, 18)
        Label28.TabIndex = 229
        Label28.Text = "(ligne 3)"
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Cursor = System.Windows.Forms.Cursors.Default
        Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Label27.Location = New System.Drawing.Point(213, 156)
        Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label27.Size = New System.Drawing.Size(68, 18)
        Label27.TabIndex = 228
        Label27.Text = "(ligne 2)"
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Cursor = System.Windows.Forms.Cursors.Default
        Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Label26.Location = New System.Drawing.Point(212, 60)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label26.Size = New System.Drawing.Size(68, 18)
        Label26.TabIndex = 227
        Label26.Text = "(ligne 3)"
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Cursor = System.Windows.Forms.Cursors.Default
        Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Label25.Location = New System.Drawing.Point(213, 40)
        Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label25.Size = New System.Drawing.Size(68, 18)
        Label25.TabIndex = 226
        Label25.Text = "(ligne 2)"
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Label8.Location = New System.Drawing.Point(647, 338)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(13, 17)
        Label8.TabIndex = 225
        Label8.Text = """"
        Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Cursor = System.Windows.Forms.Cursors.Default
        Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.Location = New System.Drawing.Point(647, 218)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(13, 17)
        Label6.TabIndex = 224
        Label6.Text = """"
        Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Cursor = System.Windows.Forms.Cursors.Default
        Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Label5.Location = New System.Drawing.Point(647, 160)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(13, 17)
        Label5.TabIndex = 223
        Label5.Text = """"
        Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Label2.Location = New System.Drawing.Point(647, 63)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(13, 17)
        Label2.TabIndex = 222
        Label2.Text = """"
        Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        mntpsj24.AcceptsReturn = True
        mntpsj24.BackColor = System.Drawing.SystemColors.Window
        mntpsj24.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj24.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj24.Location = New System.Drawing.Point(725, 354)
        mntpsj24.Margin = New System.Windows.Forms.Padding(4)
        mntpsj24.MaxLength = 0
        mntpsj24.Name = "mntpsj24"
        mntpsj24.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj24.Size = New System.Drawing.Size(99, 22)
        mntpsj24.TabIndex = 132
        mntpsj24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj23.AcceptsReturn = True
        mntpsj23.BackColor = System.Drawing.SystemColors.Window
        mntpsj23.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj23.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj23.Location = New System.Drawing.Point(725, 335)
        mntpsj23.Margin = New System.Windows.Forms.Padding(4)
        mntpsj23.MaxLength = 0
        mntpsj23.Name = "mntpsj23"
        mntpsj23.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj23.Size = New System.Drawing.Size(99, 22)
        mntpsj23.TabIndex = 135
        mntpsj23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj22.AcceptsReturn = True
        mntpsj22.BackColor = System.Drawing.SystemColors.Window
        mntpsj22.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj22.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj22.Location = New System.Drawing.Point(725, 315)
        mntpsj22.Margin = New System.Windows.Forms.Padding(4)
        mntpsj22.MaxLength = 0
        mntpsj22.Name = "mntpsj22"
        mntpsj22.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj22.Size = New System.Drawing.Size(99, 22)
        mntpsj22.TabIndex = 138
        mntpsj22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj21_.AcceptsReturn = True
        mntpsj21_.BackColor = System.Drawing.SystemColors.Window
        mntpsj21_.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj21_.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj21_.Location = New System.Drawing.Point(725, 293)
        mntpsj21_.Margin = New System.Windows.Forms.Padding(4)
        mntpsj21_.MaxLength = 0
        mntpsj21_.Name = "mntpsj21_"
        mntpsj21_.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj21_.Size = New System.Drawing.Size(99, 22)
        mntpsj21_.TabIndex = 63
        mntpsj21_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj20_.AcceptsReturn = True
        mntpsj20_.BackColor = System.Drawing.SystemColors.Window
        mntpsj20_.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj20_.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj20_.Location = New System.Drawing.Point(725, 273)
        mntpsj20_.Margin = New System.Windows.Forms.Padding(4)
        mntpsj20_.MaxLength = 0
        mntpsj20_.Name = "mntpsj20_"
        mntpsj20_.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj20_.Size = New System.Drawing.Size(99, 22)
        mntpsj20_.TabIndex = 59
        mntpsj20_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj19_.AcceptsReturn = True
        mntpsj19_.BackColor = System.Drawing.SystemColors.Window
        mntpsj19_.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj19_.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj19_.Location = New System.Drawing.Point(725, 254)
        mntpsj19_.Margin = New System.Windows.Forms.Padding(4)
        mntpsj19_.MaxLength = 0
        mntpsj19_.Name = "mntpsj19_"
        mntpsj19_.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj19_.Size = New System.Drawing.Size(99, 22)
        mntpsj19_.TabIndex = 54
        mntpsj19_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj12.AcceptsReturn = True
        mntpsj12.BackColor = System.Drawing.SystemColors.Window
        mntpsj12.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj12.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj12.Location = New System.Drawing.Point(725, 234)
        mntpsj12.Margin = New System.Windows.Forms.Padding(4)
        mntpsj12.MaxLength = 0
        mntpsj12.Name = "mntpsj12"
        mntpsj12.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj12.Size = New System.Drawing.Size(99, 22)
        mntpsj12.TabIndex = 50
        mntpsj12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj11.AcceptsReturn = True
        mntpsj11.BackColor = System.Drawing.SystemColors.Window
        mntpsj11.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj11.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj11.Location = New System.Drawing.Point(725, 214)
        mntpsj11.Margin = New System.Windows.Forms.Padding(4)
        mntpsj11.MaxLength = 0
        mntpsj11.Name = "mntpsj11"
        mntpsj11.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj11.Size = New System.Drawing.Size(99, 22)
        mntpsj11.TabIndex = 47
        mntpsj11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj10.AcceptsReturn = True
        mntpsj10.BackColor = System.Drawing.SystemColors.Window
        mntpsj10.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj10.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj10.Location = New System.Drawing.Point(725, 194)
        mntpsj10.Margin = New System.Windows.Forms.Padding(4)
        mntpsj10.MaxLength = 0
        mntpsj10.Name = "mntpsj10"
        mntpsj10.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj10.Size = New System.Drawing.Size(99, 22)
        mntpsj10.TabIndex = 42
        mntpsj10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj18.AcceptsReturn = True
        mntpsj18.BackColor = System.Drawing.SystemColors.Window
        mntpsj18.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj18.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj18.Location = New System.Drawing.Point(725, 175)
        mntpsj18.Margin = New System.Windows.Forms.Padding(4)
        mntpsj18.MaxLength = 0
        mntpsj18.Name = "mntpsj18"
        mntpsj18.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj18.Size = New System.Drawing.Size(99, 22)
        mntpsj18.TabIndex = 100
        mntpsj18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj17.AcceptsReturn = True
        mntpsj17.BackColor = System.Drawing.SystemColors.Window
        mntpsj17.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj17.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj17.Location = New System.Drawing.Point(725, 155)
        mntpsj17.Margin = New System.Windows.Forms.Padding(4)
        mntpsj17.MaxLength = 0
        mntpsj17.Name = "mntpsj17"
        mntpsj17.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj17.Size = New System.Drawing.Size(99, 22)
        mntpsj17.TabIndex = 103
        mntpsj17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj16.AcceptsReturn = True
        mntpsj16.BackColor = System.Drawing.SystemColors.Window
        mntpsj16.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj16.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj16.Location = New System.Drawing.Point(725, 135)
        mntpsj16.Margin = New System.Windows.Forms.Padding(4)
        mntpsj16.MaxLength = 0
        mntpsj16.Name = "mntpsj16"
        mntpsj16.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj16.Size = New System.Drawing.Size(99, 22)
        mntpsj16.TabIndex = 106
        mntpsj16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj6_.AcceptsReturn = True
        mntpsj6_.BackColor = System.Drawing.SystemColors.Window
        mntpsj6_.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj6_.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj6_.Location = New System.Drawing.Point(725, 116)
        mntpsj6_.Margin = New System.Windows.Forms.Padding(4)
        mntpsj6_.MaxLength = 0
        mntpsj6_.Name = "mntpsj6_"
        mntpsj6_.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj6_.Size = New System.Drawing.Size(99, 22)
        mntpsj6_.TabIndex = 38
        mntpsj6_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj5_.AcceptsReturn = True
        mntpsj5_.BackColor = System.Drawing.SystemColors.Window
        mntpsj5_.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj5_.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj5_.Location = New System.Drawing.Point(725, 96)
        mntpsj5_.Margin = New System.Windows.Forms.Padding(4)
        mntpsj5_.MaxLength = 0
        mntpsj5_.Name = "mntpsj5_"
        mntpsj5_.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj5_.Size = New System.Drawing.Size(99, 22)
        mntpsj5_.TabIndex = 35
        mntpsj5_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj4_.AcceptsReturn = True
        mntpsj4_.BackColor = System.Drawing.SystemColors.Window
        mntpsj4_.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj4_.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj4_.Location = New System.Drawing.Point(725, 76)
        mntpsj4_.Margin = New System.Windows.Forms.Padding(4)
        mntpsj4_.MaxLength = 0
        mntpsj4_.Name = "mntpsj4_"
        mntpsj4_.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj4_.Size = New System.Drawing.Size(99, 22)
        mntpsj4_.TabIndex = 30
        mntpsj4_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj3.AcceptsReturn = True
        mntpsj3.BackColor = System.Drawing.SystemColors.Window
        mntpsj3.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj3.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj3.Location = New System.Drawing.Point(725, 57)
        mntpsj3.Margin = New System.Windows.Forms.Padding(4)
        mntpsj3.MaxLength = 0
        mntpsj3.Name = "mntpsj3"
        mntpsj3.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj3.Size = New System.Drawing.Size(99, 22)
        mntpsj3.TabIndex = 26
        mntpsj3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj2.AcceptsReturn = True
        mntpsj2.BackColor = System.Drawing.SystemColors.Window
        mntpsj2.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj2.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj2.Location = New System.Drawing.Point(725, 37)
        mntpsj2.Margin = New System.Windows.Forms.Padding(4)
        mntpsj2.MaxLength = 0
        mntpsj2.Name = "mntpsj2"
        mntpsj2.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj2.Size = New System.Drawing.Size(99, 22)
        mntpsj2.TabIndex = 23
        mntpsj2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        mntpsj1.AcceptsReturn = True
        mntpsj1.BackColor = System.Drawing.SystemColors.Window
        mntpsj1.Cursor = System.Windows.Forms.Cursors.IBeam
        mntpsj1.ForeColor = System.Drawing.SystemColors.WindowText
        mntpsj1.Location = New System.Drawing.Point(725, 17)
        mntpsj1.Margin = New System.Windows.Forms.Padding(4)
        mntpsj1.MaxLength = 0
        mntpsj1.Name = "mntpsj1"
        mntpsj1.RightToLeft = System.Windows.Forms.RightToLeft.No
        mntpsj1.Size = New System.Drawing.Size(99, 22)
        mntpsj1.TabIndex = 18
        mntpsj1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr24.AcceptsReturn = True
        qutpsr24.BackColor = System.Drawing.SystemColors.Window
        qutpsr24.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr24.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr24.Location = New System.Drawing.Point(459, 354)
        qutpsr24.Margin = New System.Windows.Forms.Padding(4)
        qutpsr24.MaxLength = 0
        qutpsr24.Name = "qutpsr24"
        qutpsr24.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr24.Size = New System.Drawing.Size(120, 22)
        qutpsr24.TabIndex = 133
        qutpsr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr23.AcceptsReturn = True
        qutpsr23.BackColor = System.Drawing.SystemColors.Window
        qutpsr23.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr23.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr23.Location = New System.Drawing.Point(459, 335)
        qutpsr23.Margin = New System.Windows.Forms.Padding(4)
        qutpsr23.MaxLength = 0
        qutpsr23.Name = "qutpsr23"
        qutpsr23.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr23.Size = New System.Drawing.Size(120, 22)
        qutpsr23.TabIndex = 136
        qutpsr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr22.AcceptsReturn = True
        qutpsr22.BackColor = System.Drawing.SystemColors.Window
        qutpsr22.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr22.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr22.Location = New System.Drawing.Point(459, 315)
        qutpsr22.Margin = New System.Windows.Forms.Padding(4)
        qutpsr22.MaxLength = 0
        qutpsr22.Name = "qutpsr22"
        qutpsr22.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr22.Size = New System.Drawing.Size(120, 22)
        qutpsr22.TabIndex = 139
        qutpsr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr21_.AcceptsReturn = True
        qutpsr21_.BackColor = System.Drawing.SystemColors.Window
        qutpsr21_.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr21_.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr21_.Location = New System.Drawing.Point(459, 293)
        qutpsr21_.Margin = New System.Windows.Forms.Padding(4)
        qutpsr21_.MaxLength = 0
        qutpsr21_.Name = "qutpsr21_"
        qutpsr21_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr21_.Size = New System.Drawing.Size(120, 22)
        qutpsr21_.TabIndex = 64
        qutpsr21_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr20_.AcceptsReturn = True
        qutpsr20_.BackColor = System.Drawing.SystemColors.Window
        qutpsr20_.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr20_.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr20_.Location = New System.Drawing.Point(459, 273)
        qutpsr20_.Margin = New System.Windows.Forms.Padding(4)
        qutpsr20_.MaxLength = 0
        qutpsr20_.Name = "qutpsr20_"
        qutpsr20_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr20_.Size = New System.Drawing.Size(120, 22)
        qutpsr20_.TabIndex = 60
        qutpsr20_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr19_.AcceptsReturn = True
        qutpsr19_.BackColor = System.Drawing.SystemColors.Window
        qutpsr19_.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr19_.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr19_.Location = New System.Drawing.Point(459, 254)
        qutpsr19_.Margin = New System.Windows.Forms.Padding(4)
        qutpsr19_.MaxLength = 0
        qutpsr19_.Name = "qutpsr19_"
        qutpsr19_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr19_.Size = New System.Drawing.Size(120, 22)
        qutpsr19_.TabIndex = 55
        qutpsr19_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr12.AcceptsReturn = True
        qutpsr12.BackColor = System.Drawing.SystemColors.Window
        qutpsr12.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr12.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr12.Location = New System.Drawing.Point(459, 234)
        qutpsr12.Margin = New System.Windows.Forms.Padding(4)
        qutpsr12.MaxLength = 0
        qutpsr12.Name = "qutpsr12"
        qutpsr12.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr12.Size = New System.Drawing.Size(120, 22)
        qutpsr12.TabIndex = 51
        qutpsr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr11.AcceptsReturn = True
        qutpsr11.BackColor = System.Drawing.SystemColors.Window
        qutpsr11.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr11.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr11.Location = New System.Drawing.Point(459, 214)
        qutpsr11.Margin = New System.Windows.Forms.Padding(4)
        qutpsr11.MaxLength = 0
        qutpsr11.Name = "qutpsr11"
        qutpsr11.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr11.Size = New System.Drawing.Size(120, 22)
        qutpsr11.TabIndex = 48
        qutpsr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr10.AcceptsReturn = True
        qutpsr10.BackColor = System.Drawing.SystemColors.Window
        qutpsr10.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr10.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr10.Location = New System.Drawing.Point(459, 194)
        qutpsr10.Margin = New System.Windows.Forms.Padding(4)
        qutpsr10.MaxLength = 0
        qutpsr10.Name = "qutpsr10"
        qutpsr10.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr10.Size = New System.Drawing.Size(120, 22)
        qutpsr10.TabIndex = 43
        qutpsr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr18.AcceptsReturn = True
        qutpsr18.BackColor = System.Drawing.SystemColors.Window
        qutpsr18.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr18.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr18.Location = New System.Drawing.Point(459, 175)
        qutpsr18.Margin = New System.Windows.Forms.Padding(4)
        qutpsr18.MaxLength = 0
        qutpsr18.Name = "qutpsr18"
        qutpsr18.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr18.Size = New System.Drawing.Size(120, 22)
        qutpsr18.TabIndex = 101
        qutpsr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr17.AcceptsReturn = True
        qutpsr17.BackColor = System.Drawing.SystemColors.Window
        qutpsr17.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr17.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr17.Location = New System.Drawing.Point(459, 155)
        qutpsr17.Margin = New System.Windows.Forms.Padding(4)
        qutpsr17.MaxLength = 0
        qutpsr17.Name = "qutpsr17"
        qutpsr17.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr17.Size = New System.Drawing.Size(120, 22)
        qutpsr17.TabIndex = 104
        qutpsr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr16.AcceptsReturn = True
        qutpsr16.BackColor = System.Drawing.SystemColors.Window
        qutpsr16.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr16.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr16.Location = New System.Drawing.Point(459, 135)
        qutpsr16.Margin = New System.Windows.Forms.Padding(4)
        qutpsr16.MaxLength = 0
        qutpsr16.Name = "qutpsr16"
        qutpsr16.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr16.Size = New System.Drawing.Size(120, 22)
        qutpsr16.TabIndex = 107
        qutpsr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr6_.AcceptsReturn = True
        qutpsr6_.BackColor = System.Drawing.SystemColors.Window
        qutpsr6_.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr6_.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr6_.Location = New System.Drawing.Point(459, 116)
        qutpsr6_.Margin = New System.Windows.Forms.Padding(4)
        qutpsr6_.MaxLength = 0
        qutpsr6_.Name = "qutpsr6_"
        qutpsr6_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr6_.Size = New System.Drawing.Size(120, 22)
        qutpsr6_.TabIndex = 39
        qutpsr6_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr5_.AcceptsReturn = True
        qutpsr5_.BackColor = System.Drawing.SystemColors.Window
        qutpsr5_.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr5_.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr5_.Location = New System.Drawing.Point(459, 96)
        qutpsr5_.Margin = New System.Windows.Forms.Padding(4)
        qutpsr5_.MaxLength = 0
        qutpsr5_.Name = "qutpsr5_"
        qutpsr5_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr5_.Size = New System.Drawing.Size(120, 22)
        qutpsr5_.TabIndex = 36
        qutpsr5_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr4_.AcceptsReturn = True
        qutpsr4_.BackColor = System.Drawing.SystemColors.Window
        qutpsr4_.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr4_.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr4_.Location = New System.Drawing.Point(459, 76)
        qutpsr4_.Margin = New System.Windows.Forms.Padding(4)
        qutpsr4_.MaxLength = 0
        qutpsr4_.Name = "qutpsr4_"
        qutpsr4_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr4_.Size = New System.Drawing.Size(120, 22)
        qutpsr4_.TabIndex = 31
        qutpsr4_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr3.AcceptsReturn = True
        qutpsr3.BackColor = System.Drawing.SystemColors.Window
        qutpsr3.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr3.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr3.Location = New System.Drawing.Point(459, 57)
        qutpsr3.Margin = New System.Windows.Forms.Padding(4)
        qutpsr3.MaxLength = 0
        qutpsr3.Name = "qutpsr3"
        qutpsr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr3.Size = New System.Drawing.Size(120, 22)
        qutpsr3.TabIndex = 27
        qutpsr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr2.AcceptsReturn = True
        qutpsr2.BackColor = System.Drawing.SystemColors.Window
        qutpsr2.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr2.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr2.Location = New System.Drawing.Point(459, 37)
        qutpsr2.Margin = New System.Windows.Forms.Padding(4)
        qutpsr2.MaxLength = 0
        qutpsr2.Name = "qutpsr2"
        qutpsr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr2.Size = New System.Drawing.Size(120, 22)
        qutpsr2.TabIndex = 24
        qutpsr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qutpsr1.AcceptsReturn = True
        qutpsr1.BackColor = System.Drawing.SystemColors.Window
        qutpsr1.Cursor = System.Windows.Forms.Cursors.IBeam
        qutpsr1.ForeColor = System.Drawing.SystemColors.WindowText
        qutpsr1.Location = New System.Drawing.Point(459, 17)
        qutpsr1.Margin = New System.Windows.Forms.Padding(4)
        qutpsr1.MaxLength = 0
        qutpsr1.Name = "qutpsr1"
        qutpsr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        qutpsr1.Size = New System.Drawing.Size(120, 22)
        qutpsr1.TabIndex = 19
        qutpsr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr24.AcceptsReturn = True
        qurpsr24.BackColor = System.Drawing.SystemColors.Window
        qurpsr24.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr24.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr24.Location = New System.Drawing.Point(331, 354)
        qurpsr24.Margin = New System.Windows.Forms.Padding(4)
        qurpsr24.MaxLength = 0
        qurpsr24.Name = "qurpsr24"
        qurpsr24.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr24.Size = New System.Drawing.Size(99, 22)
        qurpsr24.TabIndex = 134
        qurpsr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr23.AcceptsReturn = True
        qurpsr23.BackColor = System.Drawing.SystemColors.Window
        qurpsr23.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr23.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr23.Location = New System.Drawing.Point(331, 335)
        qurpsr23.Margin = New System.Windows.Forms.Padding(4)
        qurpsr23.MaxLength = 0
        qurpsr23.Name = "qurpsr23"
        qurpsr23.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr23.Size = New System.Drawing.Size(99, 22)
        qurpsr23.TabIndex = 137
        qurpsr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr22.AcceptsReturn = True
        qurpsr22.BackColor = System.Drawing.SystemColors.Window
        qurpsr22.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr22.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr22.Location = New System.Drawing.Point(331, 315)
        qurpsr22.Margin = New System.Windows.Forms.Padding(4)
        qurpsr22.MaxLength = 0
        qurpsr22.Name = "qurpsr22"
        qurpsr22.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr22.Size = New System.Drawing.Size(99, 22)
        qurpsr22.TabIndex = 140
        qurpsr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr21_.AcceptsReturn = True
        qurpsr21_.BackColor = System.Drawing.SystemColors.Window
        qurpsr21_.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr21_.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr21_.Location = New System.Drawing.Point(331, 293)
        qurpsr21_.Margin = New System.Windows.Forms.Padding(4)
        qurpsr21_.MaxLength = 0
        qurpsr21_.Name = "qurpsr21_"
        qurpsr21_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr21_.Size = New System.Drawing.Size(99, 22)
        qurpsr21_.TabIndex = 65
        qurpsr21_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr20_.AcceptsReturn = True
        qurpsr20_.BackColor = System.Drawing.SystemColors.Window
        qurpsr20_.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr20_.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr20_.Location = New System.Drawing.Point(331, 273)
        qurpsr20_.Margin = New System.Windows.Forms.Padding(4)
        qurpsr20_.MaxLength = 0
        qurpsr20_.Name = "qurpsr20_"
        qurpsr20_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr20_.Size = New System.Drawing.Size(99, 22)
        qurpsr20_.TabIndex = 62
        qurpsr20_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr19_.AcceptsReturn = True
        qurpsr19_.BackColor = System.Drawing.SystemColors.Window
        qurpsr19_.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr19_.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr19_.Location = New System.Drawing.Point(331, 254)
        qurpsr19_.Margin = New System.Windows.Forms.Padding(4)
        qurpsr19_.MaxLength = 0
        qurpsr19_.Name = "qurpsr19_"
        qurpsr19_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr19_.Size = New System.Drawing.Size(99, 22)
        qurpsr19_.TabIndex = 57
        qurpsr19_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr12.AcceptsReturn = True
        qurpsr12.BackColor = System.Drawing.SystemColors.Window
        qurpsr12.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr12.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr12.Location = New System.Drawing.Point(331, 234)
        qurpsr12.Margin = New System.Windows.Forms.Padding(4)
        qurpsr12.MaxLength = 0
        qurpsr12.Name = "qurpsr12"
        qurpsr12.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr12.Size = New System.Drawing.Size(99, 22)
        qurpsr12.TabIndex = 53
        qurpsr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr11.AcceptsReturn = True
        qurpsr11.BackColor = System.Drawing.SystemColors.Window
        qurpsr11.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr11.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr11.Location = New System.Drawing.Point(331, 214)
        qurpsr11.Margin = New System.Windows.Forms.Padding(4)
        qurpsr11.MaxLength = 0
        qurpsr11.Name = "qurpsr11"
        qurpsr11.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr11.Size = New System.Drawing.Size(99, 22)
        qurpsr11.TabIndex = 49
        qurpsr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr10.AcceptsReturn = True
        qurpsr10.BackColor = System.Drawing.SystemColors.Window
        qurpsr10.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr10.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr10.Location = New System.Drawing.Point(331, 194)
        qurpsr10.Margin = New System.Windows.Forms.Padding(4)
        qurpsr10.MaxLength = 0
        qurpsr10.Name = "qurpsr10"
        qurpsr10.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr10.Size = New System.Drawing.Size(99, 22)
        qurpsr10.TabIndex = 45
        qurpsr10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr18.AcceptsReturn = True
        qurpsr18.BackColor = System.Drawing.SystemColors.Window
        qurpsr18.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr18.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr18.Location = New System.Drawing.Point(331, 175)
        qurpsr18.Margin = New System.Windows.Forms.Padding(4)
        qurpsr18.MaxLength = 0
        qurpsr18.Name = "qurpsr18"
        qurpsr18.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr18.Size = New System.Drawing.Size(99, 22)
        qurpsr18.TabIndex = 102
        qurpsr18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr17.AcceptsReturn = True
        qurpsr17.BackColor = System.Drawing.SystemColors.Window
        qurpsr17.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr17.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr17.Location = New System.Drawing.Point(331, 155)
        qurpsr17.Margin = New System.Windows.Forms.Padding(4)
        qurpsr17.MaxLength = 0
        qurpsr17.Name = "qurpsr17"
        qurpsr17.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr17.Size = New System.Drawing.Size(99, 22)
        qurpsr17.TabIndex = 105
        qurpsr17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr16.AcceptsReturn = True
        qurpsr16.BackColor = System.Drawing.SystemColors.Window
        qurpsr16.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr16.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr16.Location = New System.Drawing.Point(331, 135)
        qurpsr16.Margin = New System.Windows.Forms.Padding(4)
        qurpsr16.MaxLength = 0
        qurpsr16.Name = "qurpsr16"
        qurpsr16.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr16.Size = New System.Drawing.Size(99, 22)
        qurpsr16.TabIndex = 108
        qurpsr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr6_.AcceptsReturn = True
        qurpsr6_.BackColor = System.Drawing.SystemColors.Window
        qurpsr6_.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr6_.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr6_.Location = New System.Drawing.Point(331, 116)
        qurpsr6_.Margin = New System.Windows.Forms.Padding(4)
        qurpsr6_.MaxLength = 0
        qurpsr6_.Name = "qurpsr6_"
        qurpsr6_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr6_.Size = New System.Drawing.Size(99, 22)
        qurpsr6_.TabIndex = 41
        qurpsr6_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr5_.AcceptsReturn = True
        qurpsr5_.BackColor = System.Drawing.SystemColors.Window
        qurpsr5_.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr5_.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr5_.Location = New System.Drawing.Point(331, 96)
        qurpsr5_.Margin = New System.Windows.Forms.Padding(4)
        qurpsr5_.MaxLength = 0
        qurpsr5_.Name = "qurpsr5_"
        qurpsr5_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr5_.Size = New System.Drawing.Size(99, 22)
        qurpsr5_.TabIndex = 37
        qurpsr5_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr4_.AcceptsReturn = True
        qurpsr4_.BackColor = System.Drawing.SystemColors.Window
        qurpsr4_.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr4_.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr4_.Location = New System.Drawing.Point(331, 76)
        qurpsr4_.Margin = New System.Windows.Forms.Padding(4)
        qurpsr4_.MaxLength = 0
        qurpsr4_.Name = "qurpsr4_"
        qurpsr4_.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr4_.Size = New System.Drawing.Size(99, 22)
        qurpsr4_.TabIndex = 33
        qurpsr4_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr3.AcceptsReturn = True
        qurpsr3.BackColor = System.Drawing.SystemColors.Window
        qurpsr3.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr3.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr3.Location = New System.Drawing.Point(331, 57)
        qurpsr3.Margin = New System.Windows.Forms.Padding(4)
        qurpsr3.MaxLength = 0
        qurpsr3.Name = "qurpsr3"
        qurpsr3.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr3.Size = New System.Drawing.Size(99, 22)
        qurpsr3.TabIndex = 29
        qurpsr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr2.AcceptsReturn = True
        qurpsr2.BackColor = System.Drawing.SystemColors.Window
        qurpsr2.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr2.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr2.Location = New System.Drawing.Point(331, 37)
        qurpsr2.Margin = New System.Windows.Forms.Padding(4)
        qurpsr2.MaxLength = 0
        qurpsr2.Name = "qurpsr2"
        qurpsr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr2.Size = New System.Drawing.Size(99, 22)
        qurpsr2.TabIndex = 25
        qurpsr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        qurpsr1.AcceptsReturn = True
        qurpsr1.BackColor = System.Drawing.SystemColors.Window
        qurpsr1.Cursor = System.Windows.Forms.Cursors.IBeam
        qurpsr1.ForeColor = System.Drawing.SystemColors.WindowText
        qurpsr1.Location = New System.Drawing.Point(331, 17)
        qurpsr1.Margin = New System.Windows.Forms.Padding(4)
        qurpsr1.MaxLength = 0
        qurpsr1.Name = "qurpsr1"
        qurpsr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        qurpsr1.Size = New System.Drawing.Size(99, 22)
        qurpsr1.TabIndex = 21
        qurpsr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        _Label4_3.BackColor = System.Drawing.Color.Transparent
        _Label4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        _Label4_3.Cursor = System.Windows.Forms.Cursors.Default
        _Label4_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(_Label4_3, CType(3, Short))
        _Label4_3.Location = New System.Drawing.Point(843, 620)
        _Label4_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        _Label4_3.Name = "_Label4_3"
        _Label4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        _Label4_3.Size = New System.Drawing.Size(193, 20)
        _Label4_3.TabIndex = 12
        _Label4_3.Text = "H droit commun"
        _Label4_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        _Label4_3.Visible = False
        _tarif_h_29.AutoSize = True
        _tarif_h_29.BackColor = System.Drawing.Color.Transparent
        _tarif_h_29.Cursor = System.Windows.Forms.Cursors.Default
        _tarif_h_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tarif_h.SetIndex(_tarif_h_29, CType(29, Short))
        _tarif_h_29.Location = New System.Drawing.Point(647, 359)
        _tarif_h_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        _tarif_h_29.Name = "_tarif_h_29"
        _tarif_h_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        _tarif_h_29.Size = New System.Drawing.Size(13, 17)
        _tarif_h_29.TabIndex = 219
        _tarif_h_29.Text = """"
        _tarif_h_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        _lbl_droitcommun_11.BackColor = System.Drawing.Color.Transparent
        _lbl_droitcommun_11.Cursor = System.Windows.Forms.Cursors.Default
        _lbl_droitcommun_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun.SetIndex(_lbl_droitcommun_11, CType(11, Short))
        _lbl_droitcommun_11.Location = New System.Drawing.Point(11, 315)
        _lbl_droitcommun_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        _lbl_droitcommun_11.Name = "_lbl_droitcommun_11"
        _lbl_droitcommun_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lbl_droitcommun_11.Size = New System.Drawing.Size(193, 50)
        _lbl_droitcommun_11.TabIndex = 180
        _lbl_droitcommun_11.Text = "Quart de tarif droit commun réduit de 90%"
        _lbl_droitcommun_10.BackColor = System.Drawing.Color.Transparent
        _lbl_droitcommun_10.Cursor = System.Windows.Forms.Cursors.Default
        _lbl_droitcommun_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun.SetIndex(_lbl_droitcommun_10, CType(10, Short))
        _lbl_droitcommun_10.Location = New System.Drawing.Point(11, 197)
        _lbl_droitcommun_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        _lbl_droitcommun_10.Name = "_lbl_droitcommun_10"
        _lbl_droitcommun_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lbl_droitcommun_10.Size = New System.Drawing.Size(193, 50)
        _lbl_droitcommun_10.TabIndex = 179
        _lbl_droitcommun_10.Text = "Tarif droit commun réduit de 90%"
        _lbl_droitcommun_lignes_11.BackColor = System.Drawing.Color.Transparent
        _lbl_droitcommun_lignes_11.Cursor = System.Windows.Forms.Cursors.Default
        _lbl_droitcommun_lignes_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun_lignes.SetIndex(_lbl_droitcommun_lignes_11, CType(11, Short))
        _lbl_droitcommun_lignes_11.Location = New System.Drawing.Point(213, 197)
        _lbl_droitcommun_lignes_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        _lbl_droitcommun_lignes_11.Name = "_lbl_droitcommun_lignes_11"
        _lbl_droitcommun_lignes_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lbl_droitcommun_lignes_11.Size = New System.Drawing.Size(68, 18)
        _lbl_droitcommun_lignes_11.TabIndex = 178
        _lbl_droitcommun_lignes_11.Text = "(ligne 1)"
        _lbl_droitcommun_lignes_10.BackColor = System.Drawing.Color.Transparent
        _lbl_droitcommun_lignes_10.Cursor = System.Windows.Forms.Cursors.Default
        _lbl_droitcommun_lignes_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun_lignes.SetIndex(_lbl_droitcommun_lignes_10, CType(10, Short))
        _lbl_droitcommun_lignes_10.Location = New System.Drawing.Point(213, 315)
        _lbl_droitcommun_lignes_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        _lbl_droitcommun_lignes_10.Name = "_lbl_droitcommun_lignes_10"
        _lbl_droitcommun_lignes_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        _lbl_droitcommun_lignes_10.Size = New System.Drawing.Size(68, 18)
        _lbl_droitcommun_lignes_10.TabIndex = 177
        _lbl_droitcommun_lignes_10.Text = "(ligne 1)"
        _lbl_droitcommun_lignes_2.BackColor = System.Drawing.Color.Transparent
        _lbl_droitcommun_lignes_2.Cursor = System.Windows.Forms.Cursors.Default
        _lbl_droitcommun_lignes_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_droitcommun_lignes.SetIndex(_lbl_droitcommun_lignes_2, CType(2, Short))
        _lbl_droitcommun_lignes_2.Location = New System.Drawing.Point(213, 138)
    End Sub
#End Region
End Class
