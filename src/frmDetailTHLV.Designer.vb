<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetailTHLV
#Region "Windows Form Designer generated code "
		<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
			MyBase.New()
			'This call is required by the Windows Form Designer.
            InitializeComponent()
			Me.MDIParent = MDIDGI
            MDIDGI.Show()
		End Sub
		'Form overrides dispose to clean up the component list.
		<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
			MyBase.Dispose(Disposing)
		End Sub
		'Required by the Windows Form Designer
		Private components As System.ComponentModel.IContainer
		Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cotistsegp As System.Windows.Forms.TextBox
	Public WithEvents cotistse As System.Windows.Forms.TextBox
	Public WithEvents vltse As System.Windows.Forms.TextBox
    Public WithEvents ttse As System.Windows.Forms.TextBox
    Public WithEvents vltse2 As System.Windows.Forms.TextBox
    Public WithEvents thtse As System.Windows.Forms.TextBox
	Public WithEvents libgemapi As System.Windows.Forms.TextBox
	Public WithEvents esttsenouv As System.Windows.Forms.TextBox
    Public WithEvents txgemapithlv As System.Windows.Forms.TextBox
    Public WithEvents vllocsec As System.Windows.Forms.TextBox
    Public WithEvents cotisgemapi As System.Windows.Forms.TextBox
    Public WithEvents lbl_CGRP As System.Windows.Forms.Label
    Public WithEvents frm_thlv As System.Windows.Forms.Panel
    Public WithEvents txgrp As System.Windows.Forms.TextBox
    Public WithEvents codorigthlv As System.Windows.Forms.TextBox
    Public WithEvents txsynd As System.Windows.Forms.TextBox
    Public WithEvents txcom As System.Windows.Forms.TextBox
    Public WithEvents vllocprin As System.Windows.Forms.TextBox
    Public WithEvents txtseeffective As System.Windows.Forms.TextBox
    Public WithEvents basecom As System.Windows.Forms.TextBox
    Public WithEvents basesynd As System.Windows.Forms.TextBox
    Public WithEvents cotiscom As System.Windows.Forms.TextBox
    Public WithEvents cotissynd As System.Windows.Forms.TextBox
    Public WithEvents invarocc6 As System.Windows.Forms.TextBox
    Public WithEvents invarocc7 As System.Windows.Forms.TextBox
    Public WithEvents invarocc8 As System.Windows.Forms.TextBox
    Public WithEvents invarocc9 As System.Windows.Forms.TextBox
    Public WithEvents invarocc10 As System.Windows.Forms.TextBox
    Public WithEvents invarocc1 As System.Windows.Forms.TextBox
    Public WithEvents invarocc2 As System.Windows.Forms.TextBox
    Public WithEvents invarocc3 As System.Windows.Forms.TextBox
    Public WithEvents invarocc4 As System.Windows.Forms.TextBox
    Public WithEvents invarocc5 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc6 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc7 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc8 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc9 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc10 As System.Windows.Forms.TextBox
    Public WithEvents natureocc6 As System.Windows.Forms.TextBox
    Public WithEvents natureocc7 As System.Windows.Forms.TextBox
    Public WithEvents natureocc8 As System.Windows.Forms.TextBox
    Public WithEvents natureocc9 As System.Windows.Forms.TextBox
    Public WithEvents natureocc10 As System.Windows.Forms.TextBox
    Public WithEvents nblocthlv As System.Windows.Forms.TextBox
    Public WithEvents natureocc1 As System.Windows.Forms.TextBox
    Public WithEvents natureocc2 As System.Windows.Forms.TextBox
    Public WithEvents natureocc3 As System.Windows.Forms.TextBox
    Public WithEvents natureocc4 As System.Windows.Forms.TextBox
    Public WithEvents natureocc5 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc1 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc2 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc3 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc4 As System.Windows.Forms.TextBox
    Public WithEvents valbruteocc5 As System.Windows.Forms.TextBox
    Public WithEvents mtfrais As System.Windows.Forms.TextBox
    Public WithEvents totcotisbrute As System.Windows.Forms.TextBox
    Public WithEvents TotPrelev As System.Windows.Forms.TextBox
    Public WithEvents totrecouv As System.Windows.Forms.TextBox
    Public WithEvents basegrp As System.Windows.Forms.TextBox
    Public WithEvents cotisgrp As System.Windows.Forms.TextBox
    Public WithEvents _Label1_38 As System.Windows.Forms.Label
    Public WithEvents _Label1_39 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_19 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_34 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents lbl_nblocthlv As System.Windows.Forms.Label
    Public WithEvents _Label1_31 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label1_24 As System.Windows.Forms.Label
    Public WithEvents _Label1_26 As System.Windows.Forms.Label
    Public WithEvents _Label1_27 As System.Windows.Forms.Label
    Public WithEvents _Label1_28 As System.Windows.Forms.Label
    Public WithEvents _Label1_30 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.cotistsegp = New System.Windows.Forms.TextBox
        Me.cotistse = New System.Windows.Forms.TextBox
        Me.vltse = New System.Windows.Forms.TextBox
        Me.ttse = New System.Windows.Forms.TextBox
        Me.vltse2 = New System.Windows.Forms.TextBox
        Me.thtse = New System.Windows.Forms.TextBox
        Me.libgemapi = New System.Windows.Forms.TextBox
        Me.esttsenouv = New System.Windows.Forms.TextBox
        Me.txgemapithlv = New System.Windows.Forms.TextBox
        Me.vllocsec = New System.Windows.Forms.TextBox
        Me.cotisgemapi = New System.Windows.Forms.TextBox
        Me.frm_thlv = New System.Windows.Forms.Panel
        Me.lbl_CGRP = New System.Windows.Forms.Label
        Me.txgrp = New System.Windows.Forms.TextBox
        Me.codorigthlv = New System.Windows.Forms.TextBox
        Me.txsynd = New System.Windows.Forms.TextBox
        Me.txcom = New System.Windows.Forms.TextBox
        Me.vllocprin = New System.Windows.Forms.TextBox
        Me.txtseeffective = New System.Windows.Forms.TextBox
        Me.basecom = New System.Windows.Forms.TextBox
        Me.basesynd = New System.Windows.Forms.TextBox
        Me.cotiscom = New System.Windows.Forms.TextBox
        Me.cotissynd = New System.Windows.Forms.TextBox
        Me.invarocc6 = New System.Windows.Forms.TextBox
        Me.invarocc7 = New System.Windows.Forms.TextBox
        Me.invarocc8 = New System.Windows.Forms.TextBox
        Me.invarocc9 = New System.Windows.Forms.TextBox
        Me.invarocc10 = New System.Windows.Forms.TextBox
        Me.invarocc1 = New System.Windows.Forms.TextBox
        Me.invarocc2 = New System.Windows.Forms.TextBox
        Me.invarocc3 = New System.Windows.Forms.TextBox
        Me.invarocc4 = New System.Windows.Forms.TextBox
        Me.invarocc5 = New System.Windows.Forms.TextBox
        Me.valbruteocc6 = New System.Windows.Forms.TextBox
        Me.valbruteocc7 = New System.Windows.Forms.TextBox
        Me.valbruteocc8 = New System.Windows.Forms.TextBox
        Me.valbruteocc9 = New System.Windows.Forms.TextBox
        Me.valbruteocc10 = New System.Windows.Forms.TextBox
        Me.natureocc6 = New System.Windows.Forms.TextBox
        Me.natureocc7 = New System.Windows.Forms.TextBox
        Me.natureocc8 = New System.Windows.Forms.TextBox
        Me.natureocc9 = New System.Windows.Forms.TextBox
        Me.natureocc10 = New System.Windows.Forms.TextBox
        Me.nblocthlv = New System.Windows.Forms.TextBox
        Me.natureocc1 = New System.Windows.Forms.TextBox
        Me.natureocc2 = New System.Windows.Forms.TextBox
        Me.natureocc3 = New System.Windows.Forms.TextBox
        Me.natureocc4 = New System.Windows.Forms.TextBox
        Me.natureocc5 = New System.Windows.Forms.TextBox
        Me.valbruteocc1 = New System.Windows.Forms.TextBox
        Me.valbruteocc2 = New System.Windows.Forms.TextBox
        Me.valbruteocc3 = New System.Windows.Forms.TextBox
        Me.valbruteocc4 = New System.Windows.Forms.TextBox
        Me.valbruteocc5 = New System.Windows.Forms.TextBox
        Me.mtfrais = New System.Windows.Forms.TextBox
        Me.totcotisbrute = New System.Windows.Forms.TextBox
        Me.TotPrelev = New System.Windows.Forms.TextBox
        Me.totrecouv = New System.Windows.Forms.TextBox
        Me.basegrp = New System.Windows.Forms.TextBox
        Me.cotisgrp = New System.Windows.Forms.TextBox
        Me._Label1_38 = New System.Windows.Forms.Label
        Me._Label1_39 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_19 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_34 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.lbl_nblocthlv = New System.Windows.Forms.Label
        Me._Label1_31 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_24 = New System.Windows.Forms.Label
        Me._Label1_26 = New System.Windows.Forms.Label
        Me._Label1_27 = New System.Windows.Forms.Label
        Me._Label1_28 = New System.Windows.Forms.Label
        Me._Label1_30 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.frm_thlv.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1207, 689)
        Me.ShapeContainer1.TabIndex = 86
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(1, 130)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(667, 281)
        '
        'cotistsegp
        '
        Me.cotistsegp.AcceptsReturn = True
        Me.cotistsegp.BackColor = System.Drawing.SystemColors.Window
        Me.cotistsegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cotistsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cotistsegp.Location = New System.Drawing.Point(452, 98)
        Me.cotistsegp.Margin = New System.Windows.Forms.Padding(4)
        Me.cotistsegp.MaxLength = 0
        Me.cotistsegp.Name = "cotistsegp"
        Me.cotistsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cotistsegp.Size = New System.Drawing.Size(92, 22)
        Me.cotistsegp.TabIndex = 85
        Me.cotistsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cotistse
        '
        Me.cotistse.AcceptsReturn = True
        Me.cotistse.BackColor = System.Drawing.SystemColors.Window
        Me.cotistse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cotistse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cotistse.Location = New System.Drawing.Point(356, 98)
        Me.cotistse.Margin = New System.Windows.Forms.Padding(4)
        Me.cotistse.MaxLength = 0
        Me.cotistse.Name = "cotistse"
        Me.cotistse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cotistse.Size = New System.Drawing.Size(88, 22)
        Me.cotistse.TabIndex = 84
        Me.cotistse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vltse
        '
        Me.vltse.AcceptsReturn = True
        Me.vltse.BackColor = System.Drawing.SystemColors.Window
        Me.vltse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vltse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vltse.Location = New System.Drawing.Point(356, 76)
        Me.vltse.Margin = New System.Windows.Forms.Padding(4)
        Me.vltse.MaxLength = 0
        Me.vltse.Name = "vltse"
        Me.vltse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vltse.Size = New System.Drawing.Size(88, 22)
        Me.vltse.TabIndex = 81
        Me.vltse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ttse
        '
        Me.ttse.AcceptsReturn = True
        Me.ttse.BackColor = System.Drawing.SystemColors.Window
        Me.ttse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ttse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ttse.Location = New System.Drawing.Point(356, 54)
        Me.ttse.Margin = New System.Windows.Forms.Padding(4)
        Me.ttse.MaxLength = 0
        Me.ttse.Name = "ttse"
        Me.ttse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ttse.Size = New System.Drawing.Size(88, 22)
        Me.ttse.TabIndex = 80
        Me.ttse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vltse2
        '
        Me.vltse2.AcceptsReturn = True
        Me.vltse2.BackColor = System.Drawing.SystemColors.Window
        Me.vltse2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vltse2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vltse2.Location = New System.Drawing.Point(452, 76)
        Me.vltse2.Margin = New System.Windows.Forms.Padding(4)
        Me.vltse2.MaxLength = 0
        Me.vltse2.Name = "vltse2"
        Me.vltse2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vltse2.Size = New System.Drawing.Size(92, 22)
        Me.vltse2.TabIndex = 79
        Me.vltse2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'thtse
        '
        Me.thtse.AcceptsReturn = True
        Me.thtse.BackColor = System.Drawing.SystemColors.Window
        Me.thtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.thtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.thtse.Location = New System.Drawing.Point(452, 54)
        Me.thtse.Margin = New System.Windows.Forms.Padding(4)
        Me.thtse.MaxLength = 0
        Me.thtse.Name = "thtse"
        Me.thtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.thtse.Size = New System.Drawing.Size(92, 22)
        Me.thtse.TabIndex = 78
        Me.thtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'libgemapi
        '
        Me.libgemapi.AcceptsReturn = True
        Me.libgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.libgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libgemapi.Location = New System.Drawing.Point(949, 640)
        Me.libgemapi.Margin = New System.Windows.Forms.Padding(4)
        Me.libgemapi.MaxLength = 0
        Me.libgemapi.Name = "libgemapi"
        Me.libgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libgemapi.Size = New System.Drawing.Size(96, 22)
        Me.libgemapi.TabIndex = 76
        '
        'esttsenouv
        '
        Me.esttsenouv.AcceptsReturn = True
        Me.esttsenouv.BackColor = System.Drawing.SystemColors.Window
        Me.esttsenouv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.esttsenouv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.esttsenouv.Location = New System.Drawing.Point(453, 128)
        Me.esttsenouv.Margin = New System.Windows.Forms.Padding(4)
        Me.esttsenouv.MaxLength = 0
        Me.esttsenouv.Name = "esttsenouv"
        Me.esttsenouv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.esttsenouv.Size = New System.Drawing.Size(113, 22)
        Me.esttsenouv.TabIndex = 75
        Me.esttsenouv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txgemapithlv
        '
        Me.txgemapithlv.AcceptsReturn = True
        Me.txgemapithlv.BackColor = System.Drawing.SystemColors.Window
        Me.txgemapithlv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txgemapithlv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txgemapithlv.Location = New System.Drawing.Point(553, 54)
        Me.txgemapithlv.Margin = New System.Windows.Forms.Padding(4)
        Me.txgemapithlv.MaximumSize = New System.Drawing.Size(118, 22)
        Me.txgemapithlv.MaxLength = 0
        Me.txgemapithlv.Name = "txgemapithlv"
        Me.txgemapithlv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txgemapithlv.Size = New System.Drawing.Size(88, 22)
        Me.txgemapithlv.TabIndex = 74
        Me.txgemapithlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vllocsec
        '
        Me.vllocsec.AcceptsReturn = True
        Me.vllocsec.BackColor = System.Drawing.SystemColors.Window
        Me.vllocsec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vllocsec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vllocsec.Location = New System.Drawing.Point(553, 76)
        Me.vllocsec.Margin = New System.Windows.Forms.Padding(4)
        Me.vllocsec.MaxLength = 0
        Me.vllocsec.Name = "vllocsec"
        Me.vllocsec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vllocsec.Size = New System.Drawing.Size(88, 22)
        Me.vllocsec.TabIndex = 73
        Me.vllocsec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cotisgemapi
        '
        Me.cotisgemapi.AcceptsReturn = True
        Me.cotisgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.cotisgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cotisgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cotisgemapi.Location = New System.Drawing.Point(555, 98)
        Me.cotisgemapi.Margin = New System.Windows.Forms.Padding(4)
        Me.cotisgemapi.MaxLength = 0
        Me.cotisgemapi.Name = "cotisgemapi"
        Me.cotisgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cotisgemapi.Size = New System.Drawing.Size(88, 22)
        Me.cotisgemapi.TabIndex = 72
        Me.cotisgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frm_thlv
        '
        Me.frm_thlv.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.frm_thlv.Controls.Add(Me.lbl_CGRP)
        Me.frm_thlv.Cursor = System.Windows.Forms.Cursors.Default
        Me.frm_thlv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm_thlv.Location = New System.Drawing.Point(149, 561)
        Me.frm_thlv.Margin = New System.Windows.Forms.Padding(4)
        Me.frm_thlv.Name = "frm_thlv"
        Me.frm_thlv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm_thlv.Size = New System.Drawing.Size(396, 119)
        Me.frm_thlv.TabIndex = 62
        Me.frm_thlv.Text = "Frame1"
        Me.frm_thlv.Visible = False
        '
        'lbl_CGRP
        '
        Me.lbl_CGRP.AutoSize = True
        Me.lbl_CGRP.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.lbl_CGRP.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_CGRP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_CGRP.Location = New System.Drawing.Point(0, 0)
        Me.lbl_CGRP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_CGRP.Name = "lbl_CGRP"
        Me.lbl_CGRP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_CGRP.Size = New System.Drawing.Size(516, 17)
        Me.lbl_CGRP.TabIndex = 63
        Me.lbl_CGRP.Text = "Vous n'avez pas accès à ces informations ou il n'y a pas de données à consulter"
        Me.lbl_CGRP.Visible = False
        '
        'txgrp
        '
        Me.txgrp.AcceptsReturn = True
        Me.txgrp.BackColor = System.Drawing.SystemColors.Window
        Me.txgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txgrp.Location = New System.Drawing.Point(260, 54)
        Me.txgrp.Margin = New System.Windows.Forms.Padding(4)
        Me.txgrp.MaxLength = 0
        Me.txgrp.Name = "txgrp"
        Me.txgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txgrp.Size = New System.Drawing.Size(88, 22)
        Me.txgrp.TabIndex = 66
        Me.txgrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'codorigthlv
        '
        Me.codorigthlv.AcceptsReturn = True
        Me.codorigthlv.BackColor = System.Drawing.SystemColors.Window
        Me.codorigthlv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.codorigthlv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.codorigthlv.Location = New System.Drawing.Point(1077, 640)
        Me.codorigthlv.Margin = New System.Windows.Forms.Padding(4)
        Me.codorigthlv.MaxLength = 0
        Me.codorigthlv.Name = "codorigthlv"
        Me.codorigthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.codorigthlv.Size = New System.Drawing.Size(96, 22)
        Me.codorigthlv.TabIndex = 64
        '
        'txsynd
        '
        Me.txsynd.AcceptsReturn = True
        Me.txsynd.BackColor = System.Drawing.SystemColors.Window
        Me.txsynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txsynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txsynd.Location = New System.Drawing.Point(164, 54)
        Me.txsynd.Margin = New System.Windows.Forms.Padding(4)
        Me.txsynd.MaximumSize = New System.Drawing.Size(111, 24)
        Me.txsynd.MaxLength = 0
        Me.txsynd.Name = "txsynd"
        Me.txsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txsynd.Size = New System.Drawing.Size(88, 22)
        Me.txsynd.TabIndex = 60
        Me.txsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txcom
        '
        Me.txcom.AcceptsReturn = True
        Me.txcom.BackColor = System.Drawing.SystemColors.Window
        Me.txcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txcom.Location = New System.Drawing.Point(71, 54)
        Me.txcom.Margin = New System.Windows.Forms.Padding(4)
        Me.txcom.MaximumSize = New System.Drawing.Size(100, 24)
        Me.txcom.MaxLength = 0
        Me.txcom.Name = "txcom"
        Me.txcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txcom.Size = New System.Drawing.Size(88, 22)
        Me.txcom.TabIndex = 59
        Me.txcom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vllocprin
        '
        Me.vllocprin.AcceptsReturn = True
        Me.vllocprin.BackColor = System.Drawing.SystemColors.Window
        Me.vllocprin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vllocprin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vllocprin.Location = New System.Drawing.Point(1003, 57)
        Me.vllocprin.Margin = New System.Windows.Forms.Padding(4)
        Me.vllocprin.MaxLength = 0
        Me.vllocprin.Name = "vllocprin"
        Me.vllocprin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vllocprin.Size = New System.Drawing.Size(117, 22)
        Me.vllocprin.TabIndex = 55
        Me.vllocprin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtseeffective
        '
        Me.txtseeffective.AcceptsReturn = True
        Me.txtseeffective.BackColor = System.Drawing.SystemColors.Window
        Me.txtseeffective.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtseeffective.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtseeffective.Location = New System.Drawing.Point(1000, 263)
        Me.txtseeffective.Margin = New System.Windows.Forms.Padding(4)
        Me.txtseeffective.MaxLength = 0
        Me.txtseeffective.Name = "txtseeffective"
        Me.txtseeffective.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtseeffective.Size = New System.Drawing.Size(117, 22)
        Me.txtseeffective.TabIndex = 54
        Me.txtseeffective.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'basecom
        '
        Me.basecom.AcceptsReturn = True
        Me.basecom.BackColor = System.Drawing.SystemColors.Window
        Me.basecom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.basecom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.basecom.Location = New System.Drawing.Point(71, 76)
        Me.basecom.Margin = New System.Windows.Forms.Padding(4)
        Me.basecom.MaximumSize = New System.Drawing.Size(100, 24)
        Me.basecom.MaxLength = 0
        Me.basecom.Name = "basecom"
        Me.basecom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.basecom.Size = New System.Drawing.Size(88, 22)
        Me.basecom.TabIndex = 53
        Me.basecom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'basesynd
        '
        Me.basesynd.AcceptsReturn = True
        Me.basesynd.BackColor = System.Drawing.SystemColors.Window
        Me.basesynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.basesynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.basesynd.Location = New System.Drawing.Point(164, 76)
        Me.basesynd.Margin = New System.Windows.Forms.Padding(4)
        Me.basesynd.MaximumSize = New System.Drawing.Size(111, 24)
        Me.basesynd.MaxLength = 0
        Me.basesynd.Name = "basesynd"
        Me.basesynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.basesynd.Size = New System.Drawing.Size(88, 22)
        Me.basesynd.TabIndex = 52
        Me.basesynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cotiscom
        '
        Me.cotiscom.AcceptsReturn = True
        Me.cotiscom.BackColor = System.Drawing.SystemColors.Window
        Me.cotiscom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cotiscom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cotiscom.Location = New System.Drawing.Point(71, 98)
        Me.cotiscom.Margin = New System.Windows.Forms.Padding(4)
        Me.cotiscom.MaximumSize = New System.Drawing.Size(100, 24)
        Me.cotiscom.MaxLength = 0
        Me.cotiscom.Name = "cotiscom"
        Me.cotiscom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cotiscom.Size = New System.Drawing.Size(88, 22)
        Me.cotiscom.TabIndex = 51
        Me.cotiscom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cotissynd
        '
        Me.cotissynd.AcceptsReturn = True
        Me.cotissynd.BackColor = System.Drawing.SystemColors.Window
        Me.cotissynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cotissynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cotissynd.Location = New System.Drawing.Point(164, 98)
        Me.cotissynd.Margin = New System.Windows.Forms.Padding(4)
        Me.cotissynd.MaximumSize = New System.Drawing.Size(111, 24)
        Me.cotissynd.MaxLength = 0
        Me.cotissynd.Name = "cotissynd"
        Me.cotissynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cotissynd.Size = New System.Drawing.Size(88, 22)
        Me.cotissynd.TabIndex = 50
        Me.cotissynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'invarocc6
        '
        Me.invarocc6.AcceptsReturn = True
        Me.invarocc6.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc6.Location = New System.Drawing.Point(15, 332)
        Me.invarocc6.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc6.MaxLength = 0
        Me.invarocc6.Name = "invarocc6"
        Me.invarocc6.ReadOnly = True
        Me.invarocc6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc6.Size = New System.Drawing.Size(265, 22)
        Me.invarocc6.TabIndex = 49
        '
        'invarocc7
        '
        Me.invarocc7.AcceptsReturn = True
        Me.invarocc7.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc7.Location = New System.Drawing.Point(15, 362)
        Me.invarocc7.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc7.MaxLength = 0
        Me.invarocc7.Name = "invarocc7"
        Me.invarocc7.ReadOnly = True
        Me.invarocc7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc7.Size = New System.Drawing.Size(265, 22)
        Me.invarocc7.TabIndex = 48
        '
        'invarocc8
        '
        Me.invarocc8.AcceptsReturn = True
        Me.invarocc8.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc8.Location = New System.Drawing.Point(15, 391)
        Me.invarocc8.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc8.MaxLength = 0
        Me.invarocc8.Name = "invarocc8"
        Me.invarocc8.ReadOnly = True
        Me.invarocc8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc8.Size = New System.Drawing.Size(265, 22)
        Me.invarocc8.TabIndex = 47
        '
        'invarocc9
        '
        Me.invarocc9.AcceptsReturn = True
        Me.invarocc9.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc9.Location = New System.Drawing.Point(15, 421)
        Me.invarocc9.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc9.MaxLength = 0
        Me.invarocc9.Name = "invarocc9"
        Me.invarocc9.ReadOnly = True
        Me.invarocc9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc9.Size = New System.Drawing.Size(265, 22)
        Me.invarocc9.TabIndex = 46
        '
        'invarocc10
        '
        Me.invarocc10.AcceptsReturn = True
        Me.invarocc10.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc10.Location = New System.Drawing.Point(15, 448)
        Me.invarocc10.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc10.MaxLength = 0
        Me.invarocc10.Name = "invarocc10"
        Me.invarocc10.ReadOnly = True
        Me.invarocc10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc10.Size = New System.Drawing.Size(265, 22)
        Me.invarocc10.TabIndex = 45
        '
        'invarocc1
        '
        Me.invarocc1.AcceptsReturn = True
        Me.invarocc1.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc1.Location = New System.Drawing.Point(15, 187)
        Me.invarocc1.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc1.MaxLength = 0
        Me.invarocc1.Name = "invarocc1"
        Me.invarocc1.ReadOnly = True
        Me.invarocc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc1.Size = New System.Drawing.Size(265, 22)
        Me.invarocc1.TabIndex = 44
        '
        'invarocc2
        '
        Me.invarocc2.AcceptsReturn = True
        Me.invarocc2.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc2.Location = New System.Drawing.Point(15, 217)
        Me.invarocc2.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc2.MaxLength = 0
        Me.invarocc2.Name = "invarocc2"
        Me.invarocc2.ReadOnly = True
        Me.invarocc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc2.Size = New System.Drawing.Size(265, 22)
        Me.invarocc2.TabIndex = 43
        '
        'invarocc3
        '
        Me.invarocc3.AcceptsReturn = True
        Me.invarocc3.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc3.Location = New System.Drawing.Point(15, 246)
        Me.invarocc3.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc3.MaxLength = 0
        Me.invarocc3.Name = "invarocc3"
        Me.invarocc3.ReadOnly = True
        Me.invarocc3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc3.Size = New System.Drawing.Size(265, 22)
        Me.invarocc3.TabIndex = 42
        '
        'invarocc4
        '
        Me.invarocc4.AcceptsReturn = True
        Me.invarocc4.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc4.Location = New System.Drawing.Point(15, 274)
        Me.invarocc4.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc4.MaxLength = 0
        Me.invarocc4.Name = "invarocc4"
        Me.invarocc4.ReadOnly = True
        Me.invarocc4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc4.Size = New System.Drawing.Size(265, 22)
        Me.invarocc4.TabIndex = 41
        '
        'invarocc5
        '
        Me.invarocc5.AcceptsReturn = True
        Me.invarocc5.BackColor = System.Drawing.SystemColors.Window
        Me.invarocc5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.invarocc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.invarocc5.Location = New System.Drawing.Point(15, 303)
        Me.invarocc5.Margin = New System.Windows.Forms.Padding(4)
        Me.invarocc5.MaxLength = 0
        Me.invarocc5.Name = "invarocc5"
        Me.invarocc5.ReadOnly = True
        Me.invarocc5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.invarocc5.Size = New System.Drawing.Size(265, 22)
        Me.invarocc5.TabIndex = 40
        '
        'valbruteocc6
        '
        Me.valbruteocc6.AcceptsReturn = True
        Me.valbruteocc6.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc6.Location = New System.Drawing.Point(607, 332)
        Me.valbruteocc6.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc6.MaxLength = 0
        Me.valbruteocc6.Name = "valbruteocc6"
        Me.valbruteocc6.ReadOnly = True
        Me.valbruteocc6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc6.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc6.TabIndex = 39
        '
        'valbruteocc7
        '
        Me.valbruteocc7.AcceptsReturn = True
        Me.valbruteocc7.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc7.Location = New System.Drawing.Point(607, 362)
        Me.valbruteocc7.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc7.MaxLength = 0
        Me.valbruteocc7.Name = "valbruteocc7"
        Me.valbruteocc7.ReadOnly = True
        Me.valbruteocc7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc7.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc7.TabIndex = 38
        '
        'valbruteocc8
        '
        Me.valbruteocc8.AcceptsReturn = True
        Me.valbruteocc8.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc8.Location = New System.Drawing.Point(607, 391)
        Me.valbruteocc8.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc8.MaxLength = 0
        Me.valbruteocc8.Name = "valbruteocc8"
        Me.valbruteocc8.ReadOnly = True
        Me.valbruteocc8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc8.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc8.TabIndex = 37
        '
        'valbruteocc9
        '
        Me.valbruteocc9.AcceptsReturn = True
        Me.valbruteocc9.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc9.Location = New System.Drawing.Point(607, 421)
        Me.valbruteocc9.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc9.MaxLength = 0
        Me.valbruteocc9.Name = "valbruteocc9"
        Me.valbruteocc9.ReadOnly = True
        Me.valbruteocc9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc9.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc9.TabIndex = 36
        '
        'valbruteocc10
        '
        Me.valbruteocc10.AcceptsReturn = True
        Me.valbruteocc10.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc10.Location = New System.Drawing.Point(607, 448)
        Me.valbruteocc10.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc10.MaxLength = 0
        Me.valbruteocc10.Name = "valbruteocc10"
        Me.valbruteocc10.ReadOnly = True
        Me.valbruteocc10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc10.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc10.TabIndex = 35
        '
        'natureocc6
        '
        Me.natureocc6.AcceptsReturn = True
        Me.natureocc6.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc6.Location = New System.Drawing.Point(309, 332)
        Me.natureocc6.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc6.MaxLength = 0
        Me.natureocc6.Name = "natureocc6"
        Me.natureocc6.ReadOnly = True
        Me.natureocc6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc6.Size = New System.Drawing.Size(265, 22)
        Me.natureocc6.TabIndex = 34
        '
        'natureocc7
        '
        Me.natureocc7.AcceptsReturn = True
        Me.natureocc7.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc7.Location = New System.Drawing.Point(309, 362)
        Me.natureocc7.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc7.MaxLength = 0
        Me.natureocc7.Name = "natureocc7"
        Me.natureocc7.ReadOnly = True
        Me.natureocc7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc7.Size = New System.Drawing.Size(265, 22)
        Me.natureocc7.TabIndex = 33
        '
        'natureocc8
        '
        Me.natureocc8.AcceptsReturn = True
        Me.natureocc8.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc8.Location = New System.Drawing.Point(309, 391)
        Me.natureocc8.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc8.MaxLength = 0
        Me.natureocc8.Name = "natureocc8"
        Me.natureocc8.ReadOnly = True
        Me.natureocc8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc8.Size = New System.Drawing.Size(265, 22)
        Me.natureocc8.TabIndex = 32
        '
        'natureocc9
        '
        Me.natureocc9.AcceptsReturn = True
        Me.natureocc9.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc9.Location = New System.Drawing.Point(309, 421)
        Me.natureocc9.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc9.MaxLength = 0
        Me.natureocc9.Name = "natureocc9"
        Me.natureocc9.ReadOnly = True
        Me.natureocc9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc9.Size = New System.Drawing.Size(265, 22)
        Me.natureocc9.TabIndex = 31
        '
        'natureocc10
        '
        Me.natureocc10.AcceptsReturn = True
        Me.natureocc10.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc10.Location = New System.Drawing.Point(309, 448)
        Me.natureocc10.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc10.MaxLength = 0
        Me.natureocc10.Name = "natureocc10"
        Me.natureocc10.ReadOnly = True
        Me.natureocc10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc10.Size = New System.Drawing.Size(265, 22)
        Me.natureocc10.TabIndex = 30
        '
        'nblocthlv
        '
        Me.nblocthlv.AcceptsReturn = True
        Me.nblocthlv.BackColor = System.Drawing.SystemColors.Window
        Me.nblocthlv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nblocthlv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nblocthlv.Location = New System.Drawing.Point(96, 133)
        Me.nblocthlv.Margin = New System.Windows.Forms.Padding(4)
        Me.nblocthlv.MaxLength = 0
        Me.nblocthlv.Name = "nblocthlv"
        Me.nblocthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nblocthlv.Size = New System.Drawing.Size(59, 22)
        Me.nblocthlv.TabIndex = 29
        Me.nblocthlv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'natureocc1
        '
        Me.natureocc1.AcceptsReturn = True
        Me.natureocc1.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc1.Location = New System.Drawing.Point(309, 186)
        Me.natureocc1.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc1.MaxLength = 0
        Me.natureocc1.Name = "natureocc1"
        Me.natureocc1.ReadOnly = True
        Me.natureocc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc1.Size = New System.Drawing.Size(265, 22)
        Me.natureocc1.TabIndex = 24
        '
        'natureocc2
        '
        Me.natureocc2.AcceptsReturn = True
        Me.natureocc2.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc2.Location = New System.Drawing.Point(309, 215)
        Me.natureocc2.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc2.MaxLength = 0
        Me.natureocc2.Name = "natureocc2"
        Me.natureocc2.ReadOnly = True
        Me.natureocc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc2.Size = New System.Drawing.Size(265, 22)
        Me.natureocc2.TabIndex = 23
        '
        'natureocc3
        '
        Me.natureocc3.AcceptsReturn = True
        Me.natureocc3.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc3.Location = New System.Drawing.Point(309, 245)
        Me.natureocc3.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc3.MaxLength = 0
        Me.natureocc3.Name = "natureocc3"
        Me.natureocc3.ReadOnly = True
        Me.natureocc3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc3.Size = New System.Drawing.Size(265, 22)
        Me.natureocc3.TabIndex = 22
        '
        'natureocc4
        '
        Me.natureocc4.AcceptsReturn = True
        Me.natureocc4.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc4.Location = New System.Drawing.Point(309, 273)
        Me.natureocc4.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc4.MaxLength = 0
        Me.natureocc4.Name = "natureocc4"
        Me.natureocc4.ReadOnly = True
        Me.natureocc4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc4.Size = New System.Drawing.Size(265, 22)
        Me.natureocc4.TabIndex = 21
        '
        'natureocc5
        '
        Me.natureocc5.AcceptsReturn = True
        Me.natureocc5.BackColor = System.Drawing.SystemColors.Window
        Me.natureocc5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.natureocc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.natureocc5.Location = New System.Drawing.Point(309, 302)
        Me.natureocc5.Margin = New System.Windows.Forms.Padding(4)
        Me.natureocc5.MaxLength = 0
        Me.natureocc5.Name = "natureocc5"
        Me.natureocc5.ReadOnly = True
        Me.natureocc5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natureocc5.Size = New System.Drawing.Size(265, 22)
        Me.natureocc5.TabIndex = 20
        '
        'valbruteocc1
        '
        Me.valbruteocc1.AcceptsReturn = True
        Me.valbruteocc1.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc1.Location = New System.Drawing.Point(607, 186)
        Me.valbruteocc1.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc1.MaxLength = 0
        Me.valbruteocc1.Name = "valbruteocc1"
        Me.valbruteocc1.ReadOnly = True
        Me.valbruteocc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc1.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc1.TabIndex = 19
        '
        'valbruteocc2
        '
        Me.valbruteocc2.AcceptsReturn = True
        Me.valbruteocc2.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc2.Location = New System.Drawing.Point(607, 215)
        Me.valbruteocc2.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc2.MaxLength = 0
        Me.valbruteocc2.Name = "valbruteocc2"
        Me.valbruteocc2.ReadOnly = True
        Me.valbruteocc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc2.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc2.TabIndex = 18
        '
        'valbruteocc3
        '
        Me.valbruteocc3.AcceptsReturn = True
        Me.valbruteocc3.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc3.Location = New System.Drawing.Point(607, 245)
        Me.valbruteocc3.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc3.MaxLength = 0
        Me.valbruteocc3.Name = "valbruteocc3"
        Me.valbruteocc3.ReadOnly = True
        Me.valbruteocc3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc3.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc3.TabIndex = 17
        '
        'valbruteocc4
        '
        Me.valbruteocc4.AcceptsReturn = True
        Me.valbruteocc4.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc4.Location = New System.Drawing.Point(607, 273)
        Me.valbruteocc4.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc4.MaxLength = 0
        Me.valbruteocc4.Name = "valbruteocc4"
        Me.valbruteocc4.ReadOnly = True
        Me.valbruteocc4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc4.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc4.TabIndex = 16
        '
        'valbruteocc5
        '
        Me.valbruteocc5.AcceptsReturn = True
        Me.valbruteocc5.BackColor = System.Drawing.SystemColors.Window
        Me.valbruteocc5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.valbruteocc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.valbruteocc5.Location = New System.Drawing.Point(607, 302)
        Me.valbruteocc5.Margin = New System.Windows.Forms.Padding(4)
        Me.valbruteocc5.MaxLength = 0
        Me.valbruteocc5.Name = "valbruteocc5"
        Me.valbruteocc5.ReadOnly = True
        Me.valbruteocc5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.valbruteocc5.Size = New System.Drawing.Size(265, 22)
        Me.valbruteocc5.TabIndex = 15
        '
        'mtfrais
        '
        Me.mtfrais.AcceptsReturn = True
        Me.mtfrais.BackColor = System.Drawing.SystemColors.Window
        Me.mtfrais.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mtfrais.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mtfrais.Location = New System.Drawing.Point(783, 66)
        Me.mtfrais.Margin = New System.Windows.Forms.Padding(4)
        Me.mtfrais.MaxLength = 0
        Me.mtfrais.Name = "mtfrais"
        Me.mtfrais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mtfrais.Size = New System.Drawing.Size(97, 22)
        Me.mtfrais.TabIndex = 4
        Me.mtfrais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcotisbrute
        '
        Me.totcotisbrute.AcceptsReturn = True
        Me.totcotisbrute.BackColor = System.Drawing.SystemColors.Window
        Me.totcotisbrute.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcotisbrute.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcotisbrute.Location = New System.Drawing.Point(783, 37)
        Me.totcotisbrute.Margin = New System.Windows.Forms.Padding(4)
        Me.totcotisbrute.MaxLength = 0
        Me.totcotisbrute.Name = "totcotisbrute"
        Me.totcotisbrute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcotisbrute.Size = New System.Drawing.Size(97, 22)
        Me.totcotisbrute.TabIndex = 3
        Me.totcotisbrute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TotPrelev
        '
        Me.TotPrelev.AcceptsReturn = True
        Me.TotPrelev.BackColor = System.Drawing.SystemColors.Window
        Me.TotPrelev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TotPrelev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TotPrelev.Location = New System.Drawing.Point(768, 620)
        Me.TotPrelev.Margin = New System.Windows.Forms.Padding(4)
        Me.TotPrelev.MaxLength = 0
        Me.TotPrelev.Name = "TotPrelev"
        Me.TotPrelev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotPrelev.Size = New System.Drawing.Size(112, 22)
        Me.TotPrelev.TabIndex = 2
        Me.TotPrelev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TotPrelev.Visible = False
        '
        'totrecouv
        '
        Me.totrecouv.AcceptsReturn = True
        Me.totrecouv.BackColor = System.Drawing.SystemColors.Window
        Me.totrecouv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totrecouv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totrecouv.Location = New System.Drawing.Point(783, 98)
        Me.totrecouv.Margin = New System.Windows.Forms.Padding(4)
        Me.totrecouv.MaxLength = 0
        Me.totrecouv.Name = "totrecouv"
        Me.totrecouv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totrecouv.Size = New System.Drawing.Size(97, 22)
        Me.totrecouv.TabIndex = 1
        Me.totrecouv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'basegrp
        '
        Me.basegrp.AcceptsReturn = True
        Me.basegrp.BackColor = System.Drawing.SystemColors.Window
        Me.basegrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.basegrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.basegrp.Location = New System.Drawing.Point(260, 76)
        Me.basegrp.Margin = New System.Windows.Forms.Padding(4)
        Me.basegrp.MaxLength = 0
        Me.basegrp.Name = "basegrp"
        Me.basegrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.basegrp.Size = New System.Drawing.Size(88, 22)
        Me.basegrp.TabIndex = 67
        Me.basegrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cotisgrp
        '
        Me.cotisgrp.AcceptsReturn = True
        Me.cotisgrp.BackColor = System.Drawing.SystemColors.Window
        Me.cotisgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cotisgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cotisgrp.Location = New System.Drawing.Point(260, 98)
        Me.cotisgrp.Margin = New System.Windows.Forms.Padding(4)
        Me.cotisgrp.MaxLength = 0
        Me.cotisgrp.Name = "cotisgrp"
        Me.cotisgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cotisgrp.Size = New System.Drawing.Size(88, 22)
        Me.cotisgrp.TabIndex = 68
        Me.cotisgrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label1_38
        '
        Me._Label1_38.BackColor = System.Drawing.Color.Transparent
        Me._Label1_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_38, CType(38, Short))
        Me._Label1_38.Location = New System.Drawing.Point(352, 30)
        Me._Label1_38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_38.Name = "_Label1_38"
        Me._Label1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_38.Size = New System.Drawing.Size(95, 20)
        Me._Label1_38.TabIndex = 83
        Me._Label1_38.Text = "TSE*"
        Me._Label1_38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_39
        '
        Me._Label1_39.BackColor = System.Drawing.Color.Transparent
        Me._Label1_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_39, CType(39, Short))
        Me._Label1_39.Location = New System.Drawing.Point(448, 30)
        Me._Label1_39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_39.Name = "_Label1_39"
        Me._Label1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_39.Size = New System.Drawing.Size(101, 20)
        Me._Label1_39.TabIndex = 82
        Me._Label1_39.Text = "TSE autres*"
        Me._Label1_39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(939, 601)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(113, 77)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Code origine GEMAPI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Visible = False
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(549, 30)
        Me._Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(95, 20)
        Me._Label1_7.TabIndex = 71
        Me._Label1_7.Text = "GEMAPI"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(69, 30)
        Me._Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(90, 20)
        Me._Label1_6.TabIndex = 70
        Me._Label1_6.Text = "Commune"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(256, 30)
        Me._Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(95, 20)
        Me._Label1_5.TabIndex = 69
        Me._Label1_5.Text = "Inter-Co"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(1067, 601)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(113, 77)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "Code origine THLV"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.Visible = False
        '
        '_Label1_4
        '
        Me._Label1_4.AutoSize = True
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(11, 59)
        Me._Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(39, 17)
        Me._Label1_4.TabIndex = 61
        Me._Label1_4.Text = "Taux"
        '
        '_Label1_19
        '
        Me._Label1_19.BackColor = System.Drawing.Color.Transparent
        Me._Label1_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(985, 30)
        Me._Label1_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(150, 59)
        Me._Label1_19.TabIndex = 58
        Me._Label1_19.Text = "VL Loc bat princ."
        Me._Label1_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(981, 106)
        Me._Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(150, 59)
        Me._Label1_3.TabIndex = 57
        Me._Label1_3.Text = "VL Loc bat sec."
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_34
        '
        Me._Label1_34.BackColor = System.Drawing.Color.Transparent
        Me._Label1_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_34, CType(34, Short))
        Me._Label1_34.Location = New System.Drawing.Point(989, 234)
        Me._Label1_34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_34.Name = "_Label1_34"
        Me._Label1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_34.Size = New System.Drawing.Size(150, 59)
        Me._Label1_34.TabIndex = 56
        Me._Label1_34.Text = "Tx TSE effective"
        Me._Label1_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(303, 160)
        Me._Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(297, 345)
        Me._Label1_1.TabIndex = 27
        Me._Label1_1.Text = "Nature"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(593, 160)
        Me._Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(297, 345)
        Me._Label1_2.TabIndex = 26
        Me._Label1_2.Text = "VL Taxée"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_nblocthlv
        '
        Me.lbl_nblocthlv.AutoSize = True
        Me.lbl_nblocthlv.BackColor = System.Drawing.Color.Transparent
        Me.lbl_nblocthlv.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_nblocthlv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_nblocthlv.Location = New System.Drawing.Point(25, 138)
        Me.lbl_nblocthlv.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_nblocthlv.MaximumSize = New System.Drawing.Size(65, 17)
        Me.lbl_nblocthlv.Name = "lbl_nblocthlv"
        Me.lbl_nblocthlv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_nblocthlv.Size = New System.Drawing.Size(61, 17)
        Me.lbl_nblocthlv.TabIndex = 25
        Me.lbl_nblocthlv.Text = "Locaux :"
        Me.lbl_nblocthlv.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_31
        '
        Me._Label1_31.BackColor = System.Drawing.Color.Transparent
        Me._Label1_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_31, CType(31, Short))
        Me._Label1_31.Location = New System.Drawing.Point(160, 30)
        Me._Label1_31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_31.Name = "_Label1_31"
        Me._Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_31.Size = New System.Drawing.Size(95, 20)
        Me._Label1_31.TabIndex = 13
        Me._Label1_31.Text = "Syndicat"
        Me._Label1_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_10
        '
        Me._Label1_10.AutoSize = True
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(693, 630)
        Me._Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(52, 17)
        Me._Label1_10.TabIndex = 12
        Me._Label1_10.Text = "Prélèvt"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_10.Visible = False
        '
        '_Label1_24
        '
        Me._Label1_24.AutoSize = True
        Me._Label1_24.BackColor = System.Drawing.Color.Transparent
        Me._Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
        Me._Label1_24.Location = New System.Drawing.Point(11, 79)
        Me._Label1_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_24.Name = "_Label1_24"
        Me._Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_24.Size = New System.Drawing.Size(47, 17)
        Me._Label1_24.TabIndex = 11
        Me._Label1_24.Text = "Bases"
        '
        '_Label1_26
        '
        Me._Label1_26.AutoSize = True
        Me._Label1_26.BackColor = System.Drawing.Color.Transparent
        Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_26, CType(26, Short))
        Me._Label1_26.Location = New System.Drawing.Point(11, 98)
        Me._Label1_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_26.Name = "_Label1_26"
        Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_26.Size = New System.Drawing.Size(39, 17)
        Me._Label1_26.TabIndex = 10
        Me._Label1_26.Text = "Cotis"
        Me._Label1_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_27
        '
        Me._Label1_27.AutoSize = True
        Me._Label1_27.BackColor = System.Drawing.Color.Transparent
        Me._Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_27, CType(27, Short))
        Me._Label1_27.Location = New System.Drawing.Point(647, 37)
        Me._Label1_27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_27.MaximumSize = New System.Drawing.Size(152, 17)
        Me._Label1_27.Name = "_Label1_27"
        Me._Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_27.Size = New System.Drawing.Size(102, 17)
        Me._Label1_27.TabIndex = 9
        Me._Label1_27.Text = "Tot Cotisations"
        Me._Label1_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_28
        '
        Me._Label1_28.AutoSize = True
        Me._Label1_28.BackColor = System.Drawing.Color.Transparent
        Me._Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_28, CType(28, Short))
        Me._Label1_28.Location = New System.Drawing.Point(661, 66)
        Me._Label1_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_28.MaximumSize = New System.Drawing.Size(101, 17)
        Me._Label1_28.Name = "_Label1_28"
        Me._Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_28.Size = New System.Drawing.Size(39, 17)
        Me._Label1_28.TabIndex = 8
        Me._Label1_28.Text = "Frais"
        '
        '_Label1_30
        '
        Me._Label1_30.AutoSize = True
        Me._Label1_30.BackColor = System.Drawing.Color.Transparent
        Me._Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_30, CType(30, Short))
        Me._Label1_30.Location = New System.Drawing.Point(652, 98)
        Me._Label1_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_30.MaximumSize = New System.Drawing.Size(152, 17)
        Me._Label1_30.Name = "_Label1_30"
        Me._Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_30.Size = New System.Drawing.Size(63, 17)
        Me._Label1_30.TabIndex = 7
        Me._Label1_30.Text = "Tot MER"
        Me._Label1_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(5, 30)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(65, 20)
        Me.Label7.TabIndex = 5
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(4, 0)
        Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(889, 23)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "DETAIL THLV"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(1, 160)
        Me._Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(303, 345)
        Me._Label1_0.TabIndex = 28
        Me._Label1_0.Text = "Invariant"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(5, 50)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 76)
        Me.Label3.TabIndex = 87
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(69, 50)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(90, 76)
        Me.Label4.TabIndex = 88
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(160, 50)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(95, 76)
        Me.Label5.TabIndex = 89
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(256, 50)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(95, 76)
        Me.Label6.TabIndex = 90
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(352, 50)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(95, 76)
        Me.Label8.TabIndex = 91
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(448, 50)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(101, 76)
        Me.Label9.TabIndex = 92
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(549, 50)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(95, 76)
        Me.Label10.TabIndex = 93
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(644, 30)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(137, 96)
        Me.Label11.TabIndex = 94
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(779, 30)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(114, 96)
        Me.Label13.TabIndex = 95
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(603, 132)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(253, 25)
        Me.Label39.TabIndex = 177
        Me.Label39.Text = "* TSE = Taxe Spéciale d'Equipement"
        '
        'frmDetailTHLV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1207, 689)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.cotistsegp)
        Me.Controls.Add(Me.cotistse)
        Me.Controls.Add(Me.vltse)
        Me.Controls.Add(Me.ttse)
        Me.Controls.Add(Me.vltse2)
        Me.Controls.Add(Me.thtse)
        Me.Controls.Add(Me.libgemapi)
        Me.Controls.Add(Me.esttsenouv)
        Me.Controls.Add(Me.txgemapithlv)
        Me.Controls.Add(Me.vllocsec)
        Me.Controls.Add(Me.cotisgemapi)
        Me.Controls.Add(Me.frm_thlv)
        Me.Controls.Add(Me.txgrp)
        Me.Controls.Add(Me.codorigthlv)
        Me.Controls.Add(Me.txsynd)
        Me.Controls.Add(Me.txcom)
        Me.Controls.Add(Me.vllocprin)
        Me.Controls.Add(Me.txtseeffective)
        Me.Controls.Add(Me.basecom)
        Me.Controls.Add(Me.basesynd)
        Me.Controls.Add(Me.cotiscom)
        Me.Controls.Add(Me.cotissynd)
        Me.Controls.Add(Me.invarocc6)
        Me.Controls.Add(Me.invarocc7)
        Me.Controls.Add(Me.invarocc8)
        Me.Controls.Add(Me.invarocc9)
        Me.Controls.Add(Me.invarocc10)
        Me.Controls.Add(Me.invarocc1)
        Me.Controls.Add(Me.invarocc2)
        Me.Controls.Add(Me.invarocc3)
        Me.Controls.Add(Me.invarocc4)
        Me.Controls.Add(Me.invarocc5)
        Me.Controls.Add(Me.valbruteocc6)
        Me.Controls.Add(Me.valbruteocc7)
        Me.Controls.Add(Me.valbruteocc8)
        Me.Controls.Add(Me.valbruteocc9)
        Me.Controls.Add(Me.valbruteocc10)
        Me.Controls.Add(Me.natureocc6)
        Me.Controls.Add(Me.natureocc7)
        Me.Controls.Add(Me.natureocc8)
        Me.Controls.Add(Me.natureocc9)
        Me.Controls.Add(Me.natureocc10)
        Me.Controls.Add(Me.nblocthlv)
        Me.Controls.Add(Me.natureocc1)
        Me.Controls.Add(Me.natureocc2)
        Me.Controls.Add(Me.natureocc3)
        Me.Controls.Add(Me.natureocc4)
        Me.Controls.Add(Me.natureocc5)
        Me.Controls.Add(Me.valbruteocc1)
        Me.Controls.Add(Me.valbruteocc2)
        Me.Controls.Add(Me.valbruteocc3)
        Me.Controls.Add(Me.valbruteocc4)
        Me.Controls.Add(Me.valbruteocc5)
        Me.Controls.Add(Me.mtfrais)
        Me.Controls.Add(Me.totcotisbrute)
        Me.Controls.Add(Me.TotPrelev)
        Me.Controls.Add(Me.totrecouv)
        Me.Controls.Add(Me.basegrp)
        Me.Controls.Add(Me.cotisgrp)
        Me.Controls.Add(Me._Label1_38)
        Me.Controls.Add(Me._Label1_39)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_19)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_34)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me.lbl_nblocthlv)
        Me.Controls.Add(Me._Label1_31)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_24)
        Me.Controls.Add(Me._Label1_26)
        Me.Controls.Add(Me._Label1_27)
        Me.Controls.Add(Me._Label1_28)
        Me.Controls.Add(Me._Label1_30)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDetailTHLV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "d"
        Me.frm_thlv.ResumeLayout(False)
        Me.frm_thlv.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
#End Region 
End Class
