<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBasesTP
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = My.Forms.MDIDGI
		My.Forms.MDIDGI.Show()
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
	Public WithEvents cnexcm As System.Windows.Forms.TextBox
	Public WithEvents cnexcc As System.Windows.Forms.TextBox
	Public WithEvents cnex02 As System.Windows.Forms.TextBox
	Public WithEvents cnex01 As System.Windows.Forms.TextBox
	Public WithEvents vbetfrp2 As System.Windows.Forms.TextBox
	Public WithEvents mobs45 As System.Windows.Forms.TextBox
	Public WithEvents mobs35 As System.Windows.Forms.TextBox
	Public WithEvents motpxtif As System.Windows.Forms.TextBox
	Public WithEvents motpxtg As System.Windows.Forms.TextBox
	Public WithEvents mnchxi As System.Windows.Forms.TextBox
	Public WithEvents mnchxm As System.Windows.Forms.TextBox
	Public WithEvents mntpxtif As System.Windows.Forms.TextBox
	Public WithEvents mntpxtg As System.Windows.Forms.TextBox
	Public WithEvents bx003a As System.Windows.Forms.TextBox
	Public WithEvents nbacmo As System.Windows.Forms.TextBox
	Public WithEvents bx003p2 As System.Windows.Forms.TextBox
	Public WithEvents mnbsma As System.Windows.Forms.TextBox
	Public WithEvents bx011 As System.Windows.Forms.TextBox
	Public WithEvents bx003 As System.Windows.Forms.TextBox
	Public WithEvents mbbsr As System.Windows.Forms.TextBox
	Public WithEvents mbbs0 As System.Windows.Forms.TextBox
	Public WithEvents mntpxc As System.Windows.Forms.TextBox
	Public WithEvents mntpxs As System.Windows.Forms.TextBox
	Public WithEvents mntpxt As System.Windows.Forms.TextBox
	Public WithEvents mntpxe As System.Windows.Forms.TextBox
	Public WithEvents motpxc As System.Windows.Forms.TextBox
	Public WithEvents motpxs As System.Windows.Forms.TextBox
	Public WithEvents mobs22 As System.Windows.Forms.TextBox
	Public WithEvents motpxe As System.Windows.Forms.TextBox
	Public WithEvents motpxt As System.Windows.Forms.TextBox
	Public WithEvents mobs20 As System.Windows.Forms.TextBox
	Public WithEvents mobs21 As System.Windows.Forms.TextBox
	Public WithEvents mobs25 As System.Windows.Forms.TextBox
	Public WithEvents moeta2 As System.Windows.Forms.TextBox
	Public WithEvents moetr2 As System.Windows.Forms.TextBox
	Public WithEvents vbetf0 As System.Windows.Forms.TextBox
	Public WithEvents mobs28 As System.Windows.Forms.TextBox
	Public WithEvents mobs27 As System.Windows.Forms.TextBox
	Public WithEvents mbbsav As System.Windows.Forms.TextBox
	Public WithEvents nbetc0 As System.Windows.Forms.TextBox
	Public WithEvents ditp As System.Windows.Forms.TextBox
	Public WithEvents lbl_cnexcm As System.Windows.Forms.Label
	Public WithEvents lbl_cnexcc As System.Windows.Forms.Label
	Public WithEvents lbl_cnex02 As System.Windows.Forms.Label
	Public WithEvents lbl_cnex01 As System.Windows.Forms.Label
	Public WithEvents _Label3_12 As System.Windows.Forms.Label
	Public WithEvents _Label3_11 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_10 As System.Windows.Forms.Label
	Public WithEvents _Label3_9 As System.Windows.Forms.Label
	Public WithEvents _Label3_8 As System.Windows.Forms.Label
	Public WithEvents _Label3_7 As System.Windows.Forms.Label
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_49 As System.Windows.Forms.Label
	Public WithEvents _Label3_50 As System.Windows.Forms.Label
	Public WithEvents _Label3_52 As System.Windows.Forms.Label
	Public WithEvents _Label3_44 As System.Windows.Forms.Label
	Public WithEvents _Label3_43 As System.Windows.Forms.Label
	Public WithEvents _Label3_42 As System.Windows.Forms.Label
	Public WithEvents _Label3_41 As System.Windows.Forms.Label
	Public WithEvents _Label3_47 As System.Windows.Forms.Label
	Public WithEvents _Label3_48 As System.Windows.Forms.Label
	Public WithEvents _Label3_45 As System.Windows.Forms.Label
	Public WithEvents _Label3_29 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_40 As System.Windows.Forms.Label
	Public WithEvents _Surface_10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Label3_55 As System.Windows.Forms.Label
	Public WithEvents _Label3_38 As System.Windows.Forms.Label
	Public WithEvents _Label3_54 As System.Windows.Forms.Label
	Public WithEvents _Label3_39 As System.Windows.Forms.Label
	Public WithEvents _Label3_14 As System.Windows.Forms.Label
	Public WithEvents _Label3_13 As System.Windows.Forms.Label
	Public WithEvents _Surface_15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.cnexcm = New System.Windows.Forms.TextBox
		Me.cnexcc = New System.Windows.Forms.TextBox
		Me.cnex02 = New System.Windows.Forms.TextBox
		Me.cnex01 = New System.Windows.Forms.TextBox
		Me.vbetfrp2 = New System.Windows.Forms.TextBox
		Me.mobs45 = New System.Windows.Forms.TextBox
		Me.mobs35 = New System.Windows.Forms.TextBox
		Me.motpxtif = New System.Windows.Forms.TextBox
		Me.motpxtg = New System.Windows.Forms.TextBox
		Me.mnchxi = New System.Windows.Forms.TextBox
		Me.mnchxm = New System.Windows.Forms.TextBox
		Me.mntpxtif = New System.Windows.Forms.TextBox
		Me.mntpxtg = New System.Windows.Forms.TextBox
		Me.bx003a = New System.Windows.Forms.TextBox
		Me.nbacmo = New System.Windows.Forms.TextBox
		Me.bx003p2 = New System.Windows.Forms.TextBox
		Me.mnbsma = New System.Windows.Forms.TextBox
		Me.bx011 = New System.Windows.Forms.TextBox
		Me.bx003 = New System.Windows.Forms.TextBox
		Me.mbbsr = New System.Windows.Forms.TextBox
		Me.mbbs0 = New System.Windows.Forms.TextBox
		Me.mntpxc = New System.Windows.Forms.TextBox
		Me.mntpxs = New System.Windows.Forms.TextBox
		Me.mntpxt = New System.Windows.Forms.TextBox
		Me.mntpxe = New System.Windows.Forms.TextBox
		Me.motpxc = New System.Windows.Forms.TextBox
		Me.motpxs = New System.Windows.Forms.TextBox
		Me.mobs22 = New System.Windows.Forms.TextBox
		Me.motpxe = New System.Windows.Forms.TextBox
		Me.motpxt = New System.Windows.Forms.TextBox
		Me.mobs20 = New System.Windows.Forms.TextBox
		Me.mobs21 = New System.Windows.Forms.TextBox
		Me.mobs25 = New System.Windows.Forms.TextBox
		Me.moeta2 = New System.Windows.Forms.TextBox
		Me.moetr2 = New System.Windows.Forms.TextBox
		Me.vbetf0 = New System.Windows.Forms.TextBox
		Me.mobs28 = New System.Windows.Forms.TextBox
		Me.mobs27 = New System.Windows.Forms.TextBox
		Me.mbbsav = New System.Windows.Forms.TextBox
		Me.nbetc0 = New System.Windows.Forms.TextBox
		Me.ditp = New System.Windows.Forms.TextBox
		Me.lbl_cnexcm = New System.Windows.Forms.Label
		Me.lbl_cnexcc = New System.Windows.Forms.Label
		Me.lbl_cnex02 = New System.Windows.Forms.Label
		Me.lbl_cnex01 = New System.Windows.Forms.Label
		Me._Label3_12 = New System.Windows.Forms.Label
		Me._Label3_11 = New System.Windows.Forms.Label
		Me._Label3_5 = New System.Windows.Forms.Label
		Me._Label3_10 = New System.Windows.Forms.Label
		Me._Label3_9 = New System.Windows.Forms.Label
		Me._Label3_8 = New System.Windows.Forms.Label
		Me._Label3_7 = New System.Windows.Forms.Label
		Me._Label3_6 = New System.Windows.Forms.Label
		Me._Label3_4 = New System.Windows.Forms.Label
		Me._Label3_3 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label3_49 = New System.Windows.Forms.Label
		Me._Label3_50 = New System.Windows.Forms.Label
		Me._Label3_52 = New System.Windows.Forms.Label
		Me._Label3_44 = New System.Windows.Forms.Label
		Me._Label3_43 = New System.Windows.Forms.Label
		Me._Label3_42 = New System.Windows.Forms.Label
		Me._Label3_41 = New System.Windows.Forms.Label
		Me._Label3_47 = New System.Windows.Forms.Label
		Me._Label3_48 = New System.Windows.Forms.Label
		Me._Label3_45 = New System.Windows.Forms.Label
		Me._Label3_29 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._Label3_40 = New System.Windows.Forms.Label
		Me._Label3_55 = New System.Windows.Forms.Label
		Me._Label3_38 = New System.Windows.Forms.Label
		Me._Label3_54 = New System.Windows.Forms.Label
		Me._Label3_39 = New System.Windows.Forms.Label
		Me._Label3_14 = New System.Windows.Forms.Label
		Me._Label3_13 = New System.Windows.Forms.Label
		Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Surface = New RectangleShapeArray(Me.components)
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_10, Me._Surface_12, Me._Surface_15})
		Me.ShapeContainer1.Size = New System.Drawing.Size(1115, 709)
		Me.ShapeContainer1.TabIndex = 78
		Me.ShapeContainer1.TabStop = False
		'
		'_Surface_10
		'
		Me._Surface_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_10.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_10.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_10, CType(10, Short))
		Me._Surface_10.Location = New System.Drawing.Point(320, 98)
		Me._Surface_10.Name = "_Surface_10"
		Me._Surface_10.Size = New System.Drawing.Size(305, 107)
		'
		'_Surface_12
		'
		Me._Surface_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_12.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_12.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_12.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_12, CType(12, Short))
		Me._Surface_12.Location = New System.Drawing.Point(0, 20)
		Me._Surface_12.Name = "_Surface_12"
		Me._Surface_12.Size = New System.Drawing.Size(625, 181)
		'
		'_Surface_15
		'
		Me._Surface_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Surface_15.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
		Me._Surface_15.BorderColor = System.Drawing.SystemColors.WindowText
		Me._Surface_15.FillColor = System.Drawing.Color.Black
		Me.Surface.SetIndex(Me._Surface_15, CType(15, Short))
		Me._Surface_15.Location = New System.Drawing.Point(0, 204)
		Me._Surface_15.Name = "_Surface_15"
		Me._Surface_15.Size = New System.Drawing.Size(625, 309)
		'
		'cnexcm
		'
		Me.cnexcm.AcceptsReturn = True
		Me.cnexcm.BackColor = System.Drawing.SystemColors.Window
		Me.cnexcm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnexcm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnexcm.Location = New System.Drawing.Point(757, 475)
		Me.cnexcm.Margin = New System.Windows.Forms.Padding(4)
		Me.cnexcm.MaximumSize = New System.Drawing.Size(60, 22)
		Me.cnexcm.MaxLength = 0
		Me.cnexcm.Name = "cnexcm"
		Me.cnexcm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnexcm.Size = New System.Drawing.Size(43, 22)
		Me.cnexcm.TabIndex = 75
		Me.cnexcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cnexcc
		'
		Me.cnexcc.AcceptsReturn = True
		Me.cnexcc.BackColor = System.Drawing.SystemColors.Window
		Me.cnexcc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnexcc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnexcc.Location = New System.Drawing.Point(608, 475)
		Me.cnexcc.Margin = New System.Windows.Forms.Padding(4)
		Me.cnexcc.MaximumSize = New System.Drawing.Size(60, 22)
		Me.cnexcc.MaxLength = 0
		Me.cnexcc.Name = "cnexcc"
		Me.cnexcc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnexcc.Size = New System.Drawing.Size(43, 22)
		Me.cnexcc.TabIndex = 73
		Me.cnexcc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cnex02
		'
		Me.cnex02.AcceptsReturn = True
		Me.cnex02.BackColor = System.Drawing.SystemColors.Window
		Me.cnex02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnex02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnex02.Location = New System.Drawing.Point(459, 475)
		Me.cnex02.Margin = New System.Windows.Forms.Padding(4)
		Me.cnex02.MaximumSize = New System.Drawing.Size(60, 22)
		Me.cnex02.MaxLength = 0
		Me.cnex02.Name = "cnex02"
		Me.cnex02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnex02.Size = New System.Drawing.Size(43, 22)
		Me.cnex02.TabIndex = 71
		Me.cnex02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cnex01
		'
		Me.cnex01.AcceptsReturn = True
		Me.cnex01.BackColor = System.Drawing.SystemColors.Window
		Me.cnex01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cnex01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cnex01.Location = New System.Drawing.Point(309, 475)
		Me.cnex01.Margin = New System.Windows.Forms.Padding(4)
		Me.cnex01.MaximumSize = New System.Drawing.Size(60, 22)
		Me.cnex01.MaxLength = 0
		Me.cnex01.Name = "cnex01"
		Me.cnex01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cnex01.Size = New System.Drawing.Size(43, 22)
		Me.cnex01.TabIndex = 69
		Me.cnex01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vbetfrp2
		'
		Me.vbetfrp2.AcceptsReturn = True
		Me.vbetfrp2.BackColor = System.Drawing.SystemColors.Window
		Me.vbetfrp2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vbetfrp2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vbetfrp2.Location = New System.Drawing.Point(303, 76)
		Me.vbetfrp2.Margin = New System.Windows.Forms.Padding(4)
		Me.vbetfrp2.MaximumSize = New System.Drawing.Size(170, 23)
		Me.vbetfrp2.MaxLength = 0
		Me.vbetfrp2.Name = "vbetfrp2"
		Me.vbetfrp2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vbetfrp2.Size = New System.Drawing.Size(120, 22)
		Me.vbetfrp2.TabIndex = 66
		Me.vbetfrp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs45
		'
		Me.mobs45.AcceptsReturn = True
		Me.mobs45.BackColor = System.Drawing.SystemColors.Window
		Me.mobs45.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs45.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs45.Location = New System.Drawing.Point(661, 401)
		Me.mobs45.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs45.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs45.MaxLength = 0
		Me.mobs45.Name = "mobs45"
		Me.mobs45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs45.Size = New System.Drawing.Size(141, 22)
		Me.mobs45.TabIndex = 65
		Me.mobs45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs35
		'
		Me.mobs35.AcceptsReturn = True
		Me.mobs35.BackColor = System.Drawing.SystemColors.Window
		Me.mobs35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs35.Location = New System.Drawing.Point(661, 377)
		Me.mobs35.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs35.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs35.MaxLength = 0
		Me.mobs35.Name = "mobs35"
		Me.mobs35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs35.Size = New System.Drawing.Size(141, 22)
		Me.mobs35.TabIndex = 64
		Me.mobs35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpxtif
		'
		Me.motpxtif.AcceptsReturn = True
		Me.motpxtif.BackColor = System.Drawing.SystemColors.Window
		Me.motpxtif.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpxtif.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpxtif.Location = New System.Drawing.Point(437, 401)
		Me.motpxtif.Margin = New System.Windows.Forms.Padding(4)
		Me.motpxtif.MaximumSize = New System.Drawing.Size(180, 22)
		Me.motpxtif.MaxLength = 0
		Me.motpxtif.Name = "motpxtif"
		Me.motpxtif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpxtif.Size = New System.Drawing.Size(141, 22)
		Me.motpxtif.TabIndex = 63
		Me.motpxtif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpxtg
		'
		Me.motpxtg.AcceptsReturn = True
		Me.motpxtg.BackColor = System.Drawing.SystemColors.Window
		Me.motpxtg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpxtg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpxtg.Location = New System.Drawing.Point(437, 377)
		Me.motpxtg.Margin = New System.Windows.Forms.Padding(4)
		Me.motpxtg.MaximumSize = New System.Drawing.Size(180, 22)
		Me.motpxtg.MaxLength = 0
		Me.motpxtg.Name = "motpxtg"
		Me.motpxtg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpxtg.Size = New System.Drawing.Size(141, 22)
		Me.motpxtg.TabIndex = 62
		Me.motpxtg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnchxi
		'
		Me.mnchxi.AcceptsReturn = True
		Me.mnchxi.BackColor = System.Drawing.SystemColors.Window
		Me.mnchxi.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchxi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchxi.Location = New System.Drawing.Point(235, 426)
		Me.mnchxi.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchxi.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mnchxi.MaxLength = 0
		Me.mnchxi.Name = "mnchxi"
		Me.mnchxi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchxi.Size = New System.Drawing.Size(141, 22)
		Me.mnchxi.TabIndex = 61
		Me.mnchxi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnchxm
		'
		Me.mnchxm.AcceptsReturn = True
		Me.mnchxm.BackColor = System.Drawing.SystemColors.Window
		Me.mnchxm.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnchxm.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnchxm.Location = New System.Drawing.Point(235, 450)
		Me.mnchxm.Margin = New System.Windows.Forms.Padding(4)
		Me.mnchxm.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mnchxm.MaxLength = 0
		Me.mnchxm.Name = "mnchxm"
		Me.mnchxm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnchxm.Size = New System.Drawing.Size(141, 22)
		Me.mnchxm.TabIndex = 60
		Me.mnchxm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxtif
		'
		Me.mntpxtif.AcceptsReturn = True
		Me.mntpxtif.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxtif.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxtif.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxtif.Location = New System.Drawing.Point(235, 401)
		Me.mntpxtif.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxtif.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mntpxtif.MaxLength = 0
		Me.mntpxtif.Name = "mntpxtif"
		Me.mntpxtif.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxtif.Size = New System.Drawing.Size(141, 22)
		Me.mntpxtif.TabIndex = 59
		Me.mntpxtif.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxtg
		'
		Me.mntpxtg.AcceptsReturn = True
		Me.mntpxtg.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxtg.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxtg.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxtg.Location = New System.Drawing.Point(235, 377)
		Me.mntpxtg.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxtg.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mntpxtg.MaxLength = 0
		Me.mntpxtg.Name = "mntpxtg"
		Me.mntpxtg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxtg.Size = New System.Drawing.Size(141, 22)
		Me.mntpxtg.TabIndex = 58
		Me.mntpxtg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bx003a
		'
		Me.bx003a.AcceptsReturn = True
		Me.bx003a.BackColor = System.Drawing.SystemColors.Window
		Me.bx003a.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bx003a.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bx003a.Location = New System.Drawing.Point(704, 177)
		Me.bx003a.Margin = New System.Windows.Forms.Padding(4)
		Me.bx003a.MaximumSize = New System.Drawing.Size(170, 23)
		Me.bx003a.MaxLength = 0
		Me.bx003a.Name = "bx003a"
		Me.bx003a.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bx003a.Size = New System.Drawing.Size(120, 22)
		Me.bx003a.TabIndex = 54
		Me.bx003a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbacmo
		'
		Me.nbacmo.AcceptsReturn = True
		Me.nbacmo.BackColor = System.Drawing.SystemColors.Window
		Me.nbacmo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbacmo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbacmo.Location = New System.Drawing.Point(303, 126)
		Me.nbacmo.Margin = New System.Windows.Forms.Padding(4)
		Me.nbacmo.MaximumSize = New System.Drawing.Size(170, 23)
		Me.nbacmo.MaxLength = 0
		Me.nbacmo.Name = "nbacmo"
		Me.nbacmo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbacmo.Size = New System.Drawing.Size(120, 22)
		Me.nbacmo.TabIndex = 52
		Me.nbacmo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bx003p2
		'
		Me.bx003p2.AcceptsReturn = True
		Me.bx003p2.BackColor = System.Drawing.SystemColors.Window
		Me.bx003p2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bx003p2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bx003p2.Location = New System.Drawing.Point(704, 49)
		Me.bx003p2.Margin = New System.Windows.Forms.Padding(4)
		Me.bx003p2.MaximumSize = New System.Drawing.Size(170, 23)
		Me.bx003p2.MaxLength = 0
		Me.bx003p2.Name = "bx003p2"
		Me.bx003p2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bx003p2.Size = New System.Drawing.Size(120, 22)
		Me.bx003p2.TabIndex = 50
		Me.bx003p2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mnbsma
		'
		Me.mnbsma.AcceptsReturn = True
		Me.mnbsma.BackColor = System.Drawing.SystemColors.Window
		Me.mnbsma.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mnbsma.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mnbsma.Location = New System.Drawing.Point(704, 203)
		Me.mnbsma.Margin = New System.Windows.Forms.Padding(4)
		Me.mnbsma.MaximumSize = New System.Drawing.Size(170, 23)
		Me.mnbsma.MaxLength = 0
		Me.mnbsma.Name = "mnbsma"
		Me.mnbsma.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mnbsma.Size = New System.Drawing.Size(120, 22)
		Me.mnbsma.TabIndex = 48
		Me.mnbsma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bx011
		'
		Me.bx011.AcceptsReturn = True
		Me.bx011.BackColor = System.Drawing.SystemColors.Window
		Me.bx011.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bx011.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bx011.Location = New System.Drawing.Point(704, 153)
		Me.bx011.Margin = New System.Windows.Forms.Padding(4)
		Me.bx011.MaximumSize = New System.Drawing.Size(170, 23)
		Me.bx011.MaxLength = 0
		Me.bx011.Name = "bx011"
		Me.bx011.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bx011.Size = New System.Drawing.Size(120, 22)
		Me.bx011.TabIndex = 46
		Me.bx011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'bx003
		'
		Me.bx003.AcceptsReturn = True
		Me.bx003.BackColor = System.Drawing.SystemColors.Window
		Me.bx003.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bx003.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bx003.Location = New System.Drawing.Point(704, 126)
		Me.bx003.Margin = New System.Windows.Forms.Padding(4)
		Me.bx003.MaximumSize = New System.Drawing.Size(170, 23)
		Me.bx003.MaxLength = 0
		Me.bx003.Name = "bx003"
		Me.bx003.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bx003.Size = New System.Drawing.Size(120, 22)
		Me.bx003.TabIndex = 43
		Me.bx003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mbbsr
		'
		Me.mbbsr.AcceptsReturn = True
		Me.mbbsr.BackColor = System.Drawing.SystemColors.Window
		Me.mbbsr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mbbsr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mbbsr.Location = New System.Drawing.Point(303, 203)
		Me.mbbsr.Margin = New System.Windows.Forms.Padding(4)
		Me.mbbsr.MaximumSize = New System.Drawing.Size(170, 23)
		Me.mbbsr.MaxLength = 0
		Me.mbbsr.Name = "mbbsr"
		Me.mbbsr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mbbsr.Size = New System.Drawing.Size(120, 22)
		Me.mbbsr.TabIndex = 42
		Me.mbbsr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mbbs0
		'
		Me.mbbs0.AcceptsReturn = True
		Me.mbbs0.BackColor = System.Drawing.SystemColors.Window
		Me.mbbs0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mbbs0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mbbs0.Location = New System.Drawing.Point(704, 76)
		Me.mbbs0.Margin = New System.Windows.Forms.Padding(4)
		Me.mbbs0.MaximumSize = New System.Drawing.Size(170, 23)
		Me.mbbs0.MaxLength = 0
		Me.mbbs0.Name = "mbbs0"
		Me.mbbs0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mbbs0.Size = New System.Drawing.Size(120, 22)
		Me.mbbs0.TabIndex = 39
		Me.mbbs0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxc
		'
		Me.mntpxc.AcceptsReturn = True
		Me.mntpxc.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxc.Location = New System.Drawing.Point(235, 277)
		Me.mntpxc.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxc.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mntpxc.MaxLength = 0
		Me.mntpxc.Name = "mntpxc"
		Me.mntpxc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxc.Size = New System.Drawing.Size(141, 22)
		Me.mntpxc.TabIndex = 30
		Me.mntpxc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxs
		'
		Me.mntpxs.AcceptsReturn = True
		Me.mntpxs.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxs.Location = New System.Drawing.Point(235, 302)
		Me.mntpxs.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxs.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mntpxs.MaxLength = 0
		Me.mntpxs.Name = "mntpxs"
		Me.mntpxs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxs.Size = New System.Drawing.Size(141, 22)
		Me.mntpxs.TabIndex = 29
		Me.mntpxs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxt
		'
		Me.mntpxt.AcceptsReturn = True
		Me.mntpxt.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxt.Location = New System.Drawing.Point(235, 352)
		Me.mntpxt.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxt.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mntpxt.MaxLength = 0
		Me.mntpxt.Name = "mntpxt"
		Me.mntpxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxt.Size = New System.Drawing.Size(141, 22)
		Me.mntpxt.TabIndex = 28
		Me.mntpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mntpxe
		'
		Me.mntpxe.AcceptsReturn = True
		Me.mntpxe.BackColor = System.Drawing.SystemColors.Window
		Me.mntpxe.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mntpxe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mntpxe.Location = New System.Drawing.Point(235, 327)
		Me.mntpxe.Margin = New System.Windows.Forms.Padding(4)
		Me.mntpxe.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mntpxe.MaxLength = 0
		Me.mntpxe.Name = "mntpxe"
		Me.mntpxe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mntpxe.Size = New System.Drawing.Size(141, 22)
		Me.mntpxe.TabIndex = 27
		Me.mntpxe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpxc
		'
		Me.motpxc.AcceptsReturn = True
		Me.motpxc.BackColor = System.Drawing.SystemColors.Window
		Me.motpxc.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpxc.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpxc.Location = New System.Drawing.Point(437, 278)
		Me.motpxc.Margin = New System.Windows.Forms.Padding(4)
		Me.motpxc.MaximumSize = New System.Drawing.Size(180, 22)
		Me.motpxc.MaxLength = 0
		Me.motpxc.Name = "motpxc"
		Me.motpxc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpxc.Size = New System.Drawing.Size(141, 22)
		Me.motpxc.TabIndex = 26
		Me.motpxc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpxs
		'
		Me.motpxs.AcceptsReturn = True
		Me.motpxs.BackColor = System.Drawing.SystemColors.Window
		Me.motpxs.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpxs.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpxs.Location = New System.Drawing.Point(437, 303)
		Me.motpxs.Margin = New System.Windows.Forms.Padding(4)
		Me.motpxs.MaximumSize = New System.Drawing.Size(180, 22)
		Me.motpxs.MaxLength = 0
		Me.motpxs.Name = "motpxs"
		Me.motpxs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpxs.Size = New System.Drawing.Size(141, 22)
		Me.motpxs.TabIndex = 25
		Me.motpxs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs22
		'
		Me.mobs22.AcceptsReturn = True
		Me.mobs22.BackColor = System.Drawing.SystemColors.Window
		Me.mobs22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs22.Location = New System.Drawing.Point(661, 327)
		Me.mobs22.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs22.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs22.MaxLength = 0
		Me.mobs22.Name = "mobs22"
		Me.mobs22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs22.Size = New System.Drawing.Size(141, 22)
		Me.mobs22.TabIndex = 24
		Me.mobs22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpxe
		'
		Me.motpxe.AcceptsReturn = True
		Me.motpxe.BackColor = System.Drawing.SystemColors.Window
		Me.motpxe.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpxe.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpxe.Location = New System.Drawing.Point(437, 327)
		Me.motpxe.Margin = New System.Windows.Forms.Padding(4)
		Me.motpxe.MaximumSize = New System.Drawing.Size(180, 22)
		Me.motpxe.MaxLength = 0
		Me.motpxe.Name = "motpxe"
		Me.motpxe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpxe.Size = New System.Drawing.Size(141, 22)
		Me.motpxe.TabIndex = 23
		Me.motpxe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'motpxt
		'
		Me.motpxt.AcceptsReturn = True
		Me.motpxt.BackColor = System.Drawing.SystemColors.Window
		Me.motpxt.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.motpxt.ForeColor = System.Drawing.SystemColors.WindowText
		Me.motpxt.Location = New System.Drawing.Point(437, 352)
		Me.motpxt.Margin = New System.Windows.Forms.Padding(4)
		Me.motpxt.MaximumSize = New System.Drawing.Size(180, 22)
		Me.motpxt.MaxLength = 0
		Me.motpxt.Name = "motpxt"
		Me.motpxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.motpxt.Size = New System.Drawing.Size(141, 22)
		Me.motpxt.TabIndex = 22
		Me.motpxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs20
		'
		Me.mobs20.AcceptsReturn = True
		Me.mobs20.BackColor = System.Drawing.SystemColors.Window
		Me.mobs20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs20.Location = New System.Drawing.Point(661, 278)
		Me.mobs20.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs20.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs20.MaxLength = 0
		Me.mobs20.Name = "mobs20"
		Me.mobs20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs20.Size = New System.Drawing.Size(141, 22)
		Me.mobs20.TabIndex = 21
		Me.mobs20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs21
		'
		Me.mobs21.AcceptsReturn = True
		Me.mobs21.BackColor = System.Drawing.SystemColors.Window
		Me.mobs21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs21.Location = New System.Drawing.Point(661, 303)
		Me.mobs21.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs21.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs21.MaxLength = 0
		Me.mobs21.Name = "mobs21"
		Me.mobs21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs21.Size = New System.Drawing.Size(141, 22)
		Me.mobs21.TabIndex = 20
		Me.mobs21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs25
		'
		Me.mobs25.AcceptsReturn = True
		Me.mobs25.BackColor = System.Drawing.SystemColors.Window
		Me.mobs25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs25.Location = New System.Drawing.Point(661, 352)
		Me.mobs25.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs25.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs25.MaxLength = 0
		Me.mobs25.Name = "mobs25"
		Me.mobs25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs25.Size = New System.Drawing.Size(141, 22)
		Me.mobs25.TabIndex = 19
		Me.mobs25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'moeta2
		'
		Me.moeta2.AcceptsReturn = True
		Me.moeta2.BackColor = System.Drawing.SystemColors.Window
		Me.moeta2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.moeta2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.moeta2.Location = New System.Drawing.Point(303, 177)
		Me.moeta2.Margin = New System.Windows.Forms.Padding(4)
		Me.moeta2.MaximumSize = New System.Drawing.Size(170, 23)
		Me.moeta2.MaxLength = 0
		Me.moeta2.Name = "moeta2"
		Me.moeta2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.moeta2.Size = New System.Drawing.Size(120, 22)
		Me.moeta2.TabIndex = 10
		Me.moeta2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'moetr2
		'
		Me.moetr2.AcceptsReturn = True
		Me.moetr2.BackColor = System.Drawing.SystemColors.Window
		Me.moetr2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.moetr2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.moetr2.Location = New System.Drawing.Point(303, 153)
		Me.moetr2.Margin = New System.Windows.Forms.Padding(4)
		Me.moetr2.MaximumSize = New System.Drawing.Size(170, 23)
		Me.moetr2.MaxLength = 0
		Me.moetr2.Name = "moetr2"
		Me.moetr2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.moetr2.Size = New System.Drawing.Size(120, 22)
		Me.moetr2.TabIndex = 9
		Me.moetr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'vbetf0
		'
		Me.vbetf0.AcceptsReturn = True
		Me.vbetf0.BackColor = System.Drawing.SystemColors.Window
		Me.vbetf0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.vbetf0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vbetf0.Location = New System.Drawing.Point(303, 49)
		Me.vbetf0.Margin = New System.Windows.Forms.Padding(4)
		Me.vbetf0.MaximumSize = New System.Drawing.Size(170, 23)
		Me.vbetf0.MaxLength = 0
		Me.vbetf0.Name = "vbetf0"
		Me.vbetf0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vbetf0.Size = New System.Drawing.Size(120, 22)
		Me.vbetf0.TabIndex = 8
		Me.vbetf0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs28
		'
		Me.mobs28.AcceptsReturn = True
		Me.mobs28.BackColor = System.Drawing.SystemColors.Window
		Me.mobs28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs28.Location = New System.Drawing.Point(661, 450)
		Me.mobs28.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs28.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs28.MaxLength = 0
		Me.mobs28.Name = "mobs28"
		Me.mobs28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs28.Size = New System.Drawing.Size(141, 22)
		Me.mobs28.TabIndex = 7
		Me.mobs28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mobs27
		'
		Me.mobs27.AcceptsReturn = True
		Me.mobs27.BackColor = System.Drawing.SystemColors.Window
		Me.mobs27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mobs27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mobs27.Location = New System.Drawing.Point(661, 425)
		Me.mobs27.Margin = New System.Windows.Forms.Padding(4)
		Me.mobs27.MaximumSize = New System.Drawing.Size(180, 22)
		Me.mobs27.MaxLength = 0
		Me.mobs27.Name = "mobs27"
		Me.mobs27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mobs27.Size = New System.Drawing.Size(141, 22)
		Me.mobs27.TabIndex = 6
		Me.mobs27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'mbbsav
		'
		Me.mbbsav.AcceptsReturn = True
		Me.mbbsav.BackColor = System.Drawing.SystemColors.Window
		Me.mbbsav.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.mbbsav.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mbbsav.Location = New System.Drawing.Point(960, 650)
		Me.mbbsav.Margin = New System.Windows.Forms.Padding(4)
		Me.mbbsav.MaxLength = 0
		Me.mbbsav.Name = "mbbsav"
		Me.mbbsav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mbbsav.Size = New System.Drawing.Size(120, 22)
		Me.mbbsav.TabIndex = 18
		Me.mbbsav.Text = "mbbsavcfe"
		Me.mbbsav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'nbetc0
		'
		Me.nbetc0.AcceptsReturn = True
		Me.nbetc0.BackColor = System.Drawing.SystemColors.Window
		Me.nbetc0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nbetc0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.nbetc0.Location = New System.Drawing.Point(960, 610)
		Me.nbetc0.Margin = New System.Windows.Forms.Padding(4)
		Me.nbetc0.MaxLength = 0
		Me.nbetc0.Name = "nbetc0"
		Me.nbetc0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nbetc0.Size = New System.Drawing.Size(120, 22)
		Me.nbetc0.TabIndex = 4
		Me.nbetc0.Text = "nbetc0"
		Me.nbetc0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.nbetc0.Visible = False
		'
		'ditp
		'
		Me.ditp.AcceptsReturn = True
		Me.ditp.BackColor = System.Drawing.SystemColors.Window
		Me.ditp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ditp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ditp.Location = New System.Drawing.Point(1035, 581)
		Me.ditp.Margin = New System.Windows.Forms.Padding(4)
		Me.ditp.MaxLength = 0
		Me.ditp.Name = "ditp"
		Me.ditp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ditp.Size = New System.Drawing.Size(43, 22)
		Me.ditp.TabIndex = 1
		Me.ditp.Text = "ditp"
		Me.ditp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lbl_cnexcm
		'
		Me.lbl_cnexcm.AutoSize = True
		Me.lbl_cnexcm.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnexcm.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnexcm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnexcm.Location = New System.Drawing.Point(672, 475)
		Me.lbl_cnexcm.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnexcm.MaximumSize = New System.Drawing.Size(50, 17)
		Me.lbl_cnexcm.Name = "lbl_cnexcm"
		Me.lbl_cnexcm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnexcm.Size = New System.Drawing.Size(46, 17)
		Me.lbl_cnexcm.TabIndex = 76
		Me.lbl_cnexcm.Text = "TCMA"
		'
		'lbl_cnexcc
		'
		Me.lbl_cnexcc.AutoSize = True
		Me.lbl_cnexcc.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnexcc.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnexcc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnexcc.Location = New System.Drawing.Point(523, 475)
		Me.lbl_cnexcc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnexcc.MaximumSize = New System.Drawing.Size(43, 17)
		Me.lbl_cnexcc.Name = "lbl_cnexcc"
		Me.lbl_cnexcc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnexcc.Size = New System.Drawing.Size(38, 17)
		Me.lbl_cnexcc.TabIndex = 74
		Me.lbl_cnexcc.Text = "TCCI"
		'
		'lbl_cnex02
		'
		Me.lbl_cnex02.AutoSize = True
		Me.lbl_cnex02.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnex02.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnex02.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnex02.Location = New System.Drawing.Point(373, 475)
		Me.lbl_cnex02.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnex02.MaximumSize = New System.Drawing.Size(50, 17)
		Me.lbl_cnex02.Name = "lbl_cnex02"
		Me.lbl_cnex02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnex02.Size = New System.Drawing.Size(46, 17)
		Me.lbl_cnex02.TabIndex = 72
		Me.lbl_cnex02.Text = "CFE 2"
		'
		'lbl_cnex01
		'
		Me.lbl_cnex01.AutoSize = True
		Me.lbl_cnex01.BackColor = System.Drawing.Color.Transparent
		Me.lbl_cnex01.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_cnex01.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_cnex01.Location = New System.Drawing.Point(224, 475)
		Me.lbl_cnex01.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbl_cnex01.MaximumSize = New System.Drawing.Size(50, 17)
		Me.lbl_cnex01.Name = "lbl_cnex01"
		Me.lbl_cnex01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_cnex01.Size = New System.Drawing.Size(46, 17)
		Me.lbl_cnex01.TabIndex = 70
		Me.lbl_cnex01.Text = "CFE 1"
		'
		'_Label3_12
		'
		Me._Label3_12.BackColor = System.Drawing.Color.Transparent
		Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_12, CType(12, Short))
		Me._Label3_12.Location = New System.Drawing.Point(2, 76)
		Me._Label3_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_12.Name = "_Label3_12"
		Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_12.Size = New System.Drawing.Size(292, 25)
		Me._Label3_12.TabIndex = 67
		Me._Label3_12.Text = "Dont VL biens concernés par la révision"
		'
		'_Label3_11
		'
		Me._Label3_11.BackColor = System.Drawing.Color.Transparent
		Me._Label3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_11, CType(11, Short))
		Me._Label3_11.Location = New System.Drawing.Point(0, 399)
		Me._Label3_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_11.Name = "_Label3_11"
		Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_11.Size = New System.Drawing.Size(214, 24)
		Me._Label3_11.TabIndex = 57
		Me._Label3_11.Text = "TASARIF / TSC SGPSO"
		'
		'_Label3_5
		'
		Me._Label3_5.BackColor = System.Drawing.Color.Transparent
		Me._Label3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(0, 374)
		Me._Label3_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(214, 25)
		Me._Label3_5.TabIndex = 56
		Me._Label3_5.Text = "Taxe GEMAPI"
		'
		'_Label3_10
		'
		Me._Label3_10.AutoSize = True
		Me._Label3_10.BackColor = System.Drawing.Color.Transparent
		Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_10, CType(10, Short))
		Me._Label3_10.Location = New System.Drawing.Point(437, 186)
		Me._Label3_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_10.MaximumSize = New System.Drawing.Size(232, 17)
		Me._Label3_10.Name = "_Label3_10"
		Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_10.Size = New System.Drawing.Size(222, 17)
		Me._Label3_10.TabIndex = 55
		Me._Label3_10.Text = "Temps partiel ou moins de 9 m/an"
		'
		'_Label3_9
		'
		Me._Label3_9.AutoSize = True
		Me._Label3_9.BackColor = System.Drawing.Color.Transparent
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(2, 123)
		Me._Label3_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_9.MaximumSize = New System.Drawing.Size(344, 27)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(344, 17)
		Me._Label3_9.TabIndex = 53
		Me._Label3_9.Text = "Si activité saisonnière, nombre de semaines d'activité"
		'
		'_Label3_8
		'
		Me._Label3_8.AutoSize = True
		Me._Label3_8.BackColor = System.Drawing.Color.Transparent
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(437, 55)
		Me._Label3_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_8.MaximumSize = New System.Drawing.Size(180, 17)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(170, 17)
		Me._Label3_8.TabIndex = 51
		Me._Label3_8.Text = "Au moins 1 bien industriel"
		'
		'_Label3_7
		'
		Me._Label3_7.AutoSize = True
		Me._Label3_7.BackColor = System.Drawing.Color.Transparent
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(437, 210)
		Me._Label3_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_7.MaximumSize = New System.Drawing.Size(177, 17)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(167, 17)
		Me._Label3_7.TabIndex = 49
		Me._Label3_7.Text = "Base minimum applicable"
		'
		'_Label3_6
		'
		Me._Label3_6.AutoSize = True
		Me._Label3_6.BackColor = System.Drawing.Color.Transparent
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(437, 159)
		Me._Label3_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_6.MaximumSize = New System.Drawing.Size(223, 17)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(213, 17)
		Me._Label3_6.TabIndex = 47
		Me._Label3_6.Text = "CA retenu pour la base minimum"
		'
		'_Label3_4
		'
		Me._Label3_4.AutoSize = True
		Me._Label3_4.BackColor = System.Drawing.Color.Transparent
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(437, 128)
		Me._Label3_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_4.MaximumSize = New System.Drawing.Size(214, 17)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(204, 17)
		Me._Label3_4.TabIndex = 44
		Me._Label3_4.Text = "Imposition sur la base minimum"
		'
		'_Label3_3
		'
		Me._Label3_3.AutoSize = True
		Me._Label3_3.BackColor = System.Drawing.Color.Transparent
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(2, 210)
		Me._Label3_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_3.MaximumSize = New System.Drawing.Size(207, 17)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(197, 17)
		Me._Label3_3.TabIndex = 41
		Me._Label3_3.Text = "BASES APRES REDUCTIONS"
		'
		'_Label3_1
		'
		Me._Label3_1.AutoSize = True
		Me._Label3_1.BackColor = System.Drawing.Color.Transparent
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(437, 76)
		Me._Label3_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_1.MaximumSize = New System.Drawing.Size(191, 17)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(181, 17)
		Me._Label3_1.TabIndex = 38
		Me._Label3_1.Text = "BASES BRUTES TOTALES"
		'
		'_Label3_49
		'
		Me._Label3_49.BackColor = System.Drawing.Color.Transparent
		Me._Label3_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_49.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_49, CType(49, Short))
		Me._Label3_49.Location = New System.Drawing.Point(0, 325)
		Me._Label3_49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_49.Name = "_Label3_49"
		Me._Label3_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_49.Size = New System.Drawing.Size(214, 25)
		Me._Label3_49.TabIndex = 35
		Me._Label3_49.Text = "Intercommunalité"
		'
		'_Label3_50
		'
		Me._Label3_50.BackColor = System.Drawing.Color.Transparent
		Me._Label3_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_50.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_50, CType(50, Short))
		Me._Label3_50.Location = New System.Drawing.Point(0, 350)
		Me._Label3_50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_50.Name = "_Label3_50"
		Me._Label3_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_50.Size = New System.Drawing.Size(214, 25)
		Me._Label3_50.TabIndex = 34
		Me._Label3_50.Text = "TSE"
		'
		'_Label3_52
		'
		Me._Label3_52.BackColor = System.Drawing.Color.Transparent
		Me._Label3_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_52.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_52.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_52, CType(52, Short))
		Me._Label3_52.Location = New System.Drawing.Point(213, 252)
		Me._Label3_52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_52.Name = "_Label3_52"
		Me._Label3_52.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_52.Size = New System.Drawing.Size(182, 24)
		Me._Label3_52.TabIndex = 33
		Me._Label3_52.Text = "Bases exonérées"
		Me._Label3_52.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_44
		'
		Me._Label3_44.AutoSize = True
		Me._Label3_44.BackColor = System.Drawing.Color.Transparent
		Me._Label3_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_44, CType(44, Short))
		Me._Label3_44.Location = New System.Drawing.Point(2, 186)
		Me._Label3_44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_44.MaximumSize = New System.Drawing.Size(196, 17)
		Me._Label3_44.Name = "_Label3_44"
		Me._Label3_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_44.Size = New System.Drawing.Size(186, 17)
		Me._Label3_44.TabIndex = 16
		Me._Label3_44.Text = "Réduction artisans et autres"
		'
		'_Label3_43
		'
		Me._Label3_43.AutoSize = True
		Me._Label3_43.BackColor = System.Drawing.Color.Transparent
		Me._Label3_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_43, CType(43, Short))
		Me._Label3_43.Location = New System.Drawing.Point(2, 159)
		Me._Label3_43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_43.MaximumSize = New System.Drawing.Size(228, 17)
		Me._Label3_43.Name = "_Label3_43"
		Me._Label3_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_43.Size = New System.Drawing.Size(218, 17)
		Me._Label3_43.TabIndex = 15
		Me._Label3_43.Text = "Réduction création établissement"
		'
		'_Label3_42
		'
		Me._Label3_42.BackColor = System.Drawing.Color.Transparent
		Me._Label3_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_42.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_42, CType(42, Short))
		Me._Label3_42.Location = New System.Drawing.Point(0, 101)
		Me._Label3_42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_42.Name = "_Label3_42"
		Me._Label3_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_42.Size = New System.Drawing.Size(427, 20)
		Me._Label3_42.TabIndex = 14
		Me._Label3_42.Text = "REDUCTIONS"
		Me._Label3_42.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_41
		'
		Me._Label3_41.AutoSize = True
		Me._Label3_41.BackColor = System.Drawing.Color.Transparent
		Me._Label3_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_41, CType(41, Short))
		Me._Label3_41.Location = New System.Drawing.Point(2, 55)
		Me._Label3_41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_41.MaximumSize = New System.Drawing.Size(117, 17)
		Me._Label3_41.Name = "_Label3_41"
		Me._Label3_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_41.Size = New System.Drawing.Size(87, 17)
		Me._Label3_41.TabIndex = 13
		Me._Label3_41.Text = "VL foncières"
		'
		'_Label3_47
		'
		Me._Label3_47.BackColor = System.Drawing.Color.Transparent
		Me._Label3_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_47.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_47, CType(47, Short))
		Me._Label3_47.Location = New System.Drawing.Point(0, 276)
		Me._Label3_47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_47.Name = "_Label3_47"
		Me._Label3_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_47.Size = New System.Drawing.Size(214, 24)
		Me._Label3_47.TabIndex = 37
		Me._Label3_47.Text = "Commune"
		'
		'_Label3_48
		'
		Me._Label3_48.BackColor = System.Drawing.Color.Transparent
		Me._Label3_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_48.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_48, CType(48, Short))
		Me._Label3_48.Location = New System.Drawing.Point(0, 300)
		Me._Label3_48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_48.Name = "_Label3_48"
		Me._Label3_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_48.Size = New System.Drawing.Size(214, 25)
		Me._Label3_48.TabIndex = 36
		Me._Label3_48.Text = "Syndicats"
		'
		'_Label3_45
		'
		Me._Label3_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_45.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_45, CType(45, Short))
		Me._Label3_45.Location = New System.Drawing.Point(0, 25)
		Me._Label3_45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_45.Name = "_Label3_45"
		Me._Label3_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_45.Size = New System.Drawing.Size(834, 20)
		Me._Label3_45.TabIndex = 17
		Me._Label3_45.Text = "ELEMENTS D'IMPOSITION"
		Me._Label3_45.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_29
		'
		Me._Label3_29.AutoSize = True
		Me._Label3_29.BackColor = System.Drawing.Color.Transparent
		Me._Label3_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_29, CType(29, Short))
		Me._Label3_29.Location = New System.Drawing.Point(949, 571)
		Me._Label3_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_29.Name = "_Label3_29"
		Me._Label3_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_29.Size = New System.Drawing.Size(97, 17)
		Me._Label3_29.TabIndex = 5
		Me._Label3_29.Text = "ancien nbetc0"
		Me._Label3_29.Visible = False
		'
		'_Label3_0
		'
		Me._Label3_0.AutoSize = True
		Me._Label3_0.BackColor = System.Drawing.Color.Transparent
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
		Me._Label3_0.Location = New System.Drawing.Point(960, 542)
		Me._Label3_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(49, 17)
		Me._Label3_0.TabIndex = 2
		Me._Label3_0.Text = "Année"
		'
		'lblTitre
		'
		Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitre.Location = New System.Drawing.Point(0, 0)
		Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblTitre.Name = "lblTitre"
		Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitre.Size = New System.Drawing.Size(849, 23)
		Me.lblTitre.TabIndex = 0
		Me.lblTitre.Text = "BASES ET REDUCTIONS"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'_Label3_2
		'
		Me._Label3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(0, 231)
		Me._Label3_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(834, 20)
		Me._Label3_2.TabIndex = 40
		Me._Label3_2.Text = "BASES"
		Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_40
		'
		Me._Label3_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
		Me._Label3_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_40.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_40, CType(40, Short))
		Me._Label3_40.Location = New System.Drawing.Point(427, 101)
		Me._Label3_40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_40.Name = "_Label3_40"
		Me._Label3_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_40.Size = New System.Drawing.Size(406, 20)
		Me._Label3_40.TabIndex = 45
		Me._Label3_40.Text = "BASES MINIMUM"
		Me._Label3_40.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_55
		'
		Me._Label3_55.BackColor = System.Drawing.Color.Transparent
		Me._Label3_55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_55.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_55, CType(55, Short))
		Me._Label3_55.Location = New System.Drawing.Point(631, 252)
		Me._Label3_55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_55.Name = "_Label3_55"
		Me._Label3_55.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_55.Size = New System.Drawing.Size(203, 24)
		Me._Label3_55.TabIndex = 31
		Me._Label3_55.Text = "Bases nettes taxables"
		Me._Label3_55.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_38
		'
		Me._Label3_38.BackColor = System.Drawing.Color.Transparent
		Me._Label3_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_38, CType(38, Short))
		Me._Label3_38.Location = New System.Drawing.Point(0, 423)
		Me._Label3_38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_38.Name = "_Label3_38"
		Me._Label3_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_38.Size = New System.Drawing.Size(214, 25)
		Me._Label3_38.TabIndex = 11
		Me._Label3_38.Text = "TCCI"
		'
		'_Label3_54
		'
		Me._Label3_54.BackColor = System.Drawing.Color.Transparent
		Me._Label3_54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_54.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_54.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_54, CType(54, Short))
		Me._Label3_54.Location = New System.Drawing.Point(395, 252)
		Me._Label3_54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_54.Name = "_Label3_54"
		Me._Label3_54.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_54.Size = New System.Drawing.Size(236, 24)
		Me._Label3_54.TabIndex = 32
		Me._Label3_54.Text = "dont exo à effet sur la CVAE"
		Me._Label3_54.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label3_39
		'
		Me._Label3_39.BackColor = System.Drawing.Color.Transparent
		Me._Label3_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_39, CType(39, Short))
		Me._Label3_39.Location = New System.Drawing.Point(0, 448)
		Me._Label3_39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_39.Name = "_Label3_39"
		Me._Label3_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_39.Size = New System.Drawing.Size(214, 25)
		Me._Label3_39.TabIndex = 12
		Me._Label3_39.Text = "TCMA / droit additionnel"
		'
		'_Label3_14
		'
		Me._Label3_14.BackColor = System.Drawing.Color.Transparent
		Me._Label3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_14, CType(14, Short))
		Me._Label3_14.Location = New System.Drawing.Point(0, 473)
		Me._Label3_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_14.Name = "_Label3_14"
		Me._Label3_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_14.Size = New System.Drawing.Size(214, 25)
		Me._Label3_14.TabIndex = 77
		Me._Label3_14.Text = "Nature des exonérations"
		'
		'_Label3_13
		'
		Me._Label3_13.BackColor = System.Drawing.Color.Transparent
		Me._Label3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._Label3_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.SetIndex(Me._Label3_13, CType(13, Short))
		Me._Label3_13.Location = New System.Drawing.Point(0, 473)
		Me._Label3_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label3_13.Name = "_Label3_13"
		Me._Label3_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_13.Size = New System.Drawing.Size(834, 25)
		Me._Label3_13.TabIndex = 68
		Me._Label3_13.Text = "Nature des exonérations"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.Location = New System.Drawing.Point(213, 276)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(182, 24)
		Me.Label1.TabIndex = 79
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.Location = New System.Drawing.Point(213, 325)
		Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(182, 25)
		Me.Label2.TabIndex = 80
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.Location = New System.Drawing.Point(213, 374)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(182, 25)
		Me.Label4.TabIndex = 81
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.Location = New System.Drawing.Point(213, 423)
		Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(182, 25)
		Me.Label5.TabIndex = 82
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label6.Location = New System.Drawing.Point(395, 399)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(235, 24)
		Me.Label6.TabIndex = 83
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label7.Location = New System.Drawing.Point(395, 300)
		Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(235, 25)
		Me.Label7.TabIndex = 84
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label8.Location = New System.Drawing.Point(395, 350)
		Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(235, 24)
		Me.Label8.TabIndex = 85
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label9.Location = New System.Drawing.Point(631, 276)
		Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(203, 24)
		Me.Label9.TabIndex = 86
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label11.Location = New System.Drawing.Point(631, 325)
		Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(203, 25)
		Me.Label11.TabIndex = 88
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label12.Location = New System.Drawing.Point(631, 374)
		Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(203, 25)
		Me.Label12.TabIndex = 89
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label13.Location = New System.Drawing.Point(631, 423)
		Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(203, 25)
		Me.Label13.TabIndex = 90
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label14.Location = New System.Drawing.Point(213, 300)
		Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(182, 25)
		Me.Label14.TabIndex = 91
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label10.Location = New System.Drawing.Point(395, 448)
		Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(235, 25)
		Me.Label10.TabIndex = 92
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label16.Location = New System.Drawing.Point(213, 399)
		Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(182, 26)
		Me.Label16.TabIndex = 94
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label15.Location = New System.Drawing.Point(631, 300)
		Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(203, 25)
		Me.Label15.TabIndex = 95
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label17.Location = New System.Drawing.Point(631, 350)
		Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(203, 24)
		Me.Label17.TabIndex = 96
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label18.Location = New System.Drawing.Point(631, 399)
		Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(203, 24)
		Me.Label18.TabIndex = 97
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.Color.Transparent
		Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label19.Location = New System.Drawing.Point(631, 448)
		Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(203, 25)
		Me.Label19.TabIndex = 98
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'frmBasesTP
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1115, 709)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.cnexcm)
		Me.Controls.Add(Me.cnexcc)
		Me.Controls.Add(Me.cnex02)
		Me.Controls.Add(Me.cnex01)
		Me.Controls.Add(Me.vbetfrp2)
		Me.Controls.Add(Me.mobs45)
		Me.Controls.Add(Me.mobs35)
		Me.Controls.Add(Me.motpxtif)
		Me.Controls.Add(Me.motpxtg)
		Me.Controls.Add(Me.mnchxi)
		Me.Controls.Add(Me.mnchxm)
		Me.Controls.Add(Me.mntpxtif)
		Me.Controls.Add(Me.mntpxtg)
		Me.Controls.Add(Me.bx003a)
		Me.Controls.Add(Me.nbacmo)
		Me.Controls.Add(Me.bx003p2)
		Me.Controls.Add(Me.mnbsma)
		Me.Controls.Add(Me.bx011)
		Me.Controls.Add(Me.bx003)
		Me.Controls.Add(Me.mbbsr)
		Me.Controls.Add(Me.mbbs0)
		Me.Controls.Add(Me.mntpxc)
		Me.Controls.Add(Me.mntpxs)
		Me.Controls.Add(Me.mntpxt)
		Me.Controls.Add(Me.mntpxe)
		Me.Controls.Add(Me.motpxc)
		Me.Controls.Add(Me.motpxs)
		Me.Controls.Add(Me.mobs22)
		Me.Controls.Add(Me.motpxe)
		Me.Controls.Add(Me.motpxt)
		Me.Controls.Add(Me.mobs20)
		Me.Controls.Add(Me.mobs21)
		Me.Controls.Add(Me.mobs25)
		Me.Controls.Add(Me.moeta2)
		Me.Controls.Add(Me.moetr2)
		Me.Controls.Add(Me.vbetf0)
		Me.Controls.Add(Me.mobs28)
		Me.Controls.Add(Me.mobs27)
		Me.Controls.Add(Me.mbbsav)
		Me.Controls.Add(Me.nbetc0)
		Me.Controls.Add(Me.ditp)
		Me.Controls.Add(Me.lbl_cnexcm)
		Me.Controls.Add(Me.lbl_cnexcc)
		Me.Controls.Add(Me.lbl_cnex02)
		Me.Controls.Add(Me.lbl_cnex01)
		Me.Controls.Add(Me._Label3_12)
		Me.Controls.Add(Me._Label3_11)
		Me.Controls.Add(Me._Label3_5)
		Me.Controls.Add(Me._Label3_10)
		Me.Controls.Add(Me._Label3_9)
		Me.Controls.Add(Me._Label3_8)
		Me.Controls.Add(Me._Label3_7)
		Me.Controls.Add(Me._Label3_6)
		Me.Controls.Add(Me._Label3_4)
		Me.Controls.Add(Me._Label3_3)
		Me.Controls.Add(Me._Label3_1)
		Me.Controls.Add(Me._Label3_49)
		Me.Controls.Add(Me._Label3_50)
		Me.Controls.Add(Me._Label3_52)
		Me.Controls.Add(Me._Label3_44)
		Me.Controls.Add(Me._Label3_43)
		Me.Controls.Add(Me._Label3_42)
		Me.Controls.Add(Me._Label3_41)
		Me.Controls.Add(Me._Label3_47)
		Me.Controls.Add(Me._Label3_48)
		Me.Controls.Add(Me._Label3_45)
		Me.Controls.Add(Me._Label3_29)
		Me.Controls.Add(Me._Label3_0)
		Me.Controls.Add(Me.lblTitre)
		Me.Controls.Add(Me._Label3_2)
		Me.Controls.Add(Me._Label3_40)
		Me.Controls.Add(Me._Label3_55)
		Me.Controls.Add(Me._Label3_38)
		Me.Controls.Add(Me._Label3_54)
		Me.Controls.Add(Me._Label3_39)
		Me.Controls.Add(Me._Label3_14)
		Me.Controls.Add(Me._Label3_13)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.ShapeContainer1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "frmBasesTP"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Form1"
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
#End Region
End Class
