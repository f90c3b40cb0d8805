<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPEV
	Inherits System.Windows.Forms.Form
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
    Public WithEvents toprev As System.Windows.Forms.TextBox
    Public WithEvents ccortar As System.Windows.Forms.TextBox
    Public WithEvents dnuref71 As System.Windows.Forms.TextBox
    Public WithEvents ccostb71 As System.Windows.Forms.TextBox
    Public WithEvents ccortar71 As System.Windows.Forms.TextBox
	Public WithEvents dcralca71 As System.Windows.Forms.TextBox
	Public WithEvents dcetlc71 As System.Windows.Forms.TextBox
	Public WithEvents dcsglca71 As System.Windows.Forms.TextBox
	Public WithEvents dcsplca71 As System.Windows.Forms.TextBox
	Public WithEvents dvltpem71 As System.Windows.Forms.TextBox
	Public WithEvents dvlpera71 As System.Windows.Forms.TextBox
	Public WithEvents dvlper71 As System.Windows.Forms.TextBox
	Public WithEvents ccocac As System.Windows.Forms.TextBox
	Public WithEvents dvlpera21 As System.Windows.Forms.TextBox
	Public WithEvents dnutrf As System.Windows.Forms.TextBox
	Public WithEvents dcfloc As System.Windows.Forms.TextBox
	Public WithEvents dcapecr As System.Windows.Forms.TextBox
	Public WithEvents ccosgb As System.Windows.Forms.TextBox
	Public WithEvents retimp As System.Windows.Forms.TextBox
	Public WithEvents CheckRETIMP_R8 As System.Windows.Forms.CheckBox
	Public WithEvents CheckRETIMP_R9 As System.Windows.Forms.CheckBox
	Public WithEvents dvltpe As System.Windows.Forms.TextBox
	Public WithEvents dvlpera As System.Windows.Forms.TextBox
	Public WithEvents dvlper As System.Windows.Forms.TextBox
	Public WithEvents libocc As System.Windows.Forms.TextBox
	Public WithEvents ccthp As System.Windows.Forms.TextBox
	Public WithEvents dcralca As System.Windows.Forms.TextBox
	Public WithEvents dcsglca As System.Windows.Forms.TextBox
	Public WithEvents dcsplca As System.Windows.Forms.TextBox
	Public WithEvents dcetlc As System.Windows.Forms.TextBox
	Public WithEvents gnidom As System.Windows.Forms.CheckBox
	Public WithEvents clocv As System.Windows.Forms.TextBox
	Public WithEvents cocdi As System.Windows.Forms.TextBox
	Public WithEvents ccogrb As System.Windows.Forms.TextBox
	Public WithEvents rclsst As System.Windows.Forms.TextBox
	Public WithEvents dnuref As System.Windows.Forms.TextBox
	Public WithEvents gnexpl As System.Windows.Forms.TextBox
	Public WithEvents dsupot As System.Windows.Forms.TextBox
	Public WithEvents dcapec As System.Windows.Forms.TextBox
	Public WithEvents ccostb As System.Windows.Forms.TextBox
	Public WithEvents ccoaff As System.Windows.Forms.TextBox
	Public WithEvents cosatp As System.Windows.Forms.TextBox
    Public WithEvents gsatp As System.Windows.Forms.TextBox
    Public WithEvents _Label2_10 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_36 As System.Windows.Forms.Label
    Public WithEvents _Label2_46 As System.Windows.Forms.Label
    Public WithEvents _Label2_45 As System.Windows.Forms.Label
    Public WithEvents lbl_libocc As System.Windows.Forms.Label
    Public WithEvents lbl_ccthp As System.Windows.Forms.Label
    Public WithEvents lbl_dcralc As System.Windows.Forms.Label
    Public WithEvents lbl_dcsglc As System.Windows.Forms.Label
    Public WithEvents lbl_dcsplc As System.Windows.Forms.Label
    Public WithEvents lbl_dcetlc As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents lbl_cocdi As System.Windows.Forms.Label
    Public WithEvents _Label2_52 As System.Windows.Forms.Label
    Public WithEvents _Label2_49 As System.Windows.Forms.Label
    Public WithEvents lbl_dnuref As System.Windows.Forms.Label
    Public WithEvents _Label2_47 As System.Windows.Forms.Label
    Public WithEvents lbl_dsupot As System.Windows.Forms.Label
    Public WithEvents _Label2_38 As System.Windows.Forms.Label
    Public WithEvents _Label2_41 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents lbl_cosatp As System.Windows.Forms.Label
    Public WithEvents lbl_gsatp As System.Windows.Forms.Label
    Public WithEvents _Label32_1 As System.Windows.Forms.Label
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label32 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Surface As RectangleShapeArray
    Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.toprev = New System.Windows.Forms.TextBox
        Me.ccortar = New System.Windows.Forms.TextBox
        Me.dnuref71 = New System.Windows.Forms.TextBox
        Me.ccostb71 = New System.Windows.Forms.TextBox
        Me.ccortar71 = New System.Windows.Forms.TextBox
        Me.dcralca71 = New System.Windows.Forms.TextBox
        Me.dcetlc71 = New System.Windows.Forms.TextBox
        Me.dcsglca71 = New System.Windows.Forms.TextBox
        Me.dcsplca71 = New System.Windows.Forms.TextBox
        Me.dvltpem71 = New System.Windows.Forms.TextBox
        Me.dvlpera71 = New System.Windows.Forms.TextBox
        Me.dvlper71 = New System.Windows.Forms.TextBox
        Me.ccocac = New System.Windows.Forms.TextBox
        Me.dvlpera21 = New System.Windows.Forms.TextBox
        Me.dnutrf = New System.Windows.Forms.TextBox
        Me.dcfloc = New System.Windows.Forms.TextBox
        Me.dcapecr = New System.Windows.Forms.TextBox
        Me.ccosgb = New System.Windows.Forms.TextBox
        Me.retimp = New System.Windows.Forms.TextBox
        Me.CheckRETIMP_R8 = New System.Windows.Forms.CheckBox
        Me.CheckRETIMP_R9 = New System.Windows.Forms.CheckBox
        Me.dvltpe = New System.Windows.Forms.TextBox
        Me.dvlpera = New System.Windows.Forms.TextBox
        Me.dvlper = New System.Windows.Forms.TextBox
        Me.libocc = New System.Windows.Forms.TextBox
        Me.ccthp = New System.Windows.Forms.TextBox
        Me.dcralca = New System.Windows.Forms.TextBox
        Me.dcsglca = New System.Windows.Forms.TextBox
        Me.dcsplca = New System.Windows.Forms.TextBox
        Me.dcetlc = New System.Windows.Forms.TextBox
        Me.gnidom = New System.Windows.Forms.CheckBox
        Me.clocv = New System.Windows.Forms.TextBox
        Me.cocdi = New System.Windows.Forms.TextBox
        Me.ccogrb = New System.Windows.Forms.TextBox
        Me.rclsst = New System.Windows.Forms.TextBox
        Me.dnuref = New System.Windows.Forms.TextBox
        Me.gnexpl = New System.Windows.Forms.TextBox
        Me.dsupot = New System.Windows.Forms.TextBox
        Me.dcapec = New System.Windows.Forms.TextBox
        Me.ccostb = New System.Windows.Forms.TextBox
        Me.ccoaff = New System.Windows.Forms.TextBox
        Me.cosatp = New System.Windows.Forms.TextBox
        Me.gsatp = New System.Windows.Forms.TextBox
        Me._Label2_10 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label2_36 = New System.Windows.Forms.Label
        Me._Label2_46 = New System.Windows.Forms.Label
        Me._Label2_45 = New System.Windows.Forms.Label
        Me.lbl_libocc = New System.Windows.Forms.Label
        Me.lbl_ccthp = New System.Windows.Forms.Label
        Me.lbl_dcralc = New System.Windows.Forms.Label
        Me.lbl_dcsglc = New System.Windows.Forms.Label
        Me.lbl_dcsplc = New System.Windows.Forms.Label
        Me.lbl_dcetlc = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me.lbl_cocdi = New System.Windows.Forms.Label
        Me._Label2_52 = New System.Windows.Forms.Label
        Me._Label2_49 = New System.Windows.Forms.Label
        Me.lbl_dnuref = New System.Windows.Forms.Label
        Me._Label2_47 = New System.Windows.Forms.Label
        Me.lbl_dsupot = New System.Windows.Forms.Label
        Me._Label2_38 = New System.Windows.Forms.Label
        Me._Label2_41 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me.lbl_cosatp = New System.Windows.Forms.Label
        Me.lbl_gsatp = New System.Windows.Forms.Label
        Me._Label32_1 = New System.Windows.Forms.Label
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label32 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_3, Me._Surface_4, Me._Surface_5})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1266, 547)
        Me.ShapeContainer1.TabIndex = 72
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(1, 22)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(627, 93)
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
        Me._Surface_3.Location = New System.Drawing.Point(410, 318)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(218, 88)
        '
        '_Surface_4
        '
        Me._Surface_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_4.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_4.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_4, CType(4, Short))
        Me._Surface_4.Location = New System.Drawing.Point(1, 120)
        Me._Surface_4.Name = "_Surface_4"
        Me._Surface_4.Size = New System.Drawing.Size(627, 132)
        '
        '_Surface_5
        '
        Me._Surface_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_5.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_5.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_5, CType(5, Short))
        Me._Surface_5.Location = New System.Drawing.Point(1, 256)
        Me._Surface_5.Name = "_Surface_5"
        Me._Surface_5.Size = New System.Drawing.Size(627, 57)
        '
        'toprev
        '
        Me.toprev.AcceptsReturn = True
        Me.toprev.BackColor = System.Drawing.SystemColors.Window
        Me.toprev.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.toprev.ForeColor = System.Drawing.SystemColors.WindowText
        Me.toprev.Location = New System.Drawing.Point(424, 480)
        Me.toprev.MaxLength = 0
        Me.toprev.Name = "toprev"
        Me.toprev.ReadOnly = True
        Me.toprev.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.toprev.Size = New System.Drawing.Size(34, 20)
        Me.toprev.TabIndex = 70
        Me.toprev.TabStop = False
        Me.toprev.Visible = False
        '
        'ccortar
        '
        Me.ccortar.AcceptsReturn = True
        Me.ccortar.BackColor = System.Drawing.SystemColors.Window
        Me.ccortar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccortar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccortar.Location = New System.Drawing.Point(10, 225)
        Me.ccortar.MaxLength = 0
        Me.ccortar.Name = "ccortar"
        Me.ccortar.ReadOnly = True
        Me.ccortar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccortar.Size = New System.Drawing.Size(36, 20)
        Me.ccortar.TabIndex = 68
        Me.ccortar.TabStop = False
        '
        'dnuref71
        '
        Me.dnuref71.AcceptsReturn = True
        Me.dnuref71.BackColor = System.Drawing.SystemColors.Window
        Me.dnuref71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnuref71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnuref71.Location = New System.Drawing.Point(200, 496)
        Me.dnuref71.MaxLength = 0
        Me.dnuref71.Name = "dnuref71"
        Me.dnuref71.ReadOnly = True
        Me.dnuref71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnuref71.Size = New System.Drawing.Size(92, 20)
        Me.dnuref71.TabIndex = 67
        Me.dnuref71.TabStop = False
        Me.dnuref71.Visible = False
        '
        'ccostb71
        '
        Me.ccostb71.AcceptsReturn = True
        Me.ccostb71.BackColor = System.Drawing.SystemColors.Window
        Me.ccostb71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccostb71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccostb71.Location = New System.Drawing.Point(104, 496)
        Me.ccostb71.MaxLength = 0
        Me.ccostb71.Name = "ccostb71"
        Me.ccostb71.ReadOnly = True
        Me.ccostb71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccostb71.Size = New System.Drawing.Size(92, 20)
        Me.ccostb71.TabIndex = 66
        Me.ccostb71.TabStop = False
        Me.ccostb71.Visible = False
        '
        'ccortar71
        '
        Me.ccortar71.AcceptsReturn = True
        Me.ccortar71.BackColor = System.Drawing.SystemColors.Window
        Me.ccortar71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccortar71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccortar71.Location = New System.Drawing.Point(8, 496)
        Me.ccortar71.MaxLength = 0
        Me.ccortar71.Name = "ccortar71"
        Me.ccortar71.ReadOnly = True
        Me.ccortar71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccortar71.Size = New System.Drawing.Size(92, 20)
        Me.ccortar71.TabIndex = 65
        Me.ccortar71.TabStop = False
        Me.ccortar71.Visible = False
        '
        'dcralca71
        '
        Me.dcralca71.AcceptsReturn = True
        Me.dcralca71.BackColor = System.Drawing.SystemColors.Window
        Me.dcralca71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcralca71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcralca71.Location = New System.Drawing.Point(296, 472)
        Me.dcralca71.MaxLength = 0
        Me.dcralca71.Name = "dcralca71"
        Me.dcralca71.ReadOnly = True
        Me.dcralca71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcralca71.Size = New System.Drawing.Size(92, 20)
        Me.dcralca71.TabIndex = 64
        Me.dcralca71.TabStop = False
        Me.dcralca71.Visible = False
        '
        'dcetlc71
        '
        Me.dcetlc71.AcceptsReturn = True
        Me.dcetlc71.BackColor = System.Drawing.SystemColors.Window
        Me.dcetlc71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcetlc71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcetlc71.Location = New System.Drawing.Point(200, 472)
        Me.dcetlc71.MaxLength = 0
        Me.dcetlc71.Name = "dcetlc71"
        Me.dcetlc71.ReadOnly = True
        Me.dcetlc71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcetlc71.Size = New System.Drawing.Size(92, 20)
        Me.dcetlc71.TabIndex = 63
        Me.dcetlc71.TabStop = False
        Me.dcetlc71.Visible = False
        '
        'dcsglca71
        '
        Me.dcsglca71.AcceptsReturn = True
        Me.dcsglca71.BackColor = System.Drawing.SystemColors.Window
        Me.dcsglca71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcsglca71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcsglca71.Location = New System.Drawing.Point(104, 472)
        Me.dcsglca71.MaxLength = 0
        Me.dcsglca71.Name = "dcsglca71"
        Me.dcsglca71.ReadOnly = True
        Me.dcsglca71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcsglca71.Size = New System.Drawing.Size(92, 20)
        Me.dcsglca71.TabIndex = 62
        Me.dcsglca71.TabStop = False
        Me.dcsglca71.Visible = False
        '
        'dcsplca71
        '
        Me.dcsplca71.AcceptsReturn = True
        Me.dcsplca71.BackColor = System.Drawing.SystemColors.Window
        Me.dcsplca71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcsplca71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcsplca71.Location = New System.Drawing.Point(8, 472)
        Me.dcsplca71.MaxLength = 0
        Me.dcsplca71.Name = "dcsplca71"
        Me.dcsplca71.ReadOnly = True
        Me.dcsplca71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcsplca71.Size = New System.Drawing.Size(92, 20)
        Me.dcsplca71.TabIndex = 61
        Me.dcsplca71.TabStop = False
        Me.dcsplca71.Visible = False
        '
        'dvltpem71
        '
        Me.dvltpem71.AcceptsReturn = True
        Me.dvltpem71.BackColor = System.Drawing.SystemColors.Window
        Me.dvltpem71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvltpem71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvltpem71.Location = New System.Drawing.Point(296, 448)
        Me.dvltpem71.MaxLength = 0
        Me.dvltpem71.Name = "dvltpem71"
        Me.dvltpem71.ReadOnly = True
        Me.dvltpem71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvltpem71.Size = New System.Drawing.Size(92, 20)
        Me.dvltpem71.TabIndex = 60
        Me.dvltpem71.TabStop = False
        Me.dvltpem71.Visible = False
        '
        'dvlpera71
        '
        Me.dvlpera71.AcceptsReturn = True
        Me.dvlpera71.BackColor = System.Drawing.SystemColors.Window
        Me.dvlpera71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvlpera71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvlpera71.Location = New System.Drawing.Point(200, 448)
        Me.dvlpera71.MaxLength = 0
        Me.dvlpera71.Name = "dvlpera71"
        Me.dvlpera71.ReadOnly = True
        Me.dvlpera71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvlpera71.Size = New System.Drawing.Size(92, 20)
        Me.dvlpera71.TabIndex = 59
        Me.dvlpera71.TabStop = False
        Me.dvlpera71.Visible = False
        '
        'dvlper71
        '
        Me.dvlper71.AcceptsReturn = True
        Me.dvlper71.BackColor = System.Drawing.SystemColors.Window
        Me.dvlper71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvlper71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvlper71.Location = New System.Drawing.Point(104, 448)
        Me.dvlper71.MaxLength = 0
        Me.dvlper71.Name = "dvlper71"
        Me.dvlper71.ReadOnly = True
        Me.dvlper71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvlper71.Size = New System.Drawing.Size(92, 20)
        Me.dvlper71.TabIndex = 58
        Me.dvlper71.TabStop = False
        Me.dvlper71.Visible = False
        '
        'ccocac
        '
        Me.ccocac.AcceptsReturn = True
        Me.ccocac.BackColor = System.Drawing.SystemColors.Window
        Me.ccocac.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocac.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocac.Location = New System.Drawing.Point(8, 448)
        Me.ccocac.MaxLength = 0
        Me.ccocac.Name = "ccocac"
        Me.ccocac.ReadOnly = True
        Me.ccocac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocac.Size = New System.Drawing.Size(92, 20)
        Me.ccocac.TabIndex = 57
        Me.ccocac.TabStop = False
        Me.ccocac.Visible = False
        '
        'dvlpera21
        '
        Me.dvlpera21.AcceptsReturn = True
        Me.dvlpera21.BackColor = System.Drawing.SystemColors.Window
        Me.dvlpera21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvlpera21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvlpera21.Location = New System.Drawing.Point(360, 285)
        Me.dvlpera21.MaxLength = 0
        Me.dvlpera21.Name = "dvlpera21"
        Me.dvlpera21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvlpera21.Size = New System.Drawing.Size(97, 20)
        Me.dvlpera21.TabIndex = 52
        Me.dvlpera21.TabStop = False
        '
        'dnutrf
        '
        Me.dnutrf.AcceptsReturn = True
        Me.dnutrf.BackColor = System.Drawing.SystemColors.Window
        Me.dnutrf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnutrf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnutrf.Location = New System.Drawing.Point(10, 282)
        Me.dnutrf.MaxLength = 0
        Me.dnutrf.Name = "dnutrf"
        Me.dnutrf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnutrf.Size = New System.Drawing.Size(43, 20)
        Me.dnutrf.TabIndex = 51
        Me.dnutrf.TabStop = False
        '
        'dcfloc
        '
        Me.dcfloc.AcceptsReturn = True
        Me.dcfloc.BackColor = System.Drawing.SystemColors.Window
        Me.dcfloc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcfloc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcfloc.Location = New System.Drawing.Point(192, 284)
        Me.dcfloc.MaxLength = 0
        Me.dcfloc.Name = "dcfloc"
        Me.dcfloc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcfloc.Size = New System.Drawing.Size(43, 20)
        Me.dcfloc.TabIndex = 50
        Me.dcfloc.TabStop = False
        '
        'dcapecr
        '
        Me.dcapecr.AcceptsReturn = True
        Me.dcapecr.BackColor = System.Drawing.SystemColors.Menu
        Me.dcapecr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcapecr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcapecr.Location = New System.Drawing.Point(830, 368)
        Me.dcapecr.MaxLength = 0
        Me.dcapecr.Name = "dcapecr"
        Me.dcapecr.ReadOnly = True
        Me.dcapecr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcapecr.Size = New System.Drawing.Size(39, 20)
        Me.dcapecr.TabIndex = 49
        Me.dcapecr.TabStop = False
        Me.dcapecr.Visible = False
        '
        'ccosgb
        '
        Me.ccosgb.AcceptsReturn = True
        Me.ccosgb.BackColor = System.Drawing.SystemColors.Menu
        Me.ccosgb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccosgb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccosgb.Location = New System.Drawing.Point(727, 367)
        Me.ccosgb.MaxLength = 0
        Me.ccosgb.Name = "ccosgb"
        Me.ccosgb.ReadOnly = True
        Me.ccosgb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccosgb.Size = New System.Drawing.Size(88, 20)
        Me.ccosgb.TabIndex = 47
        Me.ccosgb.TabStop = False
        Me.ccosgb.Visible = False
        '
        'retimp
        '
        Me.retimp.AcceptsReturn = True
        Me.retimp.BackColor = System.Drawing.SystemColors.Window
        Me.retimp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.retimp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.retimp.Location = New System.Drawing.Point(733, 262)
        Me.retimp.MaxLength = 0
        Me.retimp.Name = "retimp"
        Me.retimp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.retimp.Size = New System.Drawing.Size(72, 20)
        Me.retimp.TabIndex = 46
        Me.retimp.Visible = False
        '
        'CheckRETIMP_R8
        '
        Me.CheckRETIMP_R8.BackColor = System.Drawing.SystemColors.Control
        Me.CheckRETIMP_R8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckRETIMP_R8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckRETIMP_R8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckRETIMP_R8.Location = New System.Drawing.Point(728, 247)
        Me.CheckRETIMP_R8.Name = "CheckRETIMP_R8"
        Me.CheckRETIMP_R8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckRETIMP_R8.Size = New System.Drawing.Size(238, 21)
        Me.CheckRETIMP_R8.TabIndex = 45
        Me.CheckRETIMP_R8.TabStop = False
        Me.CheckRETIMP_R8.Text = "Retour partiel ou total à l'imposition"
        Me.CheckRETIMP_R8.UseVisualStyleBackColor = False
        Me.CheckRETIMP_R8.Visible = False
        '
        'CheckRETIMP_R9
        '
        Me.CheckRETIMP_R9.BackColor = System.Drawing.SystemColors.Control
        Me.CheckRETIMP_R9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckRETIMP_R9.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckRETIMP_R9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckRETIMP_R9.Location = New System.Drawing.Point(728, 268)
        Me.CheckRETIMP_R9.Name = "CheckRETIMP_R9"
        Me.CheckRETIMP_R9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckRETIMP_R9.Size = New System.Drawing.Size(238, 21)
        Me.CheckRETIMP_R9.TabIndex = 44
        Me.CheckRETIMP_R9.TabStop = False
        Me.CheckRETIMP_R9.Text = "L'exonération s'achève l'année du traitement"
        Me.CheckRETIMP_R9.UseVisualStyleBackColor = False
        Me.CheckRETIMP_R9.Visible = False
        '
        'dvltpe
        '
        Me.dvltpe.AcceptsReturn = True
        Me.dvltpe.BackColor = System.Drawing.SystemColors.Window
        Me.dvltpe.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvltpe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvltpe.Location = New System.Drawing.Point(360, 154)
        Me.dvltpe.MaxLength = 0
        Me.dvltpe.Name = "dvltpe"
        Me.dvltpe.ReadOnly = True
        Me.dvltpe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvltpe.Size = New System.Drawing.Size(97, 20)
        Me.dvltpe.TabIndex = 42
        Me.dvltpe.TabStop = False
        Me.dvltpe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dvlpera
        '
        Me.dvlpera.AcceptsReturn = True
        Me.dvlpera.BackColor = System.Drawing.SystemColors.Window
        Me.dvlpera.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvlpera.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvlpera.Location = New System.Drawing.Point(192, 154)
        Me.dvlpera.MaxLength = 0
        Me.dvlpera.Name = "dvlpera"
        Me.dvlpera.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvlpera.Size = New System.Drawing.Size(97, 20)
        Me.dvlpera.TabIndex = 39
        Me.dvlpera.TabStop = False
        Me.dvlpera.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dvlper
        '
        Me.dvlper.AcceptsReturn = True
        Me.dvlper.BackColor = System.Drawing.SystemColors.Window
        Me.dvlper.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dvlper.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dvlper.Location = New System.Drawing.Point(10, 154)
        Me.dvlper.MaxLength = 0
        Me.dvlper.Name = "dvlper"
        Me.dvlper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dvlper.Size = New System.Drawing.Size(97, 20)
        Me.dvlper.TabIndex = 38
        Me.dvlper.TabStop = False
        Me.dvlper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'libocc
        '
        Me.libocc.AcceptsReturn = True
        Me.libocc.BackColor = System.Drawing.SystemColors.Window
        Me.libocc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libocc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libocc.Location = New System.Drawing.Point(1039, 472)
        Me.libocc.MaxLength = 0
        Me.libocc.Name = "libocc"
        Me.libocc.ReadOnly = True
        Me.libocc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libocc.Size = New System.Drawing.Size(215, 20)
        Me.libocc.TabIndex = 8
        Me.libocc.TabStop = False
        Me.libocc.Visible = False
        '
        'ccthp
        '
        Me.ccthp.AcceptsReturn = True
        Me.ccthp.BackColor = System.Drawing.SystemColors.Window
        Me.ccthp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccthp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccthp.Location = New System.Drawing.Point(1039, 448)
        Me.ccthp.MaxLength = 0
        Me.ccthp.Name = "ccthp"
        Me.ccthp.ReadOnly = True
        Me.ccthp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccthp.Size = New System.Drawing.Size(215, 20)
        Me.ccthp.TabIndex = 36
        Me.ccthp.TabStop = False
        Me.ccthp.Visible = False
        '
        'dcralca
        '
        Me.dcralca.AcceptsReturn = True
        Me.dcralca.BackColor = System.Drawing.SystemColors.Window
        Me.dcralca.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcralca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcralca.Location = New System.Drawing.Point(509, 187)
        Me.dcralca.MaxLength = 0
        Me.dcralca.Name = "dcralca"
        Me.dcralca.ReadOnly = True
        Me.dcralca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcralca.Size = New System.Drawing.Size(43, 20)
        Me.dcralca.TabIndex = 34
        Me.dcralca.TabStop = False
        '
        'dcsglca
        '
        Me.dcsglca.AcceptsReturn = True
        Me.dcsglca.BackColor = System.Drawing.SystemColors.Window
        Me.dcsglca.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcsglca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcsglca.Location = New System.Drawing.Point(192, 187)
        Me.dcsglca.MaxLength = 0
        Me.dcsglca.Name = "dcsglca"
        Me.dcsglca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcsglca.Size = New System.Drawing.Size(43, 20)
        Me.dcsglca.TabIndex = 30
        Me.dcsglca.TabStop = False
        '
        'dcsplca
        '
        Me.dcsplca.AcceptsReturn = True
        Me.dcsplca.BackColor = System.Drawing.SystemColors.Window
        Me.dcsplca.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcsplca.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcsplca.Location = New System.Drawing.Point(10, 187)
        Me.dcsplca.MaxLength = 0
        Me.dcsplca.Name = "dcsplca"
        Me.dcsplca.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcsplca.Size = New System.Drawing.Size(43, 20)
        Me.dcsplca.TabIndex = 29
        Me.dcsplca.TabStop = False
        '
        'dcetlc
        '
        Me.dcetlc.AcceptsReturn = True
        Me.dcetlc.BackColor = System.Drawing.SystemColors.Window
        Me.dcetlc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcetlc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcetlc.Location = New System.Drawing.Point(360, 187)
        Me.dcetlc.MaxLength = 0
        Me.dcetlc.Name = "dcetlc"
        Me.dcetlc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcetlc.Size = New System.Drawing.Size(43, 20)
        Me.dcetlc.TabIndex = 28
        Me.dcetlc.TabStop = False
        '
        'gnidom
        '
        Me.gnidom.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.gnidom.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.gnidom.Cursor = System.Windows.Forms.Cursors.Default
        Me.gnidom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gnidom.Location = New System.Drawing.Point(724, 100)
        Me.gnidom.Name = "gnidom"
        Me.gnidom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gnidom.Size = New System.Drawing.Size(117, 13)
        Me.gnidom.TabIndex = 26
        Me.gnidom.TabStop = False
        Me.gnidom.Text = "PEV non imposable"
        Me.gnidom.UseVisualStyleBackColor = False
        Me.gnidom.Visible = False
        '
        'clocv
        '
        Me.clocv.AcceptsReturn = True
        Me.clocv.BackColor = System.Drawing.SystemColors.Menu
        Me.clocv.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.clocv.ForeColor = System.Drawing.SystemColors.WindowText
        Me.clocv.Location = New System.Drawing.Point(724, 162)
        Me.clocv.MaxLength = 0
        Me.clocv.Name = "clocv"
        Me.clocv.ReadOnly = True
        Me.clocv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clocv.Size = New System.Drawing.Size(60, 20)
        Me.clocv.TabIndex = 12
        Me.clocv.TabStop = False
        Me.clocv.Visible = False
        '
        'cocdi
        '
        Me.cocdi.AcceptsReturn = True
        Me.cocdi.BackColor = System.Drawing.SystemColors.Window
        Me.cocdi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cocdi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cocdi.Location = New System.Drawing.Point(564, 329)
        Me.cocdi.MaxLength = 0
        Me.cocdi.Name = "cocdi"
        Me.cocdi.ReadOnly = True
        Me.cocdi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cocdi.Size = New System.Drawing.Size(60, 20)
        Me.cocdi.TabIndex = 11
        Me.cocdi.TabStop = False
        '
        'ccogrb
        '
        Me.ccogrb.AcceptsReturn = True
        Me.ccogrb.BackColor = System.Drawing.SystemColors.Menu
        Me.ccogrb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccogrb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccogrb.Location = New System.Drawing.Point(725, 425)
        Me.ccogrb.MaxLength = 0
        Me.ccogrb.Name = "ccogrb"
        Me.ccogrb.ReadOnly = True
        Me.ccogrb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccogrb.Size = New System.Drawing.Size(89, 20)
        Me.ccogrb.TabIndex = 10
        Me.ccogrb.TabStop = False
        Me.ccogrb.Visible = False
        '
        'rclsst
        '
        Me.rclsst.AcceptsReturn = True
        Me.rclsst.BackColor = System.Drawing.SystemColors.Menu
        Me.rclsst.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rclsst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rclsst.Location = New System.Drawing.Point(721, 69)
        Me.rclsst.MaxLength = 0
        Me.rclsst.Name = "rclsst"
        Me.rclsst.ReadOnly = True
        Me.rclsst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rclsst.Size = New System.Drawing.Size(91, 20)
        Me.rclsst.TabIndex = 9
        Me.rclsst.TabStop = False
        Me.rclsst.Visible = False
        '
        'dnuref
        '
        Me.dnuref.AcceptsReturn = True
        Me.dnuref.BackColor = System.Drawing.SystemColors.Window
        Me.dnuref.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnuref.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnuref.Location = New System.Drawing.Point(360, 225)
        Me.dnuref.MaxLength = 0
        Me.dnuref.Name = "dnuref"
        Me.dnuref.ReadOnly = True
        Me.dnuref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnuref.Size = New System.Drawing.Size(73, 20)
        Me.dnuref.TabIndex = 7
        Me.dnuref.TabStop = False
        Me.dnuref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gnexpl
        '
        Me.gnexpl.AcceptsReturn = True
        Me.gnexpl.BackColor = System.Drawing.SystemColors.Window
        Me.gnexpl.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gnexpl.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gnexpl.Location = New System.Drawing.Point(10, 87)
        Me.gnexpl.MaxLength = 0
        Me.gnexpl.Name = "gnexpl"
        Me.gnexpl.ReadOnly = True
        Me.gnexpl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gnexpl.Size = New System.Drawing.Size(335, 20)
        Me.gnexpl.TabIndex = 6
        Me.gnexpl.TabStop = False
        '
        'dsupot
        '
        Me.dsupot.AcceptsReturn = True
        Me.dsupot.BackColor = System.Drawing.SystemColors.Window
        Me.dsupot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsupot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsupot.Location = New System.Drawing.Point(509, 51)
        Me.dsupot.MaxLength = 0
        Me.dsupot.Name = "dsupot"
        Me.dsupot.ReadOnly = True
        Me.dsupot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsupot.Size = New System.Drawing.Size(88, 20)
        Me.dsupot.TabIndex = 5
        Me.dsupot.TabStop = False
        Me.dsupot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dcapec
        '
        Me.dcapec.AcceptsReturn = True
        Me.dcapec.BackColor = System.Drawing.SystemColors.Window
        Me.dcapec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcapec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcapec.Location = New System.Drawing.Point(360, 51)
        Me.dcapec.MaxLength = 0
        Me.dcapec.Name = "dcapec"
        Me.dcapec.ReadOnly = True
        Me.dcapec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcapec.Size = New System.Drawing.Size(92, 20)
        Me.dcapec.TabIndex = 4
        Me.dcapec.TabStop = False
        '
        'ccostb
        '
        Me.ccostb.AcceptsReturn = True
        Me.ccostb.BackColor = System.Drawing.SystemColors.Window
        Me.ccostb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccostb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccostb.Location = New System.Drawing.Point(192, 225)
        Me.ccostb.MaxLength = 0
        Me.ccostb.Name = "ccostb"
        Me.ccostb.ReadOnly = True
        Me.ccostb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccostb.Size = New System.Drawing.Size(36, 20)
        Me.ccostb.TabIndex = 3
        Me.ccostb.TabStop = False
        '
        'ccoaff
        '
        Me.ccoaff.AcceptsReturn = True
        Me.ccoaff.BackColor = System.Drawing.SystemColors.Window
        Me.ccoaff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccoaff.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccoaff.Location = New System.Drawing.Point(10, 51)
        Me.ccoaff.MaxLength = 0
        Me.ccoaff.Name = "ccoaff"
        Me.ccoaff.ReadOnly = True
        Me.ccoaff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccoaff.Size = New System.Drawing.Size(262, 20)
        Me.ccoaff.TabIndex = 2
        Me.ccoaff.TabStop = False
        '
        'cosatp
        '
        Me.cosatp.AcceptsReturn = True
        Me.cosatp.BackColor = System.Drawing.SystemColors.Window
        Me.cosatp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cosatp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cosatp.Location = New System.Drawing.Point(564, 354)
        Me.cosatp.MaxLength = 0
        Me.cosatp.Name = "cosatp"
        Me.cosatp.ReadOnly = True
        Me.cosatp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cosatp.Size = New System.Drawing.Size(59, 20)
        Me.cosatp.TabIndex = 1
        Me.cosatp.TabStop = False
        '
        'gsatp
        '
        Me.gsatp.AcceptsReturn = True
        Me.gsatp.BackColor = System.Drawing.SystemColors.Window
        Me.gsatp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gsatp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gsatp.Location = New System.Drawing.Point(484, 381)
        Me.gsatp.MaxLength = 0
        Me.gsatp.Name = "gsatp"
        Me.gsatp.ReadOnly = True
        Me.gsatp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gsatp.Size = New System.Drawing.Size(140, 20)
        Me.gsatp.TabIndex = 0
        Me.gsatp.TabStop = False
        '
        '_Label2_10
        '
        Me._Label2_10.BackColor = System.Drawing.Color.Transparent
        Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
        Me._Label2_10.Location = New System.Drawing.Point(416, 456)
        Me._Label2_10.Name = "_Label2_10"
        Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_10.Size = New System.Drawing.Size(67, 17)
        Me._Label2_10.TabIndex = 71
        Me._Label2_10.Text = "TopRev"
        Me._Label2_10.Visible = False
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Transparent
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
        Me._Label2_2.Location = New System.Drawing.Point(10, 207)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(115, 18)
        Me._Label2_2.TabIndex = 69
        Me._Label2_2.Text = "Code Commune origine"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(8, 432)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(253, 17)
        Me._Label2_1.TabIndex = 56
        Me._Label2_1.Text = "Champs pour cas TOPREV 0 ou 1"
        Me._Label2_1.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(360, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(173, 16)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Valeur locative brute révisée"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(10, 262)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(173, 18)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Secteur révisé"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(192, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(160, 14)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Coefficient de localisation"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(726, 329)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(186, 35)
        Me._Label2_0.TabIndex = 48
        Me._Label2_0.Text = "NE PAS SUPPRIMER (sert pour dnh): CCOSGB et DCAPECR"
        Me._Label2_0.Visible = False
        '
        '_Label2_36
        '
        Me._Label2_36.BackColor = System.Drawing.Color.Transparent
        Me._Label2_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_36, CType(36, Short))
        Me._Label2_36.Location = New System.Drawing.Point(360, 127)
        Me._Label2_36.Name = "_Label2_36"
        Me._Label2_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_36.Size = New System.Drawing.Size(124, 27)
        Me._Label2_36.TabIndex = 43
        Me._Label2_36.Text = "Valeur locative totale de la PEV majic 2 (1970)"
        '
        '_Label2_46
        '
        Me._Label2_46.BackColor = System.Drawing.Color.Transparent
        Me._Label2_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_46, CType(46, Short))
        Me._Label2_46.Location = New System.Drawing.Point(192, 127)
        Me._Label2_46.Name = "_Label2_46"
        Me._Label2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_46.Size = New System.Drawing.Size(125, 33)
        Me._Label2_46.TabIndex = 41
        Me._Label2_46.Text = "Valeur locative de la PEV, en valeur de l'année"
        '
        '_Label2_45
        '
        Me._Label2_45.BackColor = System.Drawing.Color.Transparent
        Me._Label2_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_45, CType(45, Short))
        Me._Label2_45.Location = New System.Drawing.Point(10, 127)
        Me._Label2_45.Name = "_Label2_45"
        Me._Label2_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_45.Size = New System.Drawing.Size(143, 33)
        Me._Label2_45.TabIndex = 40
        Me._Label2_45.Text = "Valeur locative de la PEV, en valeur de référence (1970)"
        '
        'lbl_libocc
        '
        Me.lbl_libocc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_libocc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_libocc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_libocc.Location = New System.Drawing.Point(857, 473)
        Me.lbl_libocc.Name = "lbl_libocc"
        Me.lbl_libocc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_libocc.Size = New System.Drawing.Size(131, 16)
        Me.lbl_libocc.TabIndex = 22
        Me.lbl_libocc.Text = "Nom de l'occupant"
        Me.lbl_libocc.Visible = False
        '
        'lbl_ccthp
        '
        Me.lbl_ccthp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ccthp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_ccthp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_ccthp.Location = New System.Drawing.Point(857, 451)
        Me.lbl_ccthp.Name = "lbl_ccthp"
        Me.lbl_ccthp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_ccthp.Size = New System.Drawing.Size(150, 17)
        Me.lbl_ccthp.TabIndex = 37
        Me.lbl_ccthp.Text = "Code occupation à  la TH/CFE"
        Me.lbl_ccthp.Visible = False
        '
        'lbl_dcralc
        '
        Me.lbl_dcralc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dcralc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dcralc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dcralc.Location = New System.Drawing.Point(509, 174)
        Me.lbl_dcralc.Name = "lbl_dcralc"
        Me.lbl_dcralc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dcralc.Size = New System.Drawing.Size(111, 17)
        Me.lbl_dcralc.TabIndex = 35
        Me.lbl_dcralc.Text = "Correctif d'ascenseur"
        '
        'lbl_dcsglc
        '
        Me.lbl_dcsglc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dcsglc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dcsglc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dcsglc.Location = New System.Drawing.Point(192, 174)
        Me.lbl_dcsglc.Name = "lbl_dcsglc"
        Me.lbl_dcsglc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dcsglc.Size = New System.Drawing.Size(160, 14)
        Me.lbl_dcsglc.TabIndex = 33
        Me.lbl_dcsglc.Text = "Coefficient de situation générale"
        '
        'lbl_dcsplc
        '
        Me.lbl_dcsplc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dcsplc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dcsplc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dcsplc.Location = New System.Drawing.Point(10, 174)
        Me.lbl_dcsplc.Name = "lbl_dcsplc"
        Me.lbl_dcsplc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dcsplc.Size = New System.Drawing.Size(173, 18)
        Me.lbl_dcsplc.TabIndex = 32
        Me.lbl_dcsplc.Text = "Coefficient de situation particulière"
        '
        'lbl_dcetlc
        '
        Me.lbl_dcetlc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dcetlc.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dcetlc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dcetlc.Location = New System.Drawing.Point(360, 174)
        Me.lbl_dcetlc.Name = "lbl_dcetlc"
        Me.lbl_dcetlc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dcetlc.Size = New System.Drawing.Size(109, 16)
        Me.lbl_dcetlc.TabIndex = 31
        Me.lbl_dcetlc.Text = "Coefficient d'entretien"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(0, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(629, 19)
        Me.lblTitre.TabIndex = 27
        Me.lblTitre.Text = "PARTIE D'EVALUATION"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_cocdi
        '
        Me.lbl_cocdi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cocdi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_cocdi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_cocdi.Location = New System.Drawing.Point(418, 330)
        Me.lbl_cocdi.Name = "lbl_cocdi"
        Me.lbl_cocdi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_cocdi.Size = New System.Drawing.Size(87, 16)
        Me.lbl_cocdi.TabIndex = 25
        Me.lbl_cocdi.Text = "Code SIP TOPAD"
        '
        '_Label2_52
        '
        Me._Label2_52.BackColor = System.Drawing.Color.Transparent
        Me._Label2_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_52, CType(52, Short))
        Me._Label2_52.Location = New System.Drawing.Point(726, 393)
        Me._Label2_52.Name = "_Label2_52"
        Me._Label2_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_52.Size = New System.Drawing.Size(135, 35)
        Me._Label2_52.TabIndex = 24
        Me._Label2_52.Text = "NE PAS SUPPRIMER : Code groupe bâti révisé"
        Me._Label2_52.Visible = False
        '
        '_Label2_49
        '
        Me._Label2_49.BackColor = System.Drawing.Color.Transparent
        Me._Label2_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_49, CType(49, Short))
        Me._Label2_49.Location = New System.Drawing.Point(719, 41)
        Me._Label2_49.Name = "_Label2_49"
        Me._Label2_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_49.Size = New System.Drawing.Size(86, 29)
        Me._Label2_49.TabIndex = 23
        Me._Label2_49.Text = "Données reclassement"
        Me._Label2_49.Visible = False
        '
        'lbl_dnuref
        '
        Me.lbl_dnuref.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dnuref.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dnuref.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dnuref.Location = New System.Drawing.Point(360, 207)
        Me.lbl_dnuref.Name = "lbl_dnuref"
        Me.lbl_dnuref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dnuref.Size = New System.Drawing.Size(155, 18)
        Me.lbl_dnuref.TabIndex = 21
        Me.lbl_dnuref.Text = "Numéro de local de référence"
        '
        '_Label2_47
        '
        Me._Label2_47.BackColor = System.Drawing.Color.Transparent
        Me._Label2_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_47, CType(47, Short))
        Me._Label2_47.Location = New System.Drawing.Point(10, 70)
        Me._Label2_47.Name = "_Label2_47"
        Me._Label2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_47.Size = New System.Drawing.Size(159, 15)
        Me._Label2_47.TabIndex = 20
        Me._Label2_47.Text = "Nature d'exonération permanente"
        '
        'lbl_dsupot
        '
        Me.lbl_dsupot.BackColor = System.Drawing.Color.Transparent
        Me.lbl_dsupot.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_dsupot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_dsupot.Location = New System.Drawing.Point(509, 29)
        Me.lbl_dsupot.Name = "lbl_dsupot"
        Me.lbl_dsupot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_dsupot.Size = New System.Drawing.Size(98, 18)
        Me.lbl_dsupot.TabIndex = 19
        Me.lbl_dsupot.Text = "Surface pondérée"
        '
        '_Label2_38
        '
        Me._Label2_38.BackColor = System.Drawing.Color.Transparent
        Me._Label2_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_38, CType(38, Short))
        Me._Label2_38.Location = New System.Drawing.Point(360, 29)
        Me._Label2_38.Name = "_Label2_38"
        Me._Label2_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_38.Size = New System.Drawing.Size(53, 17)
        Me._Label2_38.TabIndex = 18
        Me._Label2_38.Text = "Catégorie"
        '
        '_Label2_41
        '
        Me._Label2_41.BackColor = System.Drawing.Color.Transparent
        Me._Label2_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_41, CType(41, Short))
        Me._Label2_41.Location = New System.Drawing.Point(192, 207)
        Me._Label2_41.Name = "_Label2_41"
        Me._Label2_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_41.Size = New System.Drawing.Size(115, 18)
        Me._Label2_41.TabIndex = 17
        Me._Label2_41.Text = "Lettre de série tarif bâtie"
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Transparent
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
        Me._Label2_3.Location = New System.Drawing.Point(10, 29)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(121, 17)
        Me._Label2_3.TabIndex = 16
        Me._Label2_3.Text = "Affectation de la PEV"
        '
        'lbl_cosatp
        '
        Me.lbl_cosatp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cosatp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_cosatp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_cosatp.Location = New System.Drawing.Point(418, 357)
        Me.lbl_cosatp.Name = "lbl_cosatp"
        Me.lbl_cosatp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_cosatp.Size = New System.Drawing.Size(117, 20)
        Me.lbl_cosatp.TabIndex = 15
        Me.lbl_cosatp.Text = "Code service TOPAD"
        '
        'lbl_gsatp
        '
        Me.lbl_gsatp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gsatp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_gsatp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_gsatp.Location = New System.Drawing.Point(418, 382)
        Me.lbl_gsatp.Name = "lbl_gsatp"
        Me.lbl_gsatp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_gsatp.Size = New System.Drawing.Size(79, 17)
        Me.lbl_gsatp.TabIndex = 14
        Me.lbl_gsatp.Text = "Service CFE"
        '
        '_Label32_1
        '
        Me._Label32_1.BackColor = System.Drawing.Color.Transparent
        Me._Label32_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label32_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.SetIndex(Me._Label32_1, CType(1, Short))
        Me._Label32_1.Location = New System.Drawing.Point(724, 133)
        Me._Label32_1.Name = "_Label32_1"
        Me._Label32_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label32_1.Size = New System.Drawing.Size(76, 31)
        Me._Label32_1.TabIndex = 13
        Me._Label32_1.Text = "Indicateur local vacant"
        Me._Label32_1.Visible = False
        '
        'frmPEV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1266, 547)
        Me.Controls.Add(Me.toprev)
        Me.Controls.Add(Me.ccortar)
        Me.Controls.Add(Me.dnuref71)
        Me.Controls.Add(Me.ccostb71)
        Me.Controls.Add(Me.ccortar71)
        Me.Controls.Add(Me.dcralca71)
        Me.Controls.Add(Me.dcetlc71)
        Me.Controls.Add(Me.dcsglca71)
        Me.Controls.Add(Me.dcsplca71)
        Me.Controls.Add(Me.dvltpem71)
        Me.Controls.Add(Me.dvlpera71)
        Me.Controls.Add(Me.dvlper71)
        Me.Controls.Add(Me.ccocac)
        Me.Controls.Add(Me.dvlpera21)
        Me.Controls.Add(Me.dnutrf)
        Me.Controls.Add(Me.dcfloc)
        Me.Controls.Add(Me.dcapecr)
        Me.Controls.Add(Me.ccosgb)
        Me.Controls.Add(Me.retimp)
        Me.Controls.Add(Me.CheckRETIMP_R8)
        Me.Controls.Add(Me.CheckRETIMP_R9)
        Me.Controls.Add(Me.dvltpe)
        Me.Controls.Add(Me.dvlpera)
        Me.Controls.Add(Me.dvlper)
        Me.Controls.Add(Me.libocc)
        Me.Controls.Add(Me.ccthp)
        Me.Controls.Add(Me.dcralca)
        Me.Controls.Add(Me.dcsglca)
        Me.Controls.Add(Me.dcsplca)
        Me.Controls.Add(Me.dcetlc)
        Me.Controls.Add(Me.gnidom)
        Me.Controls.Add(Me.clocv)
        Me.Controls.Add(Me.cocdi)
        Me.Controls.Add(Me.ccogrb)
        Me.Controls.Add(Me.rclsst)
        Me.Controls.Add(Me.dnuref)
        Me.Controls.Add(Me.gnexpl)
        Me.Controls.Add(Me.dsupot)
        Me.Controls.Add(Me.dcapec)
        Me.Controls.Add(Me.ccostb)
        Me.Controls.Add(Me.ccoaff)
        Me.Controls.Add(Me.cosatp)
        Me.Controls.Add(Me.gsatp)
        Me.Controls.Add(Me._Label2_10)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me._Label2_36)
        Me.Controls.Add(Me._Label2_46)
        Me.Controls.Add(Me._Label2_45)
        Me.Controls.Add(Me.lbl_libocc)
        Me.Controls.Add(Me.lbl_ccthp)
        Me.Controls.Add(Me.lbl_dcralc)
        Me.Controls.Add(Me.lbl_dcsglc)
        Me.Controls.Add(Me.lbl_dcsplc)
        Me.Controls.Add(Me.lbl_dcetlc)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.lbl_cocdi)
        Me.Controls.Add(Me._Label2_52)
        Me.Controls.Add(Me._Label2_49)
        Me.Controls.Add(Me.lbl_dnuref)
        Me.Controls.Add(Me._Label2_47)
        Me.Controls.Add(Me.lbl_dsupot)
        Me.Controls.Add(Me._Label2_38)
        Me.Controls.Add(Me._Label2_41)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me.lbl_cosatp)
        Me.Controls.Add(Me.lbl_gsatp)
        Me.Controls.Add(Me._Label32_1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPEV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
