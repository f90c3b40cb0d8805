Partial Class frmIRRedevable
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'CIDEE
        '
        Me.CIDEE.Size = New System.Drawing.Size(80, 19)
        Me.CIDEE.TabIndex = 20
        Me.CIDEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LTDAR1
        '
        Me.LTDAR1.AcceptsReturn = True
        Me.LTDAR1.BackColor = System.Drawing.SystemColors.Window
        Me.LTDAR1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LTDAR1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LTDAR1.Location = New System.Drawing.Point(305, 247)
        Me.LTDAR1.MaxLength = 0
        Me.LTDAR1.Name = "LTDAR1"
        Me.LTDAR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LTDAR1.Size = New System.Drawing.Size(341, 19)
        Me.LTDAR1.TabIndex = 19
        '
        'COIREX
        '
        Me.COIREX.AcceptsReturn = True
        Me.COIREX.BackColor = System.Drawing.SystemColors.Window
        Me.COIREX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.COIREX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.COIREX.Location = New System.Drawing.Point(273, 729)
        Me.COIREX.MaxLength = 0
        Me.COIREX.Name = "COIREX"
        Me.COIREX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COIREX.Size = New System.Drawing.Size(56, 19)
        Me.COIREX.TabIndex = 18
        Me.COIREX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CNIRTR
        '
        Me.CNIRTR.AcceptsReturn = True
        Me.CNIRTR.BackColor = System.Drawing.SystemColors.Window
        Me.CNIRTR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CNIRTR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CNIRTR.Location = New System.Drawing.Point(273, 716)
        Me.CNIRTR.MaxLength = 0
        Me.CNIRTR.Name = "CNIRTR"
        Me.CNIRTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CNIRTR.Size = New System.Drawing.Size(56, 19)
        Me.CNIRTR.TabIndex = 17
        Me.CNIRTR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NSCO
        '
        Me.NSCO.AcceptsReturn = True
        Me.NSCO.BackColor = System.Drawing.SystemColors.Window
        Me.NSCO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NSCO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NSCO.Location = New System.Drawing.Point(134, 23)
        Me.NSCO.MaxLength = 0
        Me.NSCO.Name = "NSCO"
        Me.NSCO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NSCO.Size = New System.Drawing.Size(86, 19)
        Me.NSCO.TabIndex = 16
        Me.NSCO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CIDELR
        '
        Me.CIDELR.AcceptsReturn = True
        Me.CIDELR.BackColor = System.Drawing.SystemColors.Window
        Me.CIDELR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CIDELR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CIDELR.Location = New System.Drawing.Point(237, 23)
        Me.CIDELR.MaxLength = 0
        Me.CIDELR.Name = "CIDELR"
        Me.CIDELR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CIDELR.Size = New System.Drawing.Size(15, 19)
        Me.CIDELR.TabIndex = 15
        Me.CIDELR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CNCOF
        '
        Me.CNCOF.AcceptsReturn = True
        Me.CNCOF.BackColor = System.Drawing.SystemColors.Window
        Me.CNCOF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CNCOF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CNCOF.Location = New System.Drawing.Point(221, 23)
        Me.CNCOF.MaxLength = 0
        Me.CNCOF.Name = "CNCOF"
        Me.CNCOF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CNCOF.Size = New System.Drawing.Size(15, 19)
        Me.CNCOF.TabIndex = 14
        Me.CNCOF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KCCOS
        '
        Me.KCCOS.AcceptsReturn = True
        Me.KCCOS.BackColor = System.Drawing.SystemColors.Window
        Me.KCCOS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KCCOS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KCCOS.Location = New System.Drawing.Point(110, 23)
        Me.KCCOS.MaxLength = 0
        Me.KCCOS.Name = "KCCOS"
        Me.KCCOS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KCCOS.Size = New System.Drawing.Size(23, 19)
        Me.KCCOS.TabIndex = 13
        Me.KCCOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KCCOF
        '
        Me.KCCOF.AcceptsReturn = True
        Me.KCCOF.BackColor = System.Drawing.SystemColors.Window
        Me.KCCOF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KCCOF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KCCOF.Location = New System.Drawing.Point(86, 23)
        Me.KCCOF.MaxLength = 0
        Me.KCCOF.Name = "KCCOF"
        Me.KCCOF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KCCOF.Size = New System.Drawing.Size(23, 19)
        Me.KCCOF.TabIndex = 12
        Me.KCCOF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CTTDCV
        '
        Me.CTTDCV.AcceptsReturn = True
        Me.CTTDCV.BackColor = System.Drawing.SystemColors.Window
        Me.CTTDCV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CTTDCV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CTTDCV.Location = New System.Drawing.Point(273, 636)
        Me.CTTDCV.MaxLength = 0
        Me.CTTDCV.Name = "CTTDCV"
        Me.CTTDCV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CTTDCV.Size = New System.Drawing.Size(56, 19)
        Me.CTTDCV.TabIndex = 11
        Me.CTTDCV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CSDIR
        '
        Me.CSDIR.AcceptsReturn = True
        Me.CSDIR.BackColor = System.Drawing.SystemColors.Window
        Me.CSDIR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CSDIR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CSDIR.Location = New System.Drawing.Point(40, 23)
        Me.CSDIR.MaxLength = 0
        Me.CSDIR.Name = "CSDIR"
        Me.CSDIR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CSDIR.Size = New System.Drawing.Size(40, 19)
        Me.CSDIR.TabIndex = 10
        Me.CSDIR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CTAFC
        '
        Me.CTAFC.AcceptsReturn = True
        Me.CTAFC.BackColor = System.Drawing.SystemColors.Window
        Me.CTAFC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CTAFC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CTAFC.Location = New System.Drawing.Point(273, 609)
        Me.CTAFC.MaxLength = 0
        Me.CTAFC.Name = "CTAFC"
        Me.CTAFC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CTAFC.Size = New System.Drawing.Size(56, 19)
        Me.CTAFC.TabIndex = 9
        Me.CTAFC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CSPER
        '
        Me.CSPER.AcceptsReturn = True
        Me.CSPER.BackColor = System.Drawing.SystemColors.Window
        Me.CSPER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CSPER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CSPER.Location = New System.Drawing.Point(251, 234)
        Me.CSPER.MaxLength = 0
        Me.CSPER.Name = "CSPER"
        Me.CSPER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CSPER.Size = New System.Drawing.Size(32, 19)
        Me.CSPER.TabIndex = 8
        Me.CSPER.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CSSA
        '
        Me.CSSA.AcceptsReturn = True
        Me.CSSA.BackColor = System.Drawing.SystemColors.Window
        Me.CSSA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CSSA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CSSA.Location = New System.Drawing.Point(140, 231)
        Me.CSSA.MaxLength = 0
        Me.CSSA.Name = "CSSA"
        Me.CSSA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CSSA.Size = New System.Drawing.Size(29, 19)
        Me.CSSA.TabIndex = 7
        Me.CSSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CSCB
        '
        Me.CSCB.AcceptsReturn = True
        Me.CSCB.BackColor = System.Drawing.SystemColors.Window
        Me.CSCB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CSCB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CSCB.Location = New System.Drawing.Point(103, 231)
        Me.CSCB.MaxLength = 0
        Me.CSCB.Name = "CSCB"
        Me.CSCB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CSCB.Size = New System.Drawing.Size(19, 19)
        Me.CSCB.TabIndex = 6
        Me.CSCB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CSCI
        '
        Me.CSCI.AcceptsReturn = True
        Me.CSCI.BackColor = System.Drawing.SystemColors.Window
        Me.CSCI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CSCI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CSCI.Location = New System.Drawing.Point(72, 231)
        Me.CSCI.MaxLength = 0
        Me.CSCI.Name = "CSCI"
        Me.CSCI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CSCI.Size = New System.Drawing.Size(20, 19)
        Me.CSCI.TabIndex = 5
        Me.CSCI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CSDI
        '
        Me.CSDI.AcceptsReturn = True
        Me.CSDI.BackColor = System.Drawing.SystemColors.Window
        Me.CSDI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CSDI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CSDI.Location = New System.Drawing.Point(273, 543)
        Me.CSDI.MaxLength = 0
        Me.CSDI.Name = "CSDI"
        Me.CSDI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CSDI.Size = New System.Drawing.Size(56, 19)
        Me.CSDI.TabIndex = 4
        Me.CSDI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'COFIRA
        '
        Me.COFIRA.AcceptsReturn = True
        Me.COFIRA.BackColor = System.Drawing.SystemColors.Window
        Me.COFIRA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.COFIRA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.COFIRA.Location = New System.Drawing.Point(273, 529)
        Me.COFIRA.MaxLength = 0
        Me.COFIRA.Name = "COFIRA"
        Me.COFIRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.COFIRA.Size = New System.Drawing.Size(56, 19)
        Me.COFIRA.TabIndex = 3
        Me.COFIRA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ZCT8A
        '
        Me.ZCT8A.AcceptsReturn = True
        Me.ZCT8A.BackColor = System.Drawing.SystemColors.Window
        Me.ZCT8A.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZCT8A.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ZCT8A.Location = New System.Drawing.Point(273, 516)
        Me.ZCT8A.MaxLength = 0
        Me.ZCT8A.Name = "ZCT8A"
        Me.ZCT8A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ZCT8A.Size = New System.Drawing.Size(56, 19)
        Me.ZCT8A.TabIndex = 2
        Me.ZCT8A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CPDAC
        '
        Me.CPDAC.AcceptsReturn = True
        Me.CPDAC.BackColor = System.Drawing.SystemColors.Window
        Me.CPDAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CPDAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CPDAC.Location = New System.Drawing.Point(724, 655)
        Me.CPDAC.MaxLength = 0
        Me.CPDAC.Name = "CPDAC"
        Me.CPDAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CPDAC.Size = New System.Drawing.Size(56, 19)
        Me.CPDAC.TabIndex = 1
        Me.CPDAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(464, 704)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 335
        Me.Label2.Text = "NBEFCI"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(464, 656)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 333
        Me.Label1.Text = "NBEFCH"
        Me.Label1.Visible = False
        '
        '_lbl_81
        '
        Me._lbl_81.AutoSize = True
        Me._lbl_81.BackColor = System.Drawing.Color.Transparent
        Me._lbl_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_81, CType(81, Short))
        Me._lbl_81.Location = New System.Drawing.Point(16, 968)
        Me._lbl_81.Name = "_lbl_81"
        Me._lbl_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_81.Size = New System.Drawing.Size(33, 13)
        Me._lbl_81.TabIndex = 331
        Me._lbl_81.Text = "ltafb1"
        '
        '_lbl_80
        '
        Me._lbl_80.AutoSize = True
        Me._lbl_80.BackColor = System.Drawing.Color.Transparent
        Me._lbl_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_80, CType(80, Short))
        Me._lbl_80.Location = New System.Drawing.Point(16, 952)
        Me._lbl_80.Name = "_lbl_80"
        Me._lbl_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_80.Size = New System.Drawing.Size(31, 13)
        Me._lbl_80.TabIndex = 329
        Me._lbl_80.Text = "cpafr"
        '
        '_lbl_51
        '
        Me._lbl_51.AutoSize = True
        Me._lbl_51.BackColor = System.Drawing.Color.Transparent
        Me._lbl_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_51, CType(51, Short))
        Me._lbl_51.Location = New System.Drawing.Point(16, 936)
        Me._lbl_51.Name = "_lbl_51"
        Me._lbl_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_51.Size = New System.Drawing.Size(30, 13)
        Me._lbl_51.TabIndex = 327
        Me._lbl_51.Text = "ltafr1"
        '
        '_lbl_42
        '
        Me._lbl_42.AutoSize = True
        Me._lbl_42.BackColor = System.Drawing.Color.Transparent
        Me._lbl_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_42, CType(42, Short))
        Me._lbl_42.Location = New System.Drawing.Point(16, 920)
        Me._lbl_42.Name = "_lbl_42"
        Me._lbl_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_42.Size = New System.Drawing.Size(31, 13)
        Me._lbl_42.TabIndex = 325
        Me._lbl_42.Text = "ctafb"
        '
        '_lbl_41
        '
        Me._lbl_41.AutoSize = True
        Me._lbl_41.BackColor = System.Drawing.Color.Transparent
        Me._lbl_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_41, CType(41, Short))
        Me._lbl_41.Location = New System.Drawing.Point(16, 904)
        Me._lbl_41.Name = "_lbl_41"
        Me._lbl_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_41.Size = New System.Drawing.Size(31, 13)
        Me._lbl_41.TabIndex = 323
        Me._lbl_41.Text = "NIAF"
        '
        '_lbl1_22
        '
        Me._lbl1_22.AutoSize = True
        Me._lbl1_22.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_22, CType(22, Short))
        Me._lbl1_22.Location = New System.Drawing.Point(59, 179)
        Me._lbl1_22.Name = "_lbl1_22"
        Me._lbl1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_22.Size = New System.Drawing.Size(12, 13)
        Me._lbl1_22.TabIndex = 317
        Me._lbl1_22.Text = "/"
        '
        '_lbl1_21
        '
        Me._lbl1_21.AutoSize = True
        Me._lbl1_21.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_21, CType(21, Short))
        Me._lbl1_21.Location = New System.Drawing.Point(32, 180)
        Me._lbl1_21.Name = "_lbl1_21"
        Me._lbl1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_21.Size = New System.Drawing.Size(12, 13)
        Me._lbl1_21.TabIndex = 316
        Me._lbl1_21.Text = "/"
        '
        '_lbl1_20
        '
        Me._lbl1_20.AutoSize = True
        Me._lbl1_20.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_20, CType(20, Short))
        Me._lbl1_20.Location = New System.Drawing.Point(237, 130)
        Me._lbl1_20.Name = "_lbl1_20"
        Me._lbl1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_20.Size = New System.Drawing.Size(12, 13)
        Me._lbl1_20.TabIndex = 315
        Me._lbl1_20.Text = "/"
        '
        '_lbl1_18
        '
        Me._lbl1_18.AutoSize = True
        Me._lbl1_18.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_18, CType(18, Short))
        Me._lbl1_18.Location = New System.Drawing.Point(212, 130)
        Me._lbl1_18.Name = "_lbl1_18"
        Me._lbl1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_18.Size = New System.Drawing.Size(12, 13)
        Me._lbl1_18.TabIndex = 314
        Me._lbl1_18.Text = "/"
        '
        '_lbl1_1
        '
        Me._lbl1_1.AutoSize = True
        Me._lbl1_1.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_1, CType(1, Short))
        Me._lbl1_1.Location = New System.Drawing.Point(105, 213)
        Me._lbl1_1.Name = "_lbl1_1"
        Me._lbl1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_1.Size = New System.Drawing.Size(21, 13)
        Me._lbl1_1.TabIndex = 313
        Me._lbl1_1.Text = "CB"
        '
        '_lbl2_10
        '
        Me._lbl2_10.AutoSize = True
        Me._lbl2_10.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_10, CType(10, Short))
        Me._lbl2_10.Location = New System.Drawing.Point(6, 51)
        Me._lbl2_10.Name = "_lbl2_10"
        Me._lbl2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_10.Size = New System.Drawing.Size(58, 13)
        Me._lbl2_10.TabIndex = 301
        Me._lbl2_10.Text = "ADRESSE"
        '
        '_lbl1_15
        '
        Me._lbl1_15.AutoSize = True
        Me._lbl1_15.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_15, CType(15, Short))
        Me._lbl1_15.Location = New System.Drawing.Point(5, 213)
        Me._lbl1_15.Name = "_lbl1_15"
        Me._lbl1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_15.Size = New System.Drawing.Size(57, 13)
        Me._lbl1_15.TabIndex = 300
        Me._lbl1_15.Text = "Traitement"
        '
        '_lbl_28
        '
        Me._lbl_28.AutoSize = True
        Me._lbl_28.BackColor = System.Drawing.Color.Transparent
        Me._lbl_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_28, CType(28, Short))
        Me._lbl_28.Location = New System.Drawing.Point(118, 124)
        Me._lbl_28.Name = "_lbl_28"
        Me._lbl_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_28.Size = New System.Drawing.Size(112, 13)
        Me._lbl_28.TabIndex = 299
        Me._lbl_28.Text = "Mise en recouvrement"
        '
        'lbl_CIDEC
        '
        Me.lbl_CIDEC.AutoSize = True
        Me.lbl_CIDEC.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CIDEC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_CIDEC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_CIDEC.Location = New System.Drawing.Point(5, 304)
        Me.lbl_CIDEC.Name = "lbl_CIDEC"
        Me.lbl_CIDEC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_CIDEC.Size = New System.Drawing.Size(98, 13)
        Me.lbl_CIDEC.TabIndex = 298
        Me.lbl_CIDEC.Text = "Situtation de famille"
        '
        '_lbl_10
        '
        Me._lbl_10.AutoSize = True
        Me._lbl_10.BackColor = System.Drawing.Color.Transparent
        Me._lbl_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_10, CType(10, Short))
        Me._lbl_10.Location = New System.Drawing.Point(217, 304)
        Me._lbl_10.Name = "_lbl_10"
        Me._lbl_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_10.Size = New System.Drawing.Size(135, 13)
        Me._lbl_10.TabIndex = 297
        Me._lbl_10.Text = "Enfants mineurs ou infirmes"
        '
        '_lbl_11
        '
        Me._lbl_11.AutoSize = True
        Me._lbl_11.BackColor = System.Drawing.Color.Transparent
        Me._lbl_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_11, CType(11, Short))
        Me._lbl_11.Location = New System.Drawing.Point(285, 304)
        Me._lbl_11.Name = "_lbl_11"
        Me._lbl_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_11.Size = New System.Drawing.Size(106, 13)
        Me._lbl_11.TabIndex = 296
        Me._lbl_11.Text = "Dont enfants infirmes"
        '
        '_lbl_12
        '
        Me._lbl_12.AutoSize = True
        Me._lbl_12.BackColor = System.Drawing.Color.Transparent
        Me._lbl_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_12, CType(12, Short))
        Me._lbl_12.Location = New System.Drawing.Point(357, 304)
        Me._lbl_12.Name = "_lbl_12"
        Me._lbl_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_12.Size = New System.Drawing.Size(138, 13)
        Me._lbl_12.TabIndex = 295
        Me._lbl_12.Text = "Enfants majeurs célibataires"
        '
        '_lbl_13
        '
        Me._lbl_13.AutoSize = True
        Me._lbl_13.BackColor = System.Drawing.Color.Transparent
        Me._lbl_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_13, CType(13, Short))
        Me._lbl_13.Location = New System.Drawing.Point(429, 304)
        Me._lbl_13.Name = "_lbl_13"
        Me._lbl_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_13.Size = New System.Drawing.Size(76, 13)
        Me._lbl_13.TabIndex = 294
        Me._lbl_13.Text = "Enfants mariés"
        '
        '_lbl_14
        '
        Me._lbl_14.AutoSize = True
        Me._lbl_14.BackColor = System.Drawing.Color.Transparent
        Me._lbl_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_14, CType(14, Short))
        Me._lbl_14.Location = New System.Drawing.Point(501, 304)
        Me._lbl_14.Name = "_lbl_14"
        Me._lbl_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_14.Size = New System.Drawing.Size(106, 13)
        Me._lbl_14.TabIndex = 293
        Me._lbl_14.Text = "Personnes recueillies"
        '
        '_lbl_15
        '
        Me._lbl_15.AutoSize = True
        Me._lbl_15.BackColor = System.Drawing.Color.Transparent
        Me._lbl_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_15, CType(15, Short))
        Me._lbl_15.Location = New System.Drawing.Point(581, 304)
        Me._lbl_15.Name = "_lbl_15"
        Me._lbl_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_15.Size = New System.Drawing.Size(111, 13)
        Me._lbl_15.TabIndex = 292
        Me._lbl_15.Text = "NOMBRE DE PARTS"
        '
        '_lbl_16
        '
        Me._lbl_16.AutoSize = True
        Me._lbl_16.BackColor = System.Drawing.Color.Transparent
        Me._lbl_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_16, CType(16, Short))
        Me._lbl_16.Location = New System.Drawing.Point(77, 304)
        Me._lbl_16.Name = "_lbl_16"
        Me._lbl_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_16.Size = New System.Drawing.Size(73, 13)
        Me._lbl_16.TabIndex = 291
        Me._lbl_16.Text = "Cas particulier"
        '
        '_lbl_18
        '
        Me._lbl_18.AutoSize = True
        Me._lbl_18.BackColor = System.Drawing.Color.Transparent
        Me._lbl_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_18, CType(18, Short))
        Me._lbl_18.Location = New System.Drawing.Point(149, 304)
        Me._lbl_18.Name = "_lbl_18"
        Me._lbl_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_18.Size = New System.Drawing.Size(104, 13)
        Me._lbl_18.TabIndex = 290
        Me._lbl_18.Text = "Année de naissance"
        '
        '_lbl1_17
        '
        Me._lbl1_17.AutoSize = True
        Me._lbl1_17.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_17, CType(17, Short))
        Me._lbl1_17.Location = New System.Drawing.Point(189, 156)
        Me._lbl1_17.Name = "_lbl1_17"
        Me._lbl1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_17.Size = New System.Drawing.Size(175, 13)
        Me._lbl1_17.TabIndex = 279
        Me._lbl1_17.Text = "Date d'édition du présent document"
        '
        '_lbl2_36
        '
        Me._lbl2_36.AutoSize = True
        Me._lbl2_36.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_36, CType(36, Short))
        Me._lbl2_36.Location = New System.Drawing.Point(21, 673)
        Me._lbl2_36.Name = "_lbl2_36"
        Me._lbl2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_36.Size = New System.Drawing.Size(46, 13)
        Me._lbl2_36.TabIndex = 211
        Me._lbl2_36.Text = "LSSEMI"
        '
        '_lbl2_33
        '
        Me._lbl2_33.AutoSize = True
        Me._lbl2_33.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_33, CType(33, Short))
        Me._lbl2_33.Location = New System.Drawing.Point(17, 653)
        Me._lbl2_33.Name = "_lbl2_33"
        Me._lbl2_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_33.Size = New System.Drawing.Size(53, 13)
        Me._lbl2_33.TabIndex = 210
        Me._lbl2_33.Text = "DNCOAN"
        '
        '_lbl2_29
        '
        Me._lbl2_29.AutoSize = True
        Me._lbl2_29.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_29, CType(29, Short))
        Me._lbl2_29.Location = New System.Drawing.Point(18, 634)
        Me._lbl2_29.Name = "_lbl2_29"
        Me._lbl2_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_29.Size = New System.Drawing.Size(53, 13)
        Me._lbl2_29.TabIndex = 209
        Me._lbl2_29.Text = "NDCOKD"
        '
        '_lbl2_28
        '
        Me._lbl2_28.AutoSize = True
        Me._lbl2_28.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_28, CType(28, Short))
        Me._lbl2_28.Location = New System.Drawing.Point(23, 613)
        Me._lbl2_28.Name = "_lbl2_28"
        Me._lbl2_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_28.Size = New System.Drawing.Size(46, 13)
        Me._lbl2_28.TabIndex = 208
        Me._lbl2_28.Text = "NDCOD"
        '
        '_lbl2_27
        '
        Me._lbl2_27.AutoSize = True
        Me._lbl2_27.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_27, CType(27, Short))
        Me._lbl2_27.Location = New System.Drawing.Point(22, 595)
        Me._lbl2_27.Name = "_lbl2_27"
        Me._lbl2_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_27.Size = New System.Drawing.Size(46, 13)
        Me._lbl2_27.TabIndex = 207
        Me._lbl2_27.Text = "ZG-XYZ"
        '
        '_lbl2_7
        '
        Me._lbl2_7.AutoSize = True
        Me._lbl2_7.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_7, CType(7, Short))
        Me._lbl2_7.Location = New System.Drawing.Point(306, 76)
        Me._lbl2_7.Name = "_lbl2_7"
        Me._lbl2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_7.Size = New System.Drawing.Size(21, 13)
        Me._lbl2_7.TabIndex = 206
        Me._lbl2_7.Text = "SA"
        '
        '_lbl2_6
        '
        Me._lbl2_6.AutoSize = True
        Me._lbl2_6.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_6, CType(6, Short))
        Me._lbl2_6.Location = New System.Drawing.Point(306, 52)
        Me._lbl2_6.Name = "_lbl2_6"
        Me._lbl2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_6.Size = New System.Drawing.Size(47, 13)
        Me._lbl2_6.TabIndex = 205
        Me._lbl2_6.Text = "SIP/CDI"
        '
        '_lbl2_4
        '
        Me._lbl2_4.AutoSize = True
        Me._lbl2_4.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_4, CType(4, Short))
        Me._lbl2_4.Location = New System.Drawing.Point(795, 470)
        Me._lbl2_4.Name = "_lbl2_4"
        Me._lbl2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_4.Size = New System.Drawing.Size(52, 13)
        Me._lbl2_4.TabIndex = 204
        Me._lbl2_4.Text = "ACCUEIL"
        '
        '_lbl2_3
        '
        Me._lbl2_3.AutoSize = True
        Me._lbl2_3.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_3, CType(3, Short))
        Me._lbl2_3.Location = New System.Drawing.Point(899, 36)
        Me._lbl2_3.Name = "_lbl2_3"
        Me._lbl2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_3.Size = New System.Drawing.Size(162, 13)
        Me._lbl2_3.TabIndex = 203
        Me._lbl2_3.Text = "NE PAS ENLEVER SINON BUG"
        '
        '_lbl1_46
        '
        Me._lbl1_46.AutoSize = True
        Me._lbl1_46.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_46, CType(46, Short))
        Me._lbl1_46.Location = New System.Drawing.Point(334, 502)
        Me._lbl1_46.Name = "_lbl1_46"
        Me._lbl1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_46.Size = New System.Drawing.Size(48, 13)
        Me._lbl1_46.TabIndex = 278
        Me._lbl1_46.Text = "MOIRC1"
        '
        'lbl_MBSGC
        '
        Me.lbl_MBSGC.AutoSize = True
        Me.lbl_MBSGC.BackColor = System.Drawing.Color.Transparent
        Me.lbl_MBSGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_MBSGC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_MBSGC.Location = New System.Drawing.Point(334, 516)
        Me.lbl_MBSGC.Name = "lbl_MBSGC"
        Me.lbl_MBSGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_MBSGC.Size = New System.Drawing.Size(45, 13)
        Me.lbl_MBSGC.TabIndex = 277
        Me.lbl_MBSGC.Text = "MBSGC"
        '
        'lbl_MOIRC2
        '
        Me.lbl_MOIRC2.AutoSize = True
        Me.lbl_MOIRC2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_MOIRC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_MOIRC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_MOIRC2.Location = New System.Drawing.Point(334, 529)
        Me.lbl_MOIRC2.Name = "lbl_MOIRC2"
        Me.lbl_MOIRC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_MOIRC2.Size = New System.Drawing.Size(48, 13)
        Me.lbl_MOIRC2.TabIndex = 276
        Me.lbl_MOIRC2.Text = "MOIRC2"
        '
        '_lbl1_47
        '
        Me._lbl1_47.AutoSize = True
        Me._lbl1_47.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_47, CType(47, Short))
        Me._lbl1_47.Location = New System.Drawing.Point(334, 542)
        Me._lbl1_47.Name = "_lbl1_47"
        Me._lbl1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_47.Size = New System.Drawing.Size(54, 13)
        Me._lbl1_47.TabIndex = 275
        Me._lbl1_47.Text = "MNSGAN"
        '
        '_lbl1_48
        '
        Me._lbl1_48.AutoSize = True
        Me._lbl1_48.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_48, CType(48, Short))
        Me._lbl1_48.Location = New System.Drawing.Point(334, 556)
        Me._lbl1_48.Name = "_lbl1_48"
        Me._lbl1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_48.Size = New System.Drawing.Size(48, 13)
        Me._lbl1_48.TabIndex = 274
        Me._lbl1_48.Text = "MOIRC3"
        '
        '_lbl1_49
        '
        Me._lbl1_49.AutoSize = True
        Me._lbl1_49.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_49, CType(49, Short))
        Me._lbl1_49.Location = New System.Drawing.Point(334, 569)
        Me._lbl1_49.Name = "_lbl1_49"
        Me._lbl1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_49.Size = New System.Drawing.Size(55, 13)
        Me._lbl1_49.TabIndex = 273
        Me._lbl1_49.Text = "MNSGNG"
        '
        '_lbl1_50
        '
        Me._lbl1_50.AutoSize = True
        Me._lbl1_50.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_50, CType(50, Short))
        Me._lbl1_50.Location = New System.Drawing.Point(334, 582)
        Me._lbl1_50.Name = "_lbl1_50"
        Me._lbl1_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_50.Size = New System.Drawing.Size(48, 13)
        Me._lbl1_50.TabIndex = 272
        Me._lbl1_50.Text = "MOIRC4"
        '
        '_lbl1_51
        '
        Me._lbl1_51.AutoSize = True
        Me._lbl1_51.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_51, CType(51, Short))
        Me._lbl1_51.Location = New System.Drawing.Point(334, 596)
        Me._lbl1_51.Name = "_lbl1_51"
        Me._lbl1_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_51.Size = New System.Drawing.Size(49, 13)
        Me._lbl1_51.TabIndex = 271
        Me._lbl1_51.Text = "MNIRAC"
        '
        '_lbl1_52
        '
        Me._lbl1_52.AutoSize = True
        Me._lbl1_52.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_52, CType(52, Short))
        Me._lbl1_52.Location = New System.Drawing.Point(334, 609)
        Me._lbl1_52.Name = "_lbl1_52"
        Me._lbl1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_52.Size = New System.Drawing.Size(48, 13)
        Me._lbl1_52.TabIndex = 270
        Me._lbl1_52.Text = "MOIRC5"
        '
        '_lbl1_53
        '
        Me._lbl1_53.AutoSize = True
        Me._lbl1_53.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_53, CType(53, Short))
        Me._lbl1_53.Location = New System.Drawing.Point(334, 622)
        Me._lbl1_53.Name = "_lbl1_53"
        Me._lbl1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_53.Size = New System.Drawing.Size(48, 13)
        Me._lbl1_53.TabIndex = 269
        Me._lbl1_53.Text = "CIDAOR"
        '
        '_lbl1_54
        '
        Me._lbl1_54.AutoSize = True
        Me._lbl1_54.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_54, CType(54, Short))
        Me._lbl1_54.Location = New System.Drawing.Point(685, 606)
        Me._lbl1_54.Name = "_lbl1_54"
        Me._lbl1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_54.Size = New System.Drawing.Size(42, 13)
        Me._lbl1_54.TabIndex = 268
        Me._lbl1_54.Text = "LCCOT"
        '
        '_lbl1_55
        '
        Me._lbl1_55.AutoSize = True
        Me._lbl1_55.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_55, CType(55, Short))
        Me._lbl1_55.Location = New System.Drawing.Point(685, 619)
        Me._lbl1_55.Name = "_lbl1_55"
        Me._lbl1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_55.Size = New System.Drawing.Size(43, 13)
        Me._lbl1_55.TabIndex = 267
        Me._lbl1_55.Text = "LNCOC"
        '
        '_lbl1_56
        '
        Me._lbl1_56.AutoSize = True
        Me._lbl1_56.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_56, CType(56, Short))
        Me._lbl1_56.Location = New System.Drawing.Point(685, 632)
        Me._lbl1_56.Name = "_lbl1_56"
        Me._lbl1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_56.Size = New System.Drawing.Size(49, 13)
        Me._lbl1_56.TabIndex = 266
        Me._lbl1_56.Text = "LNCOS2"
        '
        '_lbl_38
        '
        Me._lbl_38.AutoSize = True
        Me._lbl_38.BackColor = System.Drawing.Color.Transparent
        Me._lbl_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_38, CType(38, Short))
        Me._lbl_38.Location = New System.Drawing.Point(676, 560)
        Me._lbl_38.Name = "_lbl_38"
        Me._lbl_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_38.Size = New System.Drawing.Size(40, 13)
        Me._lbl_38.TabIndex = 265
        Me._lbl_38.Text = "LTAFP"
        '
        '_lbl_39
        '
        Me._lbl_39.AutoSize = True
        Me._lbl_39.BackColor = System.Drawing.Color.Transparent
        Me._lbl_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_39, CType(39, Short))
        Me._lbl_39.Location = New System.Drawing.Point(675, 576)
        Me._lbl_39.Name = "_lbl_39"
        Me._lbl_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_39.Size = New System.Drawing.Size(48, 13)
        Me._lbl_39.TabIndex = 264
        Me._lbl_39.Text = "LTEVH2"
        '
        '_lbl_40
        '
        Me._lbl_40.AutoSize = True
        Me._lbl_40.BackColor = System.Drawing.Color.Transparent
        Me._lbl_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_40, CType(40, Short))
        Me._lbl_40.Location = New System.Drawing.Point(892, 709)
        Me._lbl_40.Name = "_lbl_40"
        Me._lbl_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_40.Size = New System.Drawing.Size(48, 13)
        Me._lbl_40.TabIndex = 263
        Me._lbl_40.Text = "LTDEAF"
        '
        '_lbl2_41
        '
        Me._lbl2_41.AutoSize = True
        Me._lbl2_41.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_41, CType(41, Short))
        Me._lbl2_41.Location = New System.Drawing.Point(744, 766)
        Me._lbl2_41.Name = "_lbl2_41"
        Me._lbl2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_41.Size = New System.Drawing.Size(47, 13)
        Me._lbl2_41.TabIndex = 262
        Me._lbl2_41.Text = "LTAFBT"
        '
        '_lbl_43
        '
        Me._lbl_43.AutoSize = True
        Me._lbl_43.BackColor = System.Drawing.Color.Transparent
        Me._lbl_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_43, CType(43, Short))
        Me._lbl_43.Location = New System.Drawing.Point(334, 741)
        Me._lbl_43.Name = "_lbl_43"
        Me._lbl_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_43.Size = New System.Drawing.Size(40, 13)
        Me._lbl_43.TabIndex = 261
        Me._lbl_43.Text = "CEIRN"
        '
        '_lbl_44
        '
        Me._lbl_44.AutoSize = True
        Me._lbl_44.BackColor = System.Drawing.Color.Transparent
        Me._lbl_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_44, CType(44, Short))
        Me._lbl_44.Location = New System.Drawing.Point(334, 756)
        Me._lbl_44.Name = "_lbl_44"
        Me._lbl_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_44.Size = New System.Drawing.Size(47, 13)
        Me._lbl_44.TabIndex = 260
        Me._lbl_44.Text = "DPDI4H"
        '
        '_lbl_45
        '
        Me._lbl_45.AutoSize = True
        Me._lbl_45.BackColor = System.Drawing.Color.Transparent
        Me._lbl_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_45, CType(45, Short))
        Me._lbl_45.Location = New System.Drawing.Point(334, 769)
        Me._lbl_45.Name = "_lbl_45"
        Me._lbl_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_45.Size = New System.Drawing.Size(50, 13)
        Me._lbl_45.TabIndex = 259
        Me._lbl_45.Text = "DPDIMH"
        '
        '_lbl_46
        '
        Me._lbl_46.AutoSize = True
        Me._lbl_46.BackColor = System.Drawing.Color.Transparent
        Me._lbl_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_46, CType(46, Short))
        Me._lbl_46.Location = New System.Drawing.Point(334, 782)
        Me._lbl_46.Name = "_lbl_46"
        Me._lbl_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_46.Size = New System.Drawing.Size(46, 13)
        Me._lbl_46.TabIndex = 258
        Me._lbl_46.Text = "DPDIJH"
        '
        '_lbl_47
        '
        Me._lbl_47.AutoSize = True
        Me._lbl_47.BackColor = System.Drawing.Color.Transparent
        Me._lbl_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_47, CType(47, Short))
        Me._lbl_47.Location = New System.Drawing.Point(334, 796)
        Me._lbl_47.Name = "_lbl_47"
        Me._lbl_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_47.Size = New System.Drawing.Size(51, 13)
        Me._lbl_47.TabIndex = 257
        Me._lbl_47.Text = "MNCLBB"
        '
        '_lbl_48
        '
        Me._lbl_48.AutoSize = True
        Me._lbl_48.BackColor = System.Drawing.Color.Transparent
        Me._lbl_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_48, CType(48, Short))
        Me._lbl_48.Location = New System.Drawing.Point(334, 809)
        Me._lbl_48.Name = "_lbl_48"
        Me._lbl_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_48.Size = New System.Drawing.Size(49, 13)
        Me._lbl_48.TabIndex = 256
        Me._lbl_48.Text = "MOIRCB"
        '
        '_lbl_49
        '
        Me._lbl_49.AutoSize = True
        Me._lbl_49.BackColor = System.Drawing.Color.Transparent
        Me._lbl_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_49, CType(49, Short))
        Me._lbl_49.Location = New System.Drawing.Point(334, 822)
        Me._lbl_49.Name = "_lbl_49"
        Me._lbl_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_49.Size = New System.Drawing.Size(51, 13)
        Me._lbl_49.TabIndex = 255
        Me._lbl_49.Text = "MNCLBA"
        '
        '_lbl_50
        '
        Me._lbl_50.AutoSize = True
        Me._lbl_50.BackColor = System.Drawing.Color.Transparent
        Me._lbl_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_50, CType(50, Short))
        Me._lbl_50.Location = New System.Drawing.Point(335, 836)
        Me._lbl_50.Name = "_lbl_50"
        Me._lbl_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_50.Size = New System.Drawing.Size(49, 13)
        Me._lbl_50.TabIndex = 254
        Me._lbl_50.Text = "MOIRCA"
        '
        '_lbl_52
        '
        Me._lbl_52.AutoSize = True
        Me._lbl_52.BackColor = System.Drawing.Color.Transparent
        Me._lbl_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_52, CType(52, Short))
        Me._lbl_52.Location = New System.Drawing.Point(333, 854)
        Me._lbl_52.Name = "_lbl_52"
        Me._lbl_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_52.Size = New System.Drawing.Size(53, 13)
        Me._lbl_52.TabIndex = 253
        Me._lbl_52.Text = "MNRBPE"
        '
        '_lbl_53
        '
        Me._lbl_53.AutoSize = True
        Me._lbl_53.BackColor = System.Drawing.Color.Transparent
        Me._lbl_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_53, CType(53, Short))
        Me._lbl_53.Location = New System.Drawing.Point(227, 866)
        Me._lbl_53.Name = "_lbl_53"
        Me._lbl_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_53.Size = New System.Drawing.Size(53, 13)
        Me._lbl_53.TabIndex = 252
        Me._lbl_53.Text = "MNRBTC"
        '
        '_lbl_54
        '
        Me._lbl_54.AutoSize = True
        Me._lbl_54.BackColor = System.Drawing.Color.Transparent
        Me._lbl_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_54, CType(54, Short))
        Me._lbl_54.Location = New System.Drawing.Point(22, 858)
        Me._lbl_54.Name = "_lbl_54"
        Me._lbl_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_54.Size = New System.Drawing.Size(52, 13)
        Me._lbl_54.TabIndex = 251
        Me._lbl_54.Text = "MNRBAF"
        '
        '_lbl_55
        '
        Me._lbl_55.AutoSize = True
        Me._lbl_55.BackColor = System.Drawing.Color.Transparent
        Me._lbl_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_55, CType(55, Short))
        Me._lbl_55.Location = New System.Drawing.Point(554, 819)
        Me._lbl_55.Name = "_lbl_55"
        Me._lbl_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_55.Size = New System.Drawing.Size(44, 13)
        Me._lbl_55.TabIndex = 250
        Me._lbl_55.Text = "COCOB"
        '
        '_lbl_56
        '
        Me._lbl_56.AutoSize = True
        Me._lbl_56.BackColor = System.Drawing.Color.Transparent
        Me._lbl_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_56, CType(56, Short))
        Me._lbl_56.Location = New System.Drawing.Point(554, 834)
        Me._lbl_56.Name = "_lbl_56"
        Me._lbl_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_56.Size = New System.Drawing.Size(45, 13)
        Me._lbl_56.TabIndex = 249
        Me._lbl_56.Text = "COCOG"
        '
        '_lbl_57
        '
        Me._lbl_57.AutoSize = True
        Me._lbl_57.BackColor = System.Drawing.Color.Transparent
        Me._lbl_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_57, CType(57, Short))
        Me._lbl_57.Location = New System.Drawing.Point(554, 846)
        Me._lbl_57.Name = "_lbl_57"
        Me._lbl_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_57.Size = New System.Drawing.Size(44, 13)
        Me._lbl_57.TabIndex = 248
        Me._lbl_57.Text = "NCCOB"
        '
        '_lbl_58
        '
        Me._lbl_58.AutoSize = True
        Me._lbl_58.BackColor = System.Drawing.Color.Transparent
        Me._lbl_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_58, CType(58, Short))
        Me._lbl_58.Location = New System.Drawing.Point(554, 859)
        Me._lbl_58.Name = "_lbl_58"
        Me._lbl_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_58.Size = New System.Drawing.Size(44, 13)
        Me._lbl_58.TabIndex = 247
        Me._lbl_58.Text = "NCCOK"
        '
        '_lbl_59
        '
        Me._lbl_59.AutoSize = True
        Me._lbl_59.BackColor = System.Drawing.Color.Transparent
        Me._lbl_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_59, CType(59, Short))
        Me._lbl_59.Location = New System.Drawing.Point(554, 873)
        Me._lbl_59.Name = "_lbl_59"
        Me._lbl_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_59.Size = New System.Drawing.Size(51, 13)
        Me._lbl_59.TabIndex = 246
        Me._lbl_59.Text = "LNCOBQ"
        '
        '_lbl2_2
        '
        Me._lbl2_2.AutoSize = True
        Me._lbl2_2.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_2, CType(2, Short))
        Me._lbl2_2.Location = New System.Drawing.Point(37, 1334)
        Me._lbl2_2.Name = "_lbl2_2"
        Me._lbl2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_2.Size = New System.Drawing.Size(43, 13)
        Me._lbl2_2.TabIndex = 202
        Me._lbl2_2.Text = "NTCD1"
        '
        '_lbl2_1
        '
        Me._lbl2_1.AutoSize = True
        Me._lbl2_1.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_1, CType(1, Short))
        Me._lbl2_1.Location = New System.Drawing.Point(37, 1347)
        Me._lbl2_1.Name = "_lbl2_1"
        Me._lbl2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_1.Size = New System.Drawing.Size(46, 13)
        Me._lbl2_1.TabIndex = 201
        Me._lbl2_1.Text = "LDSAJ1"
        '
        '_lbl2_0
        '
        Me._lbl2_0.AutoSize = True
        Me._lbl2_0.BackColor = System.Drawing.Color.Transparent
        Me._lbl2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2.SetIndex(Me._lbl2_0, CType(0, Short))
        Me._lbl2_0.Location = New System.Drawing.Point(37, 1334)
        Me._lbl2_0.Name = "_lbl2_0"
        Me._lbl2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl2_0.Size = New System.Drawing.Size(43, 13)
        Me._lbl2_0.TabIndex = 200
        Me._lbl2_0.Text = "NTCD1"
        '
        '_lbl1_2
        '
        Me._lbl1_2.AutoSize = True
        Me._lbl1_2.BackColor = System.Drawing.Color.Transparent
        Me._lbl1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.SetIndex(Me._lbl1_2, CType(2, Short))
        Me._lbl1_2.Location = New System.Drawing.Point(546, 743)
        Me._lbl1_2.Name = "_lbl1_2"
        Me._lbl1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl1_2.Size = New System.Drawing.Size(52, 13)
        Me._lbl1_2.TabIndex = 199
        Me._lbl1_2.Text = "NDEPKD"
        '
        '_lbl_79
        '
        Me._lbl_79.AutoSize = True
        Me._lbl_79.BackColor = System.Drawing.Color.Transparent
        Me._lbl_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_79, CType(79, Short))
        Me._lbl_79.Location = New System.Drawing.Point(546, 743)
        Me._lbl_79.Name = "_lbl_79"
        Me._lbl_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_79.Size = New System.Drawing.Size(52, 13)
        Me._lbl_79.TabIndex = 198
        Me._lbl_79.Text = "NDEPKD"
        '
        '_lbl_78
        '
        Me._lbl_78.AutoSize = True
        Me._lbl_78.BackColor = System.Drawing.Color.Transparent
        Me._lbl_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_78, CType(78, Short))
        Me._lbl_78.Location = New System.Drawing.Point(546, 743)
        Me._lbl_78.Name = "_lbl_78"
        Me._lbl_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_78.Size = New System.Drawing.Size(52, 13)
        Me._lbl_78.TabIndex = 197
        Me._lbl_78.Text = "NDEPKD"
        '
        '_lbl_77
        '
        Me._lbl_77.AutoSize = True
        Me._lbl_77.BackColor = System.Drawing.Color.Transparent
        Me._lbl_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_77, CType(77, Short))
        Me._lbl_77.Location = New System.Drawing.Point(546, 730)
        Me._lbl_77.Name = "_lbl_77"
        Me._lbl_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_77.Size = New System.Drawing.Size(49, 13)
        Me._lbl_77.TabIndex = 196
        Me._lbl_77.Text = "CCEPEC"
        '
        '_lbl_76
        '
        Me._lbl_76.AutoSize = True
        Me._lbl_76.BackColor = System.Drawing.Color.Transparent
        Me._lbl_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_76, CType(76, Short))
        Me._lbl_76.Location = New System.Drawing.Point(546, 716)
        Me._lbl_76.Name = "_lbl_76"
        Me._lbl_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_76.Size = New System.Drawing.Size(45, 13)
        Me._lbl_76.TabIndex = 195
        Me._lbl_76.Text = "NDEPD"
        '
        '_lbl_75
        '
        Me._lbl_75.AutoSize = True
        Me._lbl_75.BackColor = System.Drawing.Color.Transparent
        Me._lbl_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_75, CType(75, Short))
        Me._lbl_75.Location = New System.Drawing.Point(546, 703)
        Me._lbl_75.Name = "_lbl_75"
        Me._lbl_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_75.Size = New System.Drawing.Size(44, 13)
        Me._lbl_75.TabIndex = 194
        Me._lbl_75.Text = "CICOIM"
        '
        '_lbl_74
        '
        Me._lbl_74.AutoSize = True
        Me._lbl_74.BackColor = System.Drawing.Color.Transparent
        Me._lbl_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_74, CType(74, Short))
        Me._lbl_74.Location = New System.Drawing.Point(546, 690)
        Me._lbl_74.Name = "_lbl_74"
        Me._lbl_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_74.Size = New System.Drawing.Size(45, 13)
        Me._lbl_74.TabIndex = 193
        Me._lbl_74.Text = "DPDIJE"
        '
        '_lbl_73
        '
        Me._lbl_73.AutoSize = True
        Me._lbl_73.BackColor = System.Drawing.Color.Transparent
        Me._lbl_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_73, CType(73, Short))
        Me._lbl_73.Location = New System.Drawing.Point(546, 676)
        Me._lbl_73.Name = "_lbl_73"
        Me._lbl_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lbl_73.Size = New System.Drawing.Size(49, 13)
        Me._lbl_73.TabIndex = 192
        Me._lbl_73.Text = "DPDIME"
        '
        '_lbl_72
        '
        Me._lbl_72.AutoSize = True
        Me._lbl_72.BackColor = System.Drawing.Color.Transparent
        Me._lbl_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._lbl_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl.SetIndex(Me._lbl_72, CType(72, Short))
        Me._lbl_72.Location = New System.Drawing.Point(546, 663)
        Me._lbl_72.Name = "_lbl_72"
    End Sub
#End Region
End Class
