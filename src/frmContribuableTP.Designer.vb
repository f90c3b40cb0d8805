<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmContribuableTP
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		MDIParent = MDIDGI
		MDIDGI.Show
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
	Public WithEvents motpsu As System.Windows.Forms.TextBox
	Public WithEvents _mbbso_0 As System.Windows.Forms.TextBox
	Public WithEvents libcom As System.Windows.Forms.TextBox
	Public WithEvents ccocom As System.Windows.Forms.TextBox
	Public WithEvents ditp As System.Windows.Forms.TextBox
	Public WithEvents ccodir As System.Windows.Forms.TextBox
	Public WithEvents csre As System.Windows.Forms.TextBox
	Public WithEvents csreif As System.Windows.Forms.TextBox
	Public WithEvents csper As System.Windows.Forms.TextBox
	Public WithEvents cietz As System.Windows.Forms.TextBox
	Public WithEvents cnac As System.Windows.Forms.TextBox
	Public WithEvents liacp0 As System.Windows.Forms.TextBox
	Public WithEvents nuetsn As System.Windows.Forms.TextBox
	Public WithEvents nuetni As System.Windows.Forms.TextBox
	Public WithEvents nuedscp As System.Windows.Forms.TextBox
	Public WithEvents zrad11 As System.Windows.Forms.TextBox
	Public WithEvents lnafcn As System.Windows.Forms.TextBox
	Public WithEvents ltafca As System.Windows.Forms.TextBox
	Public WithEvents zrad14 As System.Windows.Forms.TextBox
	Public WithEvents ltafld As System.Windows.Forms.TextBox
	Public WithEvents zrad16 As System.Windows.Forms.TextBox
	Public WithEvents zrad26 As System.Windows.Forms.TextBox
	Public WithEvents zrad21 As System.Windows.Forms.TextBox
	Public WithEvents lnevcn As System.Windows.Forms.TextBox
	Public WithEvents ltevca As System.Windows.Forms.TextBox
	Public WithEvents zrad24 As System.Windows.Forms.TextBox
	Public WithEvents ltevld As System.Windows.Forms.TextBox
	Public WithEvents niaf As System.Windows.Forms.TextBox
	Public WithEvents niafbt As System.Windows.Forms.TextBox
	Public WithEvents ctadr0 As System.Windows.Forms.TextBox
	Public WithEvents ltafvo As System.Windows.Forms.TextBox
	Public WithEvents ccodep As System.Windows.Forms.TextBox
	Public WithEvents ifp As System.Windows.Forms.TextBox
	Public WithEvents QualPers As System.Windows.Forms.TextBox
	Public WithEvents _Label8_1 As System.Windows.Forms.Label
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents _Label7_0 As System.Windows.Forms.Label
	Public WithEvents _Label8_0 As System.Windows.Forms.Label
	Public WithEvents lblnuetsn As System.Windows.Forms.Label
	Public WithEvents lbl_nuetni As System.Windows.Forms.Label
	Public WithEvents lbl_nuedscp As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents lbl_zrad21 As System.Windows.Forms.Label
	Public WithEvents _Label7_1 As System.Windows.Forms.Label
	Public WithEvents _Label7_2 As System.Windows.Forms.Label
	Public WithEvents _Label7_3 As System.Windows.Forms.Label
	Public WithEvents _Label7_4 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents lbl_lnevcn As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents mbbso As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.csre = New System.Windows.Forms.TextBox()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.lbl_lnevcn = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.motpsu = New System.Windows.Forms.TextBox()
        Me._mbbso_0 = New System.Windows.Forms.TextBox()
        Me.libcom = New System.Windows.Forms.TextBox()
        Me.ccocom = New System.Windows.Forms.TextBox()
        Me.ditp = New System.Windows.Forms.TextBox()
        Me.ccodir = New System.Windows.Forms.TextBox()
        Me.csreif = New System.Windows.Forms.TextBox()
        Me.csper = New System.Windows.Forms.TextBox()
        Me.cietz = New System.Windows.Forms.TextBox()
        Me.cnac = New System.Windows.Forms.TextBox()
        Me.liacp0 = New System.Windows.Forms.TextBox()
        Me.nuetsn = New System.Windows.Forms.TextBox()
        Me.nuetni = New System.Windows.Forms.TextBox()
        Me.nuedscp = New System.Windows.Forms.TextBox()
        Me.zrad11 = New System.Windows.Forms.TextBox()
        Me.lnafcn = New System.Windows.Forms.TextBox()
        Me.ltafca = New System.Windows.Forms.TextBox()
        Me.zrad14 = New System.Windows.Forms.TextBox()
        Me.ltafld = New System.Windows.Forms.TextBox()
        Me.zrad16 = New System.Windows.Forms.TextBox()
        Me.zrad26 = New System.Windows.Forms.TextBox()
        Me.zrad21 = New System.Windows.Forms.TextBox()
        Me.lnevcn = New System.Windows.Forms.TextBox()
        Me.ltevca = New System.Windows.Forms.TextBox()
        Me.zrad24 = New System.Windows.Forms.TextBox()
        Me.ltevld = New System.Windows.Forms.TextBox()
        Me.niaf = New System.Windows.Forms.TextBox()
        Me.niafbt = New System.Windows.Forms.TextBox()
        Me.ctadr0 = New System.Windows.Forms.TextBox()
        Me.ltafvo = New System.Windows.Forms.TextBox()
        Me.ccodep = New System.Windows.Forms.TextBox()
        Me.ifp = New System.Windows.Forms.TextBox()
        Me.QualPers = New System.Windows.Forms.TextBox()
        Me._Label8_1 = New System.Windows.Forms.Label()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._Label7_0 = New System.Windows.Forms.Label()
        Me._Label8_0 = New System.Windows.Forms.Label()
        Me.lblnuetsn = New System.Windows.Forms.Label()
        Me.lbl_nuetni = New System.Windows.Forms.Label()
        Me.lbl_nuedscp = New System.Windows.Forms.Label()
        Me._Label3_4 = New System.Windows.Forms.Label()
        Me.lbl_zrad21 = New System.Windows.Forms.Label()
        Me._Label7_1 = New System.Windows.Forms.Label()
        Me._Label7_2 = New System.Windows.Forms.Label()
        Me._Label7_3 = New System.Windows.Forms.Label()
        Me._Label7_4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.mbbso = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mbbso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'csre
        '
        Me.csre.AcceptsReturn = True
        Me.csre.BackColor = System.Drawing.SystemColors.Window
        Me.csre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.csre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.csre.Location = New System.Drawing.Point(232, 40)
        Me.csre.MaxLength = 0
        Me.csre.Name = "csre"
        Me.csre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.csre.Size = New System.Drawing.Size(38, 20)
        Me.csre.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.csre, "code du CDI de rattachement du service des impôts des entreprises")
        '
        '_Label2_0
        '
        Me._Label2_0.AutoSize = True
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(230, 23)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(24, 13)
        Me._Label2_0.TabIndex = 49
        Me._Label2_0.Text = "SIE"
        Me.ToolTip1.SetToolTip(Me._Label2_0, "code du CDI de rattachement du service des impôts des entreprises")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(332, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "IFU"
        Me.ToolTip1.SetToolTip(Me.Label4, "Gestionnaire TP")
        '
        '_Label2_3
        '
        Me._Label2_3.AutoSize = True
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(176, 23)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(23, 13)
        Me._Label2_3.TabIndex = 34
        Me._Label2_3.Text = "IFP"
        Me.ToolTip1.SetToolTip(Me._Label2_3, "Intégration Fiscale Progressive")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_2, Me._Surface_0, Me._Surface_3, Me._Surface_1, Me.lbl_lnevcn})
        Me.ShapeContainer1.Size = New System.Drawing.Size(892, 593)
        Me.ShapeContainer1.TabIndex = 55
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, 2)
        Me._Surface_2.Location = New System.Drawing.Point(0, 352)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(633, 62)
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, 0)
        Me._Surface_0.Location = New System.Drawing.Point(0, 21)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(633, 94)
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, 3)
        Me._Surface_3.Location = New System.Drawing.Point(0, 119)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(633, 46)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, 1)
        Me._Surface_1.Location = New System.Drawing.Point(0, 170)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(315, 187)
        '
        'lbl_lnevcn
        '
        Me.lbl_lnevcn.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.lbl_lnevcn.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.lbl_lnevcn.BorderColor = System.Drawing.SystemColors.WindowText
        Me.lbl_lnevcn.FillColor = System.Drawing.Color.Black
        Me.lbl_lnevcn.Location = New System.Drawing.Point(318, 170)
        Me.lbl_lnevcn.Name = "lbl_lnevcn"
        Me.lbl_lnevcn.Size = New System.Drawing.Size(315, 187)
        '
        'motpsu
        '
        Me.motpsu.AcceptsReturn = True
        Me.motpsu.BackColor = System.Drawing.SystemColors.Window
        Me.motpsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.motpsu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.motpsu.Location = New System.Drawing.Point(568, 376)
        Me.motpsu.MaxLength = 0
        Me.motpsu.Name = "motpsu"
        Me.motpsu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.motpsu.Size = New System.Drawing.Size(60, 20)
        Me.motpsu.TabIndex = 53
        '
        '_mbbso_0
        '
        Me._mbbso_0.AcceptsReturn = True
        Me._mbbso_0.BackColor = System.Drawing.SystemColors.Window
        Me._mbbso_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._mbbso_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.mbbso.SetIndex(Me._mbbso_0, CType(0, Short))
        Me._mbbso_0.Location = New System.Drawing.Point(696, 48)
        Me._mbbso_0.MaxLength = 0
        Me._mbbso_0.Name = "_mbbso_0"
        Me._mbbso_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._mbbso_0.Size = New System.Drawing.Size(28, 20)
        Me._mbbso_0.TabIndex = 52
        '
        'libcom
        '
        Me.libcom.AcceptsReturn = True
        Me.libcom.BackColor = System.Drawing.SystemColors.Window
        Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libcom.Location = New System.Drawing.Point(695, 23)
        Me.libcom.MaxLength = 0
        Me.libcom.Name = "libcom"
        Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libcom.Size = New System.Drawing.Size(28, 20)
        Me.libcom.TabIndex = 3
        '
        'ccocom
        '
        Me.ccocom.AcceptsReturn = True
        Me.ccocom.BackColor = System.Drawing.SystemColors.Window
        Me.ccocom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocom.Location = New System.Drawing.Point(728, 21)
        Me.ccocom.MaxLength = 0
        Me.ccocom.Name = "ccocom"
        Me.ccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocom.Size = New System.Drawing.Size(28, 20)
        Me.ccocom.TabIndex = 2
        '
        'ditp
        '
        Me.ditp.AcceptsReturn = True
        Me.ditp.BackColor = System.Drawing.SystemColors.Window
        Me.ditp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ditp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ditp.Location = New System.Drawing.Point(12, 40)
        Me.ditp.MaxLength = 0
        Me.ditp.Name = "ditp"
        Me.ditp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ditp.Size = New System.Drawing.Size(40, 20)
        Me.ditp.TabIndex = 33
        '
        'ccodir
        '
        Me.ccodir.AcceptsReturn = True
        Me.ccodir.BackColor = System.Drawing.SystemColors.Window
        Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodir.Location = New System.Drawing.Point(129, 40)
        Me.ccodir.MaxLength = 0
        Me.ccodir.Name = "ccodir"
        Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodir.Size = New System.Drawing.Size(23, 20)
        Me.ccodir.TabIndex = 32
        '
        'csreif
        '
        Me.csreif.AcceptsReturn = True
        Me.csreif.BackColor = System.Drawing.SystemColors.Window
        Me.csreif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.csreif.ForeColor = System.Drawing.SystemColors.WindowText
        Me.csreif.Location = New System.Drawing.Point(331, 40)
        Me.csreif.MaxLength = 0
        Me.csreif.Name = "csreif"
        Me.csreif.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.csreif.Size = New System.Drawing.Size(42, 20)
        Me.csreif.TabIndex = 30
        '
        'csper
        '
        Me.csper.AcceptsReturn = True
        Me.csper.BackColor = System.Drawing.SystemColors.Window
        Me.csper.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.csper.ForeColor = System.Drawing.SystemColors.WindowText
        Me.csper.Location = New System.Drawing.Point(437, 40)
        Me.csper.MaxLength = 0
        Me.csper.Name = "csper"
        Me.csper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.csper.Size = New System.Drawing.Size(42, 20)
        Me.csper.TabIndex = 29
        '
        'cietz
        '
        Me.cietz.AcceptsReturn = True
        Me.cietz.BackColor = System.Drawing.SystemColors.Window
        Me.cietz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cietz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cietz.Location = New System.Drawing.Point(561, 40)
        Me.cietz.MaxLength = 0
        Me.cietz.Name = "cietz"
        Me.cietz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cietz.Size = New System.Drawing.Size(49, 20)
        Me.cietz.TabIndex = 28
        '
        'cnac
        '
        Me.cnac.AcceptsReturn = True
        Me.cnac.BackColor = System.Drawing.SystemColors.Window
        Me.cnac.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cnac.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cnac.Location = New System.Drawing.Point(12, 85)
        Me.cnac.MaxLength = 0
        Me.cnac.Name = "cnac"
        Me.cnac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cnac.Size = New System.Drawing.Size(50, 20)
        Me.cnac.TabIndex = 27
        '
        'liacp0
        '
        Me.liacp0.AcceptsReturn = True
        Me.liacp0.BackColor = System.Drawing.SystemColors.Window
        Me.liacp0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.liacp0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.liacp0.Location = New System.Drawing.Point(64, 85)
        Me.liacp0.MaxLength = 0
        Me.liacp0.Name = "liacp0"
        Me.liacp0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.liacp0.Size = New System.Drawing.Size(260, 20)
        Me.liacp0.TabIndex = 26
        '
        'nuetsn
        '
        Me.nuetsn.AcceptsReturn = True
        Me.nuetsn.BackColor = System.Drawing.SystemColors.Window
        Me.nuetsn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nuetsn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nuetsn.Location = New System.Drawing.Point(332, 85)
        Me.nuetsn.MaxLength = 0
        Me.nuetsn.Name = "nuetsn"
        Me.nuetsn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nuetsn.Size = New System.Drawing.Size(85, 20)
        Me.nuetsn.TabIndex = 25
        '
        'nuetni
        '
        Me.nuetni.AcceptsReturn = True
        Me.nuetni.BackColor = System.Drawing.SystemColors.Window
        Me.nuetni.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nuetni.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nuetni.Location = New System.Drawing.Point(428, 85)
        Me.nuetni.MaxLength = 0
        Me.nuetni.Name = "nuetni"
        Me.nuetni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nuetni.Size = New System.Drawing.Size(80, 20)
        Me.nuetni.TabIndex = 24
        '
        'nuedscp
        '
        Me.nuedscp.AcceptsReturn = True
        Me.nuedscp.BackColor = System.Drawing.SystemColors.Window
        Me.nuedscp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nuedscp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nuedscp.Location = New System.Drawing.Point(515, 85)
        Me.nuedscp.MaxLength = 0
        Me.nuedscp.Name = "nuedscp"
        Me.nuedscp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nuedscp.Size = New System.Drawing.Size(112, 20)
        Me.nuedscp.TabIndex = 23
        '
        'zrad11
        '
        Me.zrad11.AcceptsReturn = True
        Me.zrad11.BackColor = System.Drawing.SystemColors.Window
        Me.zrad11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zrad11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zrad11.Location = New System.Drawing.Point(81, 196)
        Me.zrad11.MaxLength = 0
        Me.zrad11.Name = "zrad11"
        Me.zrad11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zrad11.Size = New System.Drawing.Size(223, 20)
        Me.zrad11.TabIndex = 22
        '
        'lnafcn
        '
        Me.lnafcn.AcceptsReturn = True
        Me.lnafcn.BackColor = System.Drawing.SystemColors.Window
        Me.lnafcn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lnafcn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lnafcn.Location = New System.Drawing.Point(9, 223)
        Me.lnafcn.MaxLength = 0
        Me.lnafcn.Name = "lnafcn"
        Me.lnafcn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lnafcn.Size = New System.Drawing.Size(295, 20)
        Me.lnafcn.TabIndex = 21
        '
        'ltafca
        '
        Me.ltafca.AcceptsReturn = True
        Me.ltafca.BackColor = System.Drawing.SystemColors.Window
        Me.ltafca.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ltafca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltafca.Location = New System.Drawing.Point(9, 250)
        Me.ltafca.MaxLength = 0
        Me.ltafca.Name = "ltafca"
        Me.ltafca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ltafca.Size = New System.Drawing.Size(295, 20)
        Me.ltafca.TabIndex = 20
        '
        'zrad14
        '
        Me.zrad14.AcceptsReturn = True
        Me.zrad14.BackColor = System.Drawing.SystemColors.Window
        Me.zrad14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zrad14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zrad14.Location = New System.Drawing.Point(9, 277)
        Me.zrad14.MaxLength = 0
        Me.zrad14.Name = "zrad14"
        Me.zrad14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zrad14.Size = New System.Drawing.Size(295, 20)
        Me.zrad14.TabIndex = 19
        '
        'ltafld
        '
        Me.ltafld.AcceptsReturn = True
        Me.ltafld.BackColor = System.Drawing.SystemColors.Window
        Me.ltafld.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ltafld.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltafld.Location = New System.Drawing.Point(9, 304)
        Me.ltafld.MaxLength = 0
        Me.ltafld.Name = "ltafld"
        Me.ltafld.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ltafld.Size = New System.Drawing.Size(295, 20)
        Me.ltafld.TabIndex = 18
        '
        'zrad16
        '
        Me.zrad16.AcceptsReturn = True
        Me.zrad16.BackColor = System.Drawing.SystemColors.Window
        Me.zrad16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zrad16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zrad16.Location = New System.Drawing.Point(10, 331)
        Me.zrad16.MaxLength = 0
        Me.zrad16.Name = "zrad16"
        Me.zrad16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zrad16.Size = New System.Drawing.Size(295, 20)
        Me.zrad16.TabIndex = 17
        '
        'zrad26
        '
        Me.zrad26.AcceptsReturn = True
        Me.zrad26.BackColor = System.Drawing.SystemColors.Window
        Me.zrad26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zrad26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zrad26.Location = New System.Drawing.Point(328, 331)
        Me.zrad26.MaxLength = 0
        Me.zrad26.Name = "zrad26"
        Me.zrad26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zrad26.Size = New System.Drawing.Size(295, 20)
        Me.zrad26.TabIndex = 16
        '
        'zrad21
        '
        Me.zrad21.AcceptsReturn = True
        Me.zrad21.BackColor = System.Drawing.SystemColors.Window
        Me.zrad21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zrad21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zrad21.Location = New System.Drawing.Point(328, 196)
        Me.zrad21.MaxLength = 0
        Me.zrad21.Name = "zrad21"
        Me.zrad21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zrad21.Size = New System.Drawing.Size(295, 20)
        Me.zrad21.TabIndex = 15
        '
        'lnevcn
        '
        Me.lnevcn.AcceptsReturn = True
        Me.lnevcn.BackColor = System.Drawing.SystemColors.Window
        Me.lnevcn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lnevcn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lnevcn.Location = New System.Drawing.Point(328, 223)
        Me.lnevcn.MaxLength = 0
        Me.lnevcn.Name = "lnevcn"
        Me.lnevcn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lnevcn.Size = New System.Drawing.Size(295, 20)
        Me.lnevcn.TabIndex = 14
        '
        'ltevca
        '
        Me.ltevca.AcceptsReturn = True
        Me.ltevca.BackColor = System.Drawing.SystemColors.Window
        Me.ltevca.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ltevca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltevca.Location = New System.Drawing.Point(328, 250)
        Me.ltevca.MaxLength = 0
        Me.ltevca.Name = "ltevca"
        Me.ltevca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ltevca.Size = New System.Drawing.Size(295, 20)
        Me.ltevca.TabIndex = 13
        '
        'zrad24
        '
        Me.zrad24.AcceptsReturn = True
        Me.zrad24.BackColor = System.Drawing.SystemColors.Window
        Me.zrad24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zrad24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.zrad24.Location = New System.Drawing.Point(328, 277)
        Me.zrad24.MaxLength = 0
        Me.zrad24.Name = "zrad24"
        Me.zrad24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.zrad24.Size = New System.Drawing.Size(295, 20)
        Me.zrad24.TabIndex = 12
        '
        'ltevld
        '
        Me.ltevld.AcceptsReturn = True
        Me.ltevld.BackColor = System.Drawing.SystemColors.Window
        Me.ltevld.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ltevld.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltevld.Location = New System.Drawing.Point(328, 304)
        Me.ltevld.MaxLength = 0
        Me.ltevld.Name = "ltevld"
        Me.ltevld.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ltevld.Size = New System.Drawing.Size(295, 20)
        Me.ltevld.TabIndex = 11
        '
        'niaf
        '
        Me.niaf.AcceptsReturn = True
        Me.niaf.BackColor = System.Drawing.SystemColors.Window
        Me.niaf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.niaf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.niaf.Location = New System.Drawing.Point(13, 138)
        Me.niaf.MaxLength = 0
        Me.niaf.Name = "niaf"
        Me.niaf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.niaf.Size = New System.Drawing.Size(37, 20)
        Me.niaf.TabIndex = 10
        '
        'niafbt
        '
        Me.niafbt.AcceptsReturn = True
        Me.niafbt.BackColor = System.Drawing.SystemColors.Window
        Me.niafbt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.niafbt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.niafbt.Location = New System.Drawing.Point(95, 138)
        Me.niafbt.MaxLength = 0
        Me.niafbt.Name = "niafbt"
        Me.niafbt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.niafbt.Size = New System.Drawing.Size(37, 20)
        Me.niafbt.TabIndex = 9
        '
        'ctadr0
        '
        Me.ctadr0.AcceptsReturn = True
        Me.ctadr0.BackColor = System.Drawing.SystemColors.Window
        Me.ctadr0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ctadr0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ctadr0.Location = New System.Drawing.Point(170, 138)
        Me.ctadr0.MaxLength = 0
        Me.ctadr0.Name = "ctadr0"
        Me.ctadr0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ctadr0.Size = New System.Drawing.Size(37, 20)
        Me.ctadr0.TabIndex = 8
        '
        'ltafvo
        '
        Me.ltafvo.AcceptsReturn = True
        Me.ltafvo.BackColor = System.Drawing.SystemColors.Window
        Me.ltafvo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ltafvo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ltafvo.Location = New System.Drawing.Point(241, 138)
        Me.ltafvo.MaxLength = 0
        Me.ltafvo.Name = "ltafvo"
        Me.ltafvo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ltafvo.Size = New System.Drawing.Size(386, 20)
        Me.ltafvo.TabIndex = 7
        '
        'ccodep
        '
        Me.ccodep.AcceptsReturn = True
        Me.ccodep.BackColor = System.Drawing.SystemColors.Window
        Me.ccodep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodep.Location = New System.Drawing.Point(99, 40)
        Me.ccodep.MaxLength = 0
        Me.ccodep.Name = "ccodep"
        Me.ccodep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodep.Size = New System.Drawing.Size(31, 20)
        Me.ccodep.TabIndex = 6
        Me.ccodep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ifp
        '
        Me.ifp.AcceptsReturn = True
        Me.ifp.BackColor = System.Drawing.SystemColors.Window
        Me.ifp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ifp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ifp.Location = New System.Drawing.Point(170, 40)
        Me.ifp.MaxLength = 0
        Me.ifp.Name = "ifp"
        Me.ifp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ifp.Size = New System.Drawing.Size(44, 20)
        Me.ifp.TabIndex = 5
        '
        'QualPers
        '
        Me.QualPers.AcceptsReturn = True
        Me.QualPers.BackColor = System.Drawing.SystemColors.Window
        Me.QualPers.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QualPers.ForeColor = System.Drawing.SystemColors.WindowText
        Me.QualPers.Location = New System.Drawing.Point(9, 196)
        Me.QualPers.MaxLength = 0
        Me.QualPers.Name = "QualPers"
        Me.QualPers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.QualPers.Size = New System.Drawing.Size(68, 20)
        Me.QualPers.TabIndex = 4
        '
        '_Label8_1
        '
        Me._Label8_1.AutoSize = True
        Me._Label8_1.BackColor = System.Drawing.Color.Transparent
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_1, CType(1, Short))
        Me._Label8_1.Location = New System.Drawing.Point(8, 376)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(455, 13)
        Me._Label8_1.TabIndex = 54
        Me._Label8_1.Text = "Réduction de cotisation suite à abattement de 50" & ChrW(160) & "% de la base imposable des locaux" & _
            " industriels"
        '
        '_Label3_0
        '
        Me._Label3_0.AutoSize = True
        Me._Label3_0.BackColor = System.Drawing.Color.Transparent
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_0, CType(0, Short))
        Me._Label3_0.Location = New System.Drawing.Point(13, 23)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(38, 13)
        Me._Label3_0.TabIndex = 51
        Me._Label3_0.Text = "Année"
        '
        '_Label1_0
        '
        Me._Label1_0.AutoSize = True
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(100, 23)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(49, 13)
        Me._Label1_0.TabIndex = 50
        Me._Label1_0.Text = "Direction"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(436, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "Comptable"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(563, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "ZAE"
        '
        '_Label7_0
        '
        Me._Label7_0.AutoSize = True
        Me._Label7_0.BackColor = System.Drawing.Color.Transparent
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(13, 67)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(36, 13)
        Me._Label7_0.TabIndex = 45
        Me._Label7_0.Text = "NACE"
        '
        '_Label8_0
        '
        Me._Label8_0.AutoSize = True
        Me._Label8_0.BackColor = System.Drawing.Color.Transparent
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.SetIndex(Me._Label8_0, CType(0, Short))
        Me._Label8_0.Location = New System.Drawing.Point(64, 67)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(90, 13)
        Me._Label8_0.TabIndex = 44
        Me._Label8_0.Text = "Activité principale"
        '
        'lblnuetsn
        '
        Me.lblnuetsn.AutoSize = True
        Me.lblnuetsn.BackColor = System.Drawing.Color.Transparent
        Me.lblnuetsn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblnuetsn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblnuetsn.Location = New System.Drawing.Point(334, 69)
        Me.lblnuetsn.Name = "lblnuetsn"
        Me.lblnuetsn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnuetsn.Size = New System.Drawing.Size(40, 13)
        Me.lblnuetsn.TabIndex = 43
        Me.lblnuetsn.Text = "SIREN"
        '
        'lbl_nuetni
        '
        Me.lbl_nuetni.AutoSize = True
        Me.lbl_nuetni.BackColor = System.Drawing.Color.Transparent
        Me.lbl_nuetni.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_nuetni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_nuetni.Location = New System.Drawing.Point(429, 68)
        Me.lbl_nuetni.Name = "lbl_nuetni"
        Me.lbl_nuetni.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_nuetni.Size = New System.Drawing.Size(25, 13)
        Me.lbl_nuetni.TabIndex = 42
        Me.lbl_nuetni.Text = "NIC"
        '
        'lbl_nuedscp
        '
        Me.lbl_nuedscp.AutoSize = True
        Me.lbl_nuedscp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_nuedscp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_nuedscp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_nuedscp.Location = New System.Drawing.Point(517, 68)
        Me.lbl_nuedscp.Name = "lbl_nuedscp"
        Me.lbl_nuedscp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_nuedscp.Size = New System.Drawing.Size(98, 13)
        Me.lbl_nuedscp.TabIndex = 41
        Me.lbl_nuedscp.Text = "Référence de l'avis"
        '
        '_Label3_4
        '
        Me._Label3_4.AutoSize = True
        Me._Label3_4.BackColor = System.Drawing.Color.Transparent
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
        Me._Label3_4.Location = New System.Drawing.Point(8, 178)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(138, 13)
        Me._Label3_4.TabIndex = 40
        Me._Label3_4.Text = "Nom et adresse d'imposition"
        '
        'lbl_zrad21
        '
        Me.lbl_zrad21.AutoSize = True
        Me.lbl_zrad21.BackColor = System.Drawing.Color.Transparent
        Me.lbl_zrad21.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_zrad21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_zrad21.Location = New System.Drawing.Point(328, 177)
        Me.lbl_zrad21.Name = "lbl_zrad21"
        Me.lbl_zrad21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_zrad21.Size = New System.Drawing.Size(190, 13)
        Me.lbl_zrad21.TabIndex = 39
        Me.lbl_zrad21.Text = "Nom du destinataire et adresse d'envoi"
        '
        '_Label7_1
        '
        Me._Label7_1.AutoSize = True
        Me._Label7_1.BackColor = System.Drawing.Color.Transparent
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(12, 121)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(66, 13)
        Me._Label7_1.TabIndex = 38
        Me._Label7_1.Text = "N° immeuble"
        '
        '_Label7_2
        '
        Me._Label7_2.AutoSize = True
        Me._Label7_2.BackColor = System.Drawing.Color.Transparent
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(96, 121)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(28, 13)
        Me._Label7_2.TabIndex = 37
        Me._Label7_2.Text = "b,t,q"
        '
        '_Label7_3
        '
        Me._Label7_3.AutoSize = True
        Me._Label7_3.BackColor = System.Drawing.Color.Transparent
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(169, 121)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(55, 13)
        Me._Label7_3.TabIndex = 36
        Me._Label7_3.Text = "Code voie"
        '
        '_Label7_4
        '
        Me._Label7_4.AutoSize = True
        Me._Label7_4.BackColor = System.Drawing.Color.Transparent
        Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_4, CType(4, Short))
        Me._Label7_4.Location = New System.Drawing.Point(241, 121)
        Me._Label7_4.Name = "_Label7_4"
        Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_4.Size = New System.Drawing.Size(75, 13)
        Me._Label7_4.TabIndex = 35
        Me._Label7_4.Text = "Libellé de voie"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(689, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(137, 17)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "A garder pour rapport"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(0, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(637, 19)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "REDEVABLE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmContribuableTP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(892, 593)
        Me.Controls.Add(Me.motpsu)
        Me.Controls.Add(Me._mbbso_0)
        Me.Controls.Add(Me.libcom)
        Me.Controls.Add(Me.ccocom)
        Me.Controls.Add(Me.ditp)
        Me.Controls.Add(Me.ccodir)
        Me.Controls.Add(Me.csre)
        Me.Controls.Add(Me.csreif)
        Me.Controls.Add(Me.csper)
        Me.Controls.Add(Me.cietz)
        Me.Controls.Add(Me.cnac)
        Me.Controls.Add(Me.liacp0)
        Me.Controls.Add(Me.nuetsn)
        Me.Controls.Add(Me.nuetni)
        Me.Controls.Add(Me.nuedscp)
        Me.Controls.Add(Me.zrad11)
        Me.Controls.Add(Me.lnafcn)
        Me.Controls.Add(Me.ltafca)
        Me.Controls.Add(Me.zrad14)
        Me.Controls.Add(Me.ltafld)
        Me.Controls.Add(Me.zrad16)
        Me.Controls.Add(Me.zrad26)
        Me.Controls.Add(Me.zrad21)
        Me.Controls.Add(Me.lnevcn)
        Me.Controls.Add(Me.ltevca)
        Me.Controls.Add(Me.zrad24)
        Me.Controls.Add(Me.ltevld)
        Me.Controls.Add(Me.niaf)
        Me.Controls.Add(Me.niafbt)
        Me.Controls.Add(Me.ctadr0)
        Me.Controls.Add(Me.ltafvo)
        Me.Controls.Add(Me.ccodep)
        Me.Controls.Add(Me.ifp)
        Me.Controls.Add(Me.QualPers)
        Me.Controls.Add(Me._Label8_1)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me._Label7_0)
        Me.Controls.Add(Me._Label8_0)
        Me.Controls.Add(Me.lblnuetsn)
        Me.Controls.Add(Me.lbl_nuetni)
        Me.Controls.Add(Me.lbl_nuedscp)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me.lbl_zrad21)
        Me.Controls.Add(Me._Label7_1)
        Me.Controls.Add(Me._Label7_2)
        Me.Controls.Add(Me._Label7_3)
        Me.Controls.Add(Me._Label7_4)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmContribuableTP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mbbso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
