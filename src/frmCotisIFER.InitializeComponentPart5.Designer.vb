Partial Class frmCotisIFER
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'mctphp
        '
        Me.mctphp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mctphp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mctphp.Location = New System.Drawing.Point(725, 364)
        Me.mctphp.Margin = New System.Windows.Forms.Padding(4)
        Me.mctphp.MaximumSize = New System.Drawing.Size(160, 23)
        Me.mctphp.MaxLength = 0
        Me.mctphp.Name = "mctphp"
        Me.mctphp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mctphp.Size = New System.Drawing.Size(99, 22)
        Me.mctphp.TabIndex = 11
        Me.mctphp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'quetch
        '
        Me.quetch.AcceptsReturn = True
        Me.quetch.BackColor = System.Drawing.SystemColors.Window
        Me.quetch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.quetch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.quetch.Location = New System.Drawing.Point(416, 312)
        Me.quetch.Margin = New System.Windows.Forms.Padding(4)
        Me.quetch.MaximumSize = New System.Drawing.Size(160, 23)
        Me.quetch.MaxLength = 0
        Me.quetch.Name = "quetch"
        Me.quetch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.quetch.Size = New System.Drawing.Size(120, 22)
        Me.quetch.TabIndex = 10
        Me.quetch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'quethy
        '
        Me.quethy.AcceptsReturn = True
        Me.quethy.BackColor = System.Drawing.SystemColors.Window
        Me.quethy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.quethy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.quethy.Location = New System.Drawing.Point(416, 43)
        Me.quethy.Margin = New System.Windows.Forms.Padding(4)
        Me.quethy.MaximumSize = New System.Drawing.Size(160, 22)
        Me.quethy.MaxLength = 0
        Me.quethy.Name = "quethy"
        Me.quethy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.quethy.Size = New System.Drawing.Size(120, 22)
        Me.quethy.TabIndex = 9
        Me.quethy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'quetcp
        '
        Me.quetcp.AcceptsReturn = True
        Me.quetcp.BackColor = System.Drawing.SystemColors.Window
        Me.quetcp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.quetcp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.quetcp.Location = New System.Drawing.Point(416, 286)
        Me.quetcp.Margin = New System.Windows.Forms.Padding(4)
        Me.quetcp.MaximumSize = New System.Drawing.Size(160, 23)
        Me.quetcp.MaxLength = 0
        Me.quetcp.Name = "quetcp"
        Me.quetcp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.quetcp.Size = New System.Drawing.Size(120, 22)
        Me.quetcp.TabIndex = 8
        Me.quetcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mntpey
        '
        Me.mntpey.AcceptsReturn = True
        Me.mntpey.BackColor = System.Drawing.SystemColors.Window
        Me.mntpey.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpey.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpey.Location = New System.Drawing.Point(152, 67)
        Me.mntpey.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpey.MaximumSize = New System.Drawing.Size(140, 23)
        Me.mntpey.MaxLength = 0
        Me.mntpey.Name = "mntpey"
        Me.mntpey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpey.Size = New System.Drawing.Size(99, 22)
        Me.mntpey.TabIndex = 7
        Me.mntpey.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'queteo
        '
        Me.queteo.AcceptsReturn = True
        Me.queteo.BackColor = System.Drawing.SystemColors.Window
        Me.queteo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.queteo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.queteo.Location = New System.Drawing.Point(416, 20)
        Me.queteo.Margin = New System.Windows.Forms.Padding(4)
        Me.queteo.MaximumSize = New System.Drawing.Size(160, 22)
        Me.queteo.MaxLength = 0
        Me.queteo.Name = "queteo"
        Me.queteo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.queteo.Size = New System.Drawing.Size(120, 22)
        Me.queteo.TabIndex = 6
        Me.queteo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label3_30
        '
        Me._Label3_30.BackColor = System.Drawing.Color.Transparent
        Me._Label3_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_30, CType(30, Short))
        Me._Label3_30.Location = New System.Drawing.Point(243, 3)
        Me._Label3_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_30.Name = "_Label3_30"
        Me._Label3_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_30.Size = New System.Drawing.Size(128, 13)
        Me._Label3_30.TabIndex = 295
        Me._Label3_30.Text = "Année de raccordement"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.Transparent
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
        Me._Label3_1.Location = New System.Drawing.Point(4, 236)
        Me._Label3_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(218, 27)
        Me._Label3_1.TabIndex = 271
        Me._Label3_1.Text = " Part du fonds de compensation"
        '
        '_Label3_179
        '
        Me._Label3_179.BackColor = System.Drawing.Color.Transparent
        Me._Label3_179.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_179.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_179, CType(179, Short))
        Me._Label3_179.Location = New System.Drawing.Point(3, 337)
        Me._Label3_179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_179.Name = "_Label3_179"
        Me._Label3_179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_179.Size = New System.Drawing.Size(330, 21)
        Me._Label3_179.TabIndex = 209
        Me._Label3_179.Text = " Prorata communal d'imposition centrales hydr. (%)"
        '
        '_Label3_166
        '
        Me._Label3_166.BackColor = System.Drawing.Color.Transparent
        Me._Label3_166.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_166.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_166, CType(166, Short))
        Me._Label3_166.Location = New System.Drawing.Point(3, 394)
        Me._Label3_166.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_166.Name = "_Label3_166"
        Me._Label3_166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_166.Size = New System.Drawing.Size(165, 33)
        Me._Label3_166.TabIndex = 156
        Me._Label3_166.Text = " Part commune HFG"
        '
        '_Label3_165
        '
        Me._Label3_165.BackColor = System.Drawing.Color.Transparent
        Me._Label3_165.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_165.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_165, CType(165, Short))
        Me._Label3_165.Location = New System.Drawing.Point(256, 394)
        Me._Label3_165.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_165.Name = "_Label3_165"
        Me._Label3_165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_165.Size = New System.Drawing.Size(129, 33)
        Me._Label3_165.TabIndex = 155
        Me._Label3_165.Text = " Part interco. HFG"
        '
        '_Label3_163
        '
        Me._Label3_163.BackColor = System.Drawing.Color.Transparent
        Me._Label3_163.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_163.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_163, CType(163, Short))
        Me._Label3_163.Location = New System.Drawing.Point(4, 98)
        Me._Label3_163.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_163.Name = "_Label3_163"
        Me._Label3_163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_163.Size = New System.Drawing.Size(140, 22)
        Me._Label3_163.TabIndex = 150
        Me._Label3_163.Text = " Part commune HFG"
        '
        '_Label3_162
        '
        Me._Label3_162.BackColor = System.Drawing.Color.Transparent
        Me._Label3_162.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_162.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_162, CType(162, Short))
        Me._Label3_162.Location = New System.Drawing.Point(259, 98)
        Me._Label3_162.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_162.Name = "_Label3_162"
        Me._Label3_162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_162.Size = New System.Drawing.Size(127, 21)
        Me._Label3_162.TabIndex = 149
        Me._Label3_162.Text = " Part interco. HFG"
        '
        '_Label3_161
        '
        Me._Label3_161.BackColor = System.Drawing.Color.Transparent
        Me._Label3_161.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_161.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_161, CType(161, Short))
        Me._Label3_161.Location = New System.Drawing.Point(578, 98)
        Me._Label3_161.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_161.Name = "_Label3_161"
        Me._Label3_161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_161.Size = New System.Drawing.Size(123, 19)
        Me._Label3_161.TabIndex = 148
        Me._Label3_161.Text = " Part départ. HFG"
        '
        '_Label3_11
        '
        Me._Label3_11.BackColor = System.Drawing.Color.Transparent
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
        Me._Label3_11.Location = New System.Drawing.Point(578, 207)
        Me._Label3_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(123, 33)
        Me._Label3_11.TabIndex = 88
        Me._Label3_11.Text = " Part départ. HFG"
        '
        '_Label3_9
        '
        Me._Label3_9.BackColor = System.Drawing.Color.Transparent
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
        Me._Label3_9.Location = New System.Drawing.Point(256, 207)
        Me._Label3_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(129, 33)
        Me._Label3_9.TabIndex = 86
        Me._Label3_9.Text = " Part interco. HFG"
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.Transparent
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
        Me._Label3_5.Location = New System.Drawing.Point(4, 207)
        Me._Label3_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(164, 33)
        Me._Label3_5.TabIndex = 84
        Me._Label3_5.Text = " Part commune HFG"
        '
        '_Label3_8
        '
        Me._Label3_8.AutoSize = True
        Me._Label3_8.BackColor = System.Drawing.Color.Transparent
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
        Me._Label3_8.Location = New System.Drawing.Point(587, 153)
        Me._Label3_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_8.MaximumSize = New System.Drawing.Size(125, 17)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(92, 17)
        Me._Label3_8.TabIndex = 81
        Me._Label3_8.Text = "3 479 € / MW"
        Me._Label3_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_7
        '
        Me._Label3_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
        Me._Label3_7.Location = New System.Drawing.Point(257, 175)
        Me._Label3_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(582, 27)
        Me._Label3_7.TabIndex = 80
        Me._Label3_7.Text = "Total IFER 1519 E après frais de gestion (FG)"
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.Transparent
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
        Me._Label3_6.Location = New System.Drawing.Point(3, 177)
        Me._Label3_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(133, 27)
        Me._Label3_6.TabIndex = 79
        Me._Label3_6.Text = " Frais de gestion"
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.Transparent
        Me._Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.SetIndex(Me._Label4_2, CType(2, Short))
        Me._Label4_2.Location = New System.Drawing.Point(843, 650)
        Me._Label4_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(161, 20)
        Me._Label4_2.TabIndex = 42
        Me._Label4_2.Text = "D E F"
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label4_2.Visible = False
        '
        '_Label3_113
        '
        Me._Label3_113.BackColor = System.Drawing.Color.Transparent
        Me._Label3_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_113.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_113, CType(113, Short))
        Me._Label3_113.Location = New System.Drawing.Point(3, 362)
        Me._Label3_113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_113.Name = "_Label3_113"
        Me._Label3_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_113.Size = New System.Drawing.Size(133, 33)
        Me._Label3_113.TabIndex = 33
        Me._Label3_113.Text = " Frais de gestion"
        '
        '_Label3_112
        '
        Me._Label3_112.BackColor = System.Drawing.Color.Transparent
        Me._Label3_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_112.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_112, CType(112, Short))
        Me._Label3_112.Location = New System.Drawing.Point(4, 66)
        Me._Label3_112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_112.Name = "_Label3_112"
        Me._Label3_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_112.Size = New System.Drawing.Size(143, 33)
        Me._Label3_112.TabIndex = 32
        Me._Label3_112.Text = " Frais de gestion"
        '
        '_Label3_85
        '
        Me._Label3_85.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label3_85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_85, CType(85, Short))
        Me._Label3_85.Location = New System.Drawing.Point(257, 362)
        Me._Label3_85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_85.Name = "_Label3_85"
        Me._Label3_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_85.Size = New System.Drawing.Size(582, 27)
        Me._Label3_85.TabIndex = 31
        Me._Label3_85.Text = "Total IFER 1519 F après frais de gestion (FG)"
        '
        '_Label3_79
        '
        Me._Label3_79.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label3_79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_79, CType(79, Short))
        Me._Label3_79.Location = New System.Drawing.Point(257, 66)
        Me._Label3_79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_79.Name = "_Label3_79"
        Me._Label3_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_79.Size = New System.Drawing.Size(582, 27)
        Me._Label3_79.TabIndex = 30
        Me._Label3_79.Text = "Total IFER 1519 D après frais de gestion (FG)"
        '
        '_Label3_58
        '
        Me._Label3_58.AutoSize = True
        Me._Label3_58.BackColor = System.Drawing.Color.Transparent
        Me._Label3_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_58, CType(58, Short))
        Me._Label3_58.Location = New System.Drawing.Point(635, 290)
        Me._Label3_58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_58.MaximumSize = New System.Drawing.Size(65, 23)
        Me._Label3_58.Name = "_Label3_58"
        Me._Label3_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_58.Size = New System.Drawing.Size(48, 17)
        Me._Label3_58.TabIndex = 23
        Me._Label3_58.Text = "€ / kW"
        Me._Label3_58.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_57
        '
        Me._Label3_57.AutoSize = True
        Me._Label3_57.BackColor = System.Drawing.Color.Transparent
        Me._Label3_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_57, CType(57, Short))
        Me._Label3_57.Location = New System.Drawing.Point(594, 43)
        Me._Label3_57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_57.MaximumSize = New System.Drawing.Size(105, 17)
        Me._Label3_57.Name = "_Label3_57"
        Me._Label3_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_57.Size = New System.Drawing.Size(80, 17)
        Me._Label3_57.TabIndex = 22
        Me._Label3_57.Text = "8,36 € / kW"
        Me._Label3_57.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_56
        '
        Me._Label3_56.AutoSize = True
        Me._Label3_56.BackColor = System.Drawing.Color.Transparent
        Me._Label3_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_56, CType(56, Short))
        Me._Label3_56.Location = New System.Drawing.Point(594, 20)
        Me._Label3_56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_56.MaximumSize = New System.Drawing.Size(105, 17)
        Me._Label3_56.Name = "_Label3_56"
        Me._Label3_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_56.Size = New System.Drawing.Size(80, 17)
        Me._Label3_56.TabIndex = 21
        Me._Label3_56.Text = "8,36 € / kW"
        Me._Label3_56.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_75
        '
        Me._Label3_75.BackColor = System.Drawing.Color.Transparent
        Me._Label3_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_75, CType(75, Short))
        Me._Label3_75.Location = New System.Drawing.Point(4, 20)
        Me._Label3_75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_75.Name = "_Label3_75"
        Me._Label3_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_75.Size = New System.Drawing.Size(193, 25)
        Me._Label3_75.TabIndex = 18
        Me._Label3_75.Text = " Energie mécanique du vent"
        '
        '_Label3_71
        '
        Me._Label3_71.BackColor = System.Drawing.Color.Transparent
        Me._Label3_71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_71, CType(71, Short))
        Me._Label3_71.Location = New System.Drawing.Point(389, 0)
        Me._Label3_71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_71.Name = "_Label3_71"
        Me._Label3_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_71.Size = New System.Drawing.Size(174, 67)
        Me._Label3_71.TabIndex = 17
        Me._Label3_71.Text = "Puissance installée"
        Me._Label3_71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_59
        '
        Me._Label3_59.AutoSize = True
        Me._Label3_59.BackColor = System.Drawing.Color.Transparent
        Me._Label3_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_59, CType(59, Short))
        Me._Label3_59.Location = New System.Drawing.Point(605, 314)
        Me._Label3_59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_59.MaximumSize = New System.Drawing.Size(105, 17)
        Me._Label3_59.Name = "_Label3_59"
        Me._Label3_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_59.Size = New System.Drawing.Size(88, 17)
        Me._Label3_59.TabIndex = 24
        Me._Label3_59.Text = "3,479 € / kW"
        Me._Label3_59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_61
        '
        Me._Label3_61.BackColor = System.Drawing.Color.Transparent
        Me._Label3_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_61, CType(61, Short))
        Me._Label3_61.Location = New System.Drawing.Point(4, 43)
        Me._Label3_61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_61.Name = "_Label3_61"
        Me._Label3_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_61.Size = New System.Drawing.Size(303, 22)
        Me._Label3_61.TabIndex = 26
        Me._Label3_61.Text = " Energie mécanique hydraulique des courants"
        '
        '_Label3_84
        '
        Me._Label3_84.BackColor = System.Drawing.Color.Transparent
        Me._Label3_84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_84, CType(84, Short))
        Me._Label3_84.Location = New System.Drawing.Point(711, 0)
        Me._Label3_84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_84.Name = "_Label3_84"
        Me._Label3_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_84.Size = New System.Drawing.Size(129, 67)
        Me._Label3_84.TabIndex = 20
        Me._Label3_84.Text = "Cotisations"
        Me._Label3_84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_62
        '
        Me._Label3_62.BackColor = System.Drawing.Color.Transparent
        Me._Label3_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_62, CType(62, Short))
        Me._Label3_62.Location = New System.Drawing.Point(3, 292)
        Me._Label3_62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_62.Name = "_Label3_62"
        Me._Label3_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_62.Size = New System.Drawing.Size(165, 22)
        Me._Label3_62.TabIndex = 27
        Me._Label3_62.Text = " Origine photovoltaïque"
        '
        '_Label3_10
        '
        Me._Label3_10.BackColor = System.Drawing.Color.Transparent
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
        Me._Label3_10.Location = New System.Drawing.Point(4, 153)
        Me._Label3_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(218, 22)
        Me._Label3_10.TabIndex = 82
        Me._Label3_10.Text = " Energie nucléaire ou thermique"
        '
        '_Label3_66
        '
        Me._Label3_66.BackColor = System.Drawing.Color.Transparent
        Me._Label3_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_66, CType(66, Short))
        Me._Label3_66.Location = New System.Drawing.Point(3, 314)
        Me._Label3_66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_66.Name = "_Label3_66"
        Me._Label3_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_66.Size = New System.Drawing.Size(304, 20)
        Me._Label3_66.TabIndex = 28
        Me._Label3_66.Text = " Orig. hydraulique autres que visées au 1519 D"
        '
        '_Label3_164
        '
        Me._Label3_164.BackColor = System.Drawing.Color.Transparent
        Me._Label3_164.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_164.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_164, CType(164, Short))
        Me._Label3_164.Location = New System.Drawing.Point(572, 394)
        Me._Label3_164.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_164.Name = "_Label3_164"
        Me._Label3_164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_164.Size = New System.Drawing.Size(126, 23)
        Me._Label3_164.TabIndex = 154
        Me._Label3_164.Text = " Part départ. HFG"
        '
        '_Label3_81
        '
        Me._Label3_81.BackColor = System.Drawing.Color.Transparent
        Me._Label3_81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_81, CType(81, Short))
        Me._Label3_81.Location = New System.Drawing.Point(563, 0)
        Me._Label3_81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_81.Name = "_Label3_81"
        Me._Label3_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_81.Size = New System.Drawing.Size(150, 67)
        Me._Label3_81.TabIndex = 19
        Me._Label3_81.Text = "Tarifs"
        Me._Label3_81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_64
        '
        Me._Label3_64.BackColor = System.Drawing.Color.Transparent
        Me._Label3_64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_64, CType(64, Short))
        Me._Label3_64.Location = New System.Drawing.Point(0, 0)
        Me._Label3_64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_64.Name = "_Label3_64"
        Me._Label3_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_64.Size = New System.Drawing.Size(392, 124)
        Me._Label3_64.TabIndex = 16
        Me._Label3_64.Text = " Cotisations IFER 1519 D"
        '
        '_Label3_177
        '
        Me._Label3_177.BackColor = System.Drawing.Color.Transparent
        Me._Label3_177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_177.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_177.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_177, CType(177, Short))
        Me._Label3_177.Location = New System.Drawing.Point(0, 123)
        Me._Label3_177.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_177.Name = "_Label3_177"
        Me._Label3_177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_177.Size = New System.Drawing.Size(392, 144)
        Me._Label3_177.TabIndex = 206
        Me._Label3_177.Text = " Cotisations IFER 1519 E"
        '
        '_Label3_178
        '
        Me._Label3_178.BackColor = System.Drawing.Color.Transparent
        Me._Label3_178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label3_178.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_178.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.SetIndex(Me._Label3_178, CType(178, Short))
        Me._Label3_178.Location = New System.Drawing.Point(0, 266)
        Me._Label3_178.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label3_178.Name = "_Label3_178"
        Me._Label3_178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_178.Size = New System.Drawing.Size(392, 164)
        Me._Label3_178.TabIndex = 207
        Me._Label3_178.Text = " Cotisations IFER 1519 F"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(389, 92)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(174, 31)
        Me.Label33.TabIndex = 300
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(564, 92)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(147, 31)
        Me.Label35.TabIndex = 302
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(389, 92)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(174, 31)
        Me.Label39.TabIndex = 306
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label40.Location = New System.Drawing.Point(390, 92)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(174, 31)
        Me.Label40.TabIndex = 307
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(711, 92)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(129, 31)
        Me.Label34.TabIndex = 301
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(564, 123)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(147, 53)
        Me.Label41.TabIndex = 308
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label36.Location = New System.Drawing.Point(389, 201)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(175, 66)
        Me.Label36.TabIndex = 303
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(389, 266)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(175, 97)
        Me.Label44.TabIndex = 309
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(564, 201)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(148, 66)
        Me.Label37.TabIndex = 304
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(711, 201)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(129, 66)
        Me.Label38.TabIndex = 305
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Location = New System.Drawing.Point(564, 266)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(148, 97)
        Me.Label43.TabIndex = 310
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label42.Location = New System.Drawing.Point(711, 266)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(129, 97)
        Me.Label42.TabIndex = 311
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label45.Location = New System.Drawing.Point(390, 388)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(175, 43)
        Me.Label45.TabIndex = 312
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label46.Location = New System.Drawing.Point(563, 388)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(148, 43)
        Me.Label46.TabIndex = 313
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label47.Location = New System.Drawing.Point(710, 388)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(130, 43)
        Me.Label47.TabIndex = 314
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbInfo
        '
        Me.tbInfo.Controls.Add(Me.TabIFERDEF)
        Me.tbInfo.Controls.Add(Me.TabIFERGquaterB)
        Me.tbInfo.Controls.Add(Me.TabIFERHA)
        Me.tbInfo.Controls.Add(Me.TabIFERA)
        Me.tbInfo.Location = New System.Drawing.Point(0, 20)
        Me.tbInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.tbInfo.Name = "tbInfo"
        Me.tbInfo.SelectedIndex = 0
        Me.tbInfo.Size = New System.Drawing.Size(845, 28)
        Me.tbInfo.TabIndex = 3
        '
        'TabIFERDEF
        '
        Me.TabIFERDEF.Location = New System.Drawing.Point(4, 25)
        Me.TabIFERDEF.Name = "TabIFERDEF"
        Me.TabIFERDEF.Size = New System.Drawing.Size(837, 0)
        Me.TabIFERDEF.TabIndex = 0
        Me.TabIFERDEF.Text = "IFER 1519 D E F"
        Me.TabIFERDEF.UseVisualStyleBackColor = True
        '
        'TabIFERGquaterB
        '
        Me.TabIFERGquaterB.Location = New System.Drawing.Point(4, 25)
        Me.TabIFERGquaterB.Name = "TabIFERGquaterB"
        Me.TabIFERGquaterB.Size = New System.Drawing.Size(837, 0)
        Me.TabIFERGquaterB.TabIndex = 1
        Me.TabIFERGquaterB.Text = "IFER 1519 G HB 1599 qu. B "
        Me.TabIFERGquaterB.UseVisualStyleBackColor = True
        '
        'TabIFERHA
        '
        Me.TabIFERHA.Location = New System.Drawing.Point(4, 25)
        Me.TabIFERHA.Name = "TabIFERHA"
        Me.TabIFERHA.Size = New System.Drawing.Size(837, 0)
        Me.TabIFERHA.TabIndex = 2
        Me.TabIFERHA.Text = "IFER 1519 HA"
        Me.TabIFERHA.UseVisualStyleBackColor = True
        '
        'TabIFERA
        '
        Me.TabIFERA.Location = New System.Drawing.Point(4, 25)
        Me.TabIFERA.Name = "TabIFERA"
        Me.TabIFERA.Size = New System.Drawing.Size(837, 0)
        Me.TabIFERA.TabIndex = 3
        Me.TabIFERA.Text = "IFER 1599 quater A/A bis"
        Me.TabIFERA.UseVisualStyleBackColor = True
        '
        'mntpr3
        '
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
        Me.mntpr3.TabIndex = 265
        Me.mntpr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpr3.Visible = False
        '
        'mntpr4_
        '
        Me.mntpr4_.AcceptsReturn = True
        Me.mntpr4_.BackColor = System.Drawing.SystemColors.Window
        Me.mntpr4_.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mntpr4_.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mntpr4_.Location = New System.Drawing.Point(1579, 871)
        Me.mntpr4_.Margin = New System.Windows.Forms.Padding(4)
        Me.mntpr4_.MaxLength = 0
        Me.mntpr4_.Name = "mntpr4_"
        Me.mntpr4_.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mntpr4_.Size = New System.Drawing.Size(99, 22)
        Me.mntpr4_.TabIndex = 264
        Me.mntpr4_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.mntpr4_.Visible = False
        '
        'nbtpr3
        '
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
        Me.nbtpr3.TabIndex = 263
        Me.nbtpr3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nbtpr3.Visible = False
        '
        'bn10acp4
        '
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
        Me.bn10acp4.TabIndex = 254
        Me.bn10acp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mntpmr
        '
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
        Me.mntpmr.TabIndex = 212
        Me.mntpmr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nbtpsn
        '
        Me.nbtpsn.AcceptsReturn = True
        Me.nbtpsn.BackColor = System.Drawing.SystemColors.Window
        Me.nbtpsn.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub

End Class
