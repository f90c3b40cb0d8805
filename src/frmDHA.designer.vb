<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDHA
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = MDIDGI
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
    Public WithEvents nbcuis As System.Windows.Forms.TextBox
    Public WithEvents geaulc As System.Windows.Forms.TextBox
    Public WithEvents gelelc As System.Windows.Forms.TextBox
    Public WithEvents gesclc As System.Windows.Forms.TextBox
    Public WithEvents ggazlc As System.Windows.Forms.TextBox
    Public WithEvents gasclc As System.Windows.Forms.TextBox
    Public WithEvents gchclc As System.Windows.Forms.TextBox
    Public WithEvents gvorlc As System.Windows.Forms.TextBox
    Public WithEvents gteglc As System.Windows.Forms.TextBox
    Public WithEvents deqdha As System.Windows.Forms.TextBox
    Public WithEvents dnbbai As System.Windows.Forms.TextBox
    Public WithEvents dnbdou As System.Windows.Forms.TextBox
    Public WithEvents dnblav As System.Windows.Forms.TextBox
    Public WithEvents dnbwc As System.Windows.Forms.TextBox
    Public WithEvents dnbppr As System.Windows.Forms.TextBox
    Public WithEvents dnbpdc As System.Windows.Forms.TextBox
    Public WithEvents dsupdc As System.Windows.Forms.TextBox
    Public WithEvents dmatgm As System.Windows.Forms.TextBox
    Public WithEvents dmatto As System.Windows.Forms.TextBox
    Public WithEvents jannat2 As System.Windows.Forms.TextBox
    Public WithEvents detent As System.Windows.Forms.TextBox
    Public WithEvents dnbniv2 As System.Windows.Forms.TextBox
    Public WithEvents dnbsam As System.Windows.Forms.TextBox
    Public WithEvents dnbcha As System.Windows.Forms.TextBox
    Public WithEvents dnbcu8 As System.Windows.Forms.TextBox
    Public WithEvents dnbcu9 As System.Windows.Forms.TextBox
    Public WithEvents dnbsea As System.Windows.Forms.TextBox
    Public WithEvents dnbann As System.Windows.Forms.TextBox
    Public WithEvents cconad1 As System.Windows.Forms.TextBox
    Public WithEvents dsueic1 As System.Windows.Forms.TextBox
    Public WithEvents dcimei1 As System.Windows.Forms.TextBox
    Public WithEvents dcimei3 As System.Windows.Forms.TextBox
    Public WithEvents cconad4 As System.Windows.Forms.TextBox
    Public WithEvents dsueic4 As System.Windows.Forms.TextBox
    Public WithEvents dcimei4 As System.Windows.Forms.TextBox
    Public WithEvents dsueic3 As System.Windows.Forms.TextBox
    Public WithEvents cconad2 As System.Windows.Forms.TextBox
    Public WithEvents dsueic2 As System.Windows.Forms.TextBox
    Public WithEvents dcimei2 As System.Windows.Forms.TextBox
    Public WithEvents cconad3 As System.Windows.Forms.TextBox
    Public WithEvents _label2_4 As System.Windows.Forms.Label
    Public WithEvents _label2_3 As System.Windows.Forms.Label
    Public WithEvents _label2_2 As System.Windows.Forms.Label
    Public WithEvents _label2_1 As System.Windows.Forms.Label
    Public WithEvents _label2_93 As System.Windows.Forms.Label
    Public WithEvents _label2_94 As System.Windows.Forms.Label
    Public WithEvents _label2_95 As System.Windows.Forms.Label
    Public WithEvents _label2_96 As System.Windows.Forms.Label
    Public WithEvents _label2_97 As System.Windows.Forms.Label
    Public WithEvents _label2_98 As System.Windows.Forms.Label
    Public WithEvents _label2_99 As System.Windows.Forms.Label
    Public WithEvents _label2_100 As System.Windows.Forms.Label
    Public WithEvents _label2_105 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _label2_101 As System.Windows.Forms.Label
    Public WithEvents _label2_102 As System.Windows.Forms.Label
    Public WithEvents _label2_103 As System.Windows.Forms.Label
    Public WithEvents _label2_104 As System.Windows.Forms.Label
    Public WithEvents _label2_106 As System.Windows.Forms.Label
    Public WithEvents _label2_113 As System.Windows.Forms.Label
    Public WithEvents _label2_115 As System.Windows.Forms.Label
    Public WithEvents _label2_116 As System.Windows.Forms.Label
    Public WithEvents _label2_117 As System.Windows.Forms.Label
    Public WithEvents _label2_118 As System.Windows.Forms.Label
    Public WithEvents _label2_119 As System.Windows.Forms.Label
    Public WithEvents _label2_107 As System.Windows.Forms.Label
    Public WithEvents _label2_108 As System.Windows.Forms.Label
    Public WithEvents _label2_109 As System.Windows.Forms.Label
    Public WithEvents _label2_110 As System.Windows.Forms.Label
    Public WithEvents _label2_111 As System.Windows.Forms.Label
    Public WithEvents _label2_112 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _label2_69 As System.Windows.Forms.Label
    Public WithEvents _label2_82 As System.Windows.Forms.Label
    Public WithEvents _label2_84 As System.Windows.Forms.Label
    Public WithEvents _label2_87 As System.Windows.Forms.Label
    Public WithEvents _label2_90 As System.Windows.Forms.Label
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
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
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.nbcuis = New System.Windows.Forms.TextBox
        Me.geaulc = New System.Windows.Forms.TextBox
        Me.gelelc = New System.Windows.Forms.TextBox
        Me.gesclc = New System.Windows.Forms.TextBox
        Me.ggazlc = New System.Windows.Forms.TextBox
        Me.gasclc = New System.Windows.Forms.TextBox
        Me.gchclc = New System.Windows.Forms.TextBox
        Me.gvorlc = New System.Windows.Forms.TextBox
        Me.gteglc = New System.Windows.Forms.TextBox
        Me.deqdha = New System.Windows.Forms.TextBox
        Me.dnbbai = New System.Windows.Forms.TextBox
        Me.dnbdou = New System.Windows.Forms.TextBox
        Me.dnblav = New System.Windows.Forms.TextBox
        Me.dnbwc = New System.Windows.Forms.TextBox
        Me.dnbppr = New System.Windows.Forms.TextBox
        Me.dnbpdc = New System.Windows.Forms.TextBox
        Me.dsupdc = New System.Windows.Forms.TextBox
        Me.dmatgm = New System.Windows.Forms.TextBox
        Me.dmatto = New System.Windows.Forms.TextBox
        Me.jannat2 = New System.Windows.Forms.TextBox
        Me.detent = New System.Windows.Forms.TextBox
        Me.dnbniv2 = New System.Windows.Forms.TextBox
        Me.dnbsam = New System.Windows.Forms.TextBox
        Me.dnbcha = New System.Windows.Forms.TextBox
        Me.dnbcu8 = New System.Windows.Forms.TextBox
        Me.dnbcu9 = New System.Windows.Forms.TextBox
        Me.dnbsea = New System.Windows.Forms.TextBox
        Me.dnbann = New System.Windows.Forms.TextBox
        Me.cconad1 = New System.Windows.Forms.TextBox
        Me.dsueic1 = New System.Windows.Forms.TextBox
        Me.dcimei1 = New System.Windows.Forms.TextBox
        Me.dcimei3 = New System.Windows.Forms.TextBox
        Me.cconad4 = New System.Windows.Forms.TextBox
        Me.dsueic4 = New System.Windows.Forms.TextBox
        Me.dcimei4 = New System.Windows.Forms.TextBox
        Me.dsueic3 = New System.Windows.Forms.TextBox
        Me.cconad2 = New System.Windows.Forms.TextBox
        Me.dsueic2 = New System.Windows.Forms.TextBox
        Me.dcimei2 = New System.Windows.Forms.TextBox
        Me.cconad3 = New System.Windows.Forms.TextBox
        Me._label2_4 = New System.Windows.Forms.Label
        Me._label2_3 = New System.Windows.Forms.Label
        Me._label2_2 = New System.Windows.Forms.Label
        Me._label2_1 = New System.Windows.Forms.Label
        Me._label2_93 = New System.Windows.Forms.Label
        Me._label2_94 = New System.Windows.Forms.Label
        Me._label2_95 = New System.Windows.Forms.Label
        Me._label2_96 = New System.Windows.Forms.Label
        Me._label2_97 = New System.Windows.Forms.Label
        Me._label2_98 = New System.Windows.Forms.Label
        Me._label2_99 = New System.Windows.Forms.Label
        Me._label2_100 = New System.Windows.Forms.Label
        Me._label2_105 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._label2_101 = New System.Windows.Forms.Label
        Me._label2_102 = New System.Windows.Forms.Label
        Me._label2_103 = New System.Windows.Forms.Label
        Me._label2_104 = New System.Windows.Forms.Label
        Me._label2_106 = New System.Windows.Forms.Label
        Me._label2_113 = New System.Windows.Forms.Label
        Me._label2_115 = New System.Windows.Forms.Label
        Me._label2_116 = New System.Windows.Forms.Label
        Me._label2_117 = New System.Windows.Forms.Label
        Me._label2_118 = New System.Windows.Forms.Label
        Me._label2_119 = New System.Windows.Forms.Label
        Me._label2_107 = New System.Windows.Forms.Label
        Me._label2_108 = New System.Windows.Forms.Label
        Me._label2_109 = New System.Windows.Forms.Label
        Me._label2_110 = New System.Windows.Forms.Label
        Me._label2_111 = New System.Windows.Forms.Label
        Me._label2_112 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._label2_0 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me._label2_69 = New System.Windows.Forms.Label
        Me._label2_82 = New System.Windows.Forms.Label
        Me._label2_84 = New System.Windows.Forms.Label
        Me._label2_87 = New System.Windows.Forms.Label
        Me._label2_90 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_0, Me._Surface_2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(898, 456)
        Me.ShapeContainer1.TabIndex = 84
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(2, 35)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(628, 107)
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(1, 306)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(628, 91)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(0, 168)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(628, 120)
        '
        'nbcuis
        '
        Me.nbcuis.AcceptsReturn = True
        Me.nbcuis.BackColor = System.Drawing.SystemColors.Window
        Me.nbcuis.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nbcuis.ForeColor = System.Drawing.SystemColors.WindowText
        Me.nbcuis.Location = New System.Drawing.Point(352, 40)
        Me.nbcuis.MaxLength = 0
        Me.nbcuis.Name = "nbcuis"
        Me.nbcuis.ReadOnly = True
        Me.nbcuis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbcuis.Size = New System.Drawing.Size(59, 21)
        Me.nbcuis.TabIndex = 82
        Me.nbcuis.TabStop = False
        Me.nbcuis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'geaulc
        '
        Me.geaulc.AcceptsReturn = True
        Me.geaulc.BackColor = System.Drawing.SystemColors.Window
        Me.geaulc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.geaulc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.geaulc.Location = New System.Drawing.Point(99, 173)
        Me.geaulc.MaxLength = 0
        Me.geaulc.Name = "geaulc"
        Me.geaulc.ReadOnly = True
        Me.geaulc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.geaulc.Size = New System.Drawing.Size(55, 21)
        Me.geaulc.TabIndex = 69
        Me.geaulc.TabStop = False
        '
        'gelelc
        '
        Me.gelelc.AcceptsReturn = True
        Me.gelelc.BackColor = System.Drawing.SystemColors.Window
        Me.gelelc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gelelc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gelelc.Location = New System.Drawing.Point(99, 201)
        Me.gelelc.MaxLength = 0
        Me.gelelc.Name = "gelelc"
        Me.gelelc.ReadOnly = True
        Me.gelelc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gelelc.Size = New System.Drawing.Size(55, 21)
        Me.gelelc.TabIndex = 68
        Me.gelelc.TabStop = False
        '
        'gesclc
        '
        Me.gesclc.AcceptsReturn = True
        Me.gesclc.BackColor = System.Drawing.SystemColors.Window
        Me.gesclc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gesclc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gesclc.Location = New System.Drawing.Point(269, 257)
        Me.gesclc.MaxLength = 0
        Me.gesclc.Name = "gesclc"
        Me.gesclc.ReadOnly = True
        Me.gesclc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gesclc.Size = New System.Drawing.Size(56, 21)
        Me.gesclc.TabIndex = 67
        Me.gesclc.TabStop = False
        '
        'ggazlc
        '
        Me.ggazlc.AcceptsReturn = True
        Me.ggazlc.BackColor = System.Drawing.SystemColors.Window
        Me.ggazlc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ggazlc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ggazlc.Location = New System.Drawing.Point(99, 229)
        Me.ggazlc.MaxLength = 0
        Me.ggazlc.Name = "ggazlc"
        Me.ggazlc.ReadOnly = True
        Me.ggazlc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ggazlc.Size = New System.Drawing.Size(55, 21)
        Me.ggazlc.TabIndex = 66
        Me.ggazlc.TabStop = False
        '
        'gasclc
        '
        Me.gasclc.AcceptsReturn = True
        Me.gasclc.BackColor = System.Drawing.SystemColors.Window
        Me.gasclc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gasclc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gasclc.Location = New System.Drawing.Point(269, 202)
        Me.gasclc.MaxLength = 0
        Me.gasclc.Name = "gasclc"
        Me.gasclc.ReadOnly = True
        Me.gasclc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gasclc.Size = New System.Drawing.Size(56, 21)
        Me.gasclc.TabIndex = 65
        Me.gasclc.TabStop = False
        '
        'gchclc
        '
        Me.gchclc.AcceptsReturn = True
        Me.gchclc.BackColor = System.Drawing.SystemColors.Window
        Me.gchclc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gchclc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gchclc.Location = New System.Drawing.Point(98, 258)
        Me.gchclc.MaxLength = 0
        Me.gchclc.Name = "gchclc"
        Me.gchclc.ReadOnly = True
        Me.gchclc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gchclc.Size = New System.Drawing.Size(55, 21)
        Me.gchclc.TabIndex = 64
        Me.gchclc.TabStop = False
        '
        'gvorlc
        '
        Me.gvorlc.AcceptsReturn = True
        Me.gvorlc.BackColor = System.Drawing.SystemColors.Window
        Me.gvorlc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gvorlc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gvorlc.Location = New System.Drawing.Point(269, 229)
        Me.gvorlc.MaxLength = 0
        Me.gvorlc.Name = "gvorlc"
        Me.gvorlc.ReadOnly = True
        Me.gvorlc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gvorlc.Size = New System.Drawing.Size(56, 21)
        Me.gvorlc.TabIndex = 63
        Me.gvorlc.TabStop = False
        '
        'gteglc
        '
        Me.gteglc.AcceptsReturn = True
        Me.gteglc.BackColor = System.Drawing.SystemColors.Window
        Me.gteglc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gteglc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gteglc.Location = New System.Drawing.Point(269, 174)
        Me.gteglc.MaxLength = 0
        Me.gteglc.Name = "gteglc"
        Me.gteglc.ReadOnly = True
        Me.gteglc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gteglc.Size = New System.Drawing.Size(56, 21)
        Me.gteglc.TabIndex = 62
        Me.gteglc.TabStop = False
        '
        'deqdha
        '
        Me.deqdha.AcceptsReturn = True
        Me.deqdha.BackColor = System.Drawing.SystemColors.Window
        Me.deqdha.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.deqdha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.deqdha.Location = New System.Drawing.Point(559, 252)
        Me.deqdha.MaxLength = 0
        Me.deqdha.Name = "deqdha"
        Me.deqdha.ReadOnly = True
        Me.deqdha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.deqdha.Size = New System.Drawing.Size(59, 21)
        Me.deqdha.TabIndex = 61
        Me.deqdha.TabStop = False
        Me.deqdha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbbai
        '
        Me.dnbbai.AcceptsReturn = True
        Me.dnbbai.BackColor = System.Drawing.SystemColors.Window
        Me.dnbbai.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbbai.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbbai.Location = New System.Drawing.Point(409, 192)
        Me.dnbbai.MaxLength = 0
        Me.dnbbai.Name = "dnbbai"
        Me.dnbbai.ReadOnly = True
        Me.dnbbai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbbai.Size = New System.Drawing.Size(59, 21)
        Me.dnbbai.TabIndex = 48
        Me.dnbbai.TabStop = False
        Me.dnbbai.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbdou
        '
        Me.dnbdou.AcceptsReturn = True
        Me.dnbdou.BackColor = System.Drawing.SystemColors.Window
        Me.dnbdou.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbdou.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbdou.Location = New System.Drawing.Point(408, 218)
        Me.dnbdou.MaxLength = 0
        Me.dnbdou.Name = "dnbdou"
        Me.dnbdou.ReadOnly = True
        Me.dnbdou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbdou.Size = New System.Drawing.Size(59, 21)
        Me.dnbdou.TabIndex = 47
        Me.dnbdou.TabStop = False
        Me.dnbdou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnblav
        '
        Me.dnblav.AcceptsReturn = True
        Me.dnblav.BackColor = System.Drawing.SystemColors.Window
        Me.dnblav.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnblav.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnblav.Location = New System.Drawing.Point(561, 193)
        Me.dnblav.MaxLength = 0
        Me.dnblav.Name = "dnblav"
        Me.dnblav.ReadOnly = True
        Me.dnblav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnblav.Size = New System.Drawing.Size(59, 21)
        Me.dnblav.TabIndex = 46
        Me.dnblav.TabStop = False
        Me.dnblav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbwc
        '
        Me.dnbwc.AcceptsReturn = True
        Me.dnbwc.BackColor = System.Drawing.SystemColors.Window
        Me.dnbwc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbwc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbwc.Location = New System.Drawing.Point(561, 220)
        Me.dnbwc.MaxLength = 0
        Me.dnbwc.Name = "dnbwc"
        Me.dnbwc.ReadOnly = True
        Me.dnbwc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbwc.Size = New System.Drawing.Size(59, 21)
        Me.dnbwc.TabIndex = 45
        Me.dnbwc.TabStop = False
        Me.dnbwc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbppr
        '
        Me.dnbppr.AcceptsReturn = True
        Me.dnbppr.BackColor = System.Drawing.SystemColors.Window
        Me.dnbppr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbppr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbppr.Location = New System.Drawing.Point(179, 40)
        Me.dnbppr.MaxLength = 0
        Me.dnbppr.Name = "dnbppr"
        Me.dnbppr.ReadOnly = True
        Me.dnbppr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbppr.Size = New System.Drawing.Size(59, 21)
        Me.dnbppr.TabIndex = 44
        Me.dnbppr.TabStop = False
        Me.dnbppr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbpdc
        '
        Me.dnbpdc.AcceptsReturn = True
        Me.dnbpdc.BackColor = System.Drawing.SystemColors.Window
        Me.dnbpdc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbpdc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbpdc.Location = New System.Drawing.Point(818, 137)
        Me.dnbpdc.MaxLength = 0
        Me.dnbpdc.Name = "dnbpdc"
        Me.dnbpdc.ReadOnly = True
        Me.dnbpdc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbpdc.Size = New System.Drawing.Size(59, 21)
        Me.dnbpdc.TabIndex = 43
        Me.dnbpdc.TabStop = False
        '
        'dsupdc
        '
        Me.dsupdc.AcceptsReturn = True
        Me.dsupdc.BackColor = System.Drawing.SystemColors.Window
        Me.dsupdc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsupdc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsupdc.Location = New System.Drawing.Point(82, 114)
        Me.dsupdc.MaxLength = 0
        Me.dsupdc.Name = "dsupdc"
        Me.dsupdc.ReadOnly = True
        Me.dsupdc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsupdc.Size = New System.Drawing.Size(59, 21)
        Me.dsupdc.TabIndex = 42
        Me.dsupdc.TabStop = False
        Me.dsupdc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dmatgm
        '
        Me.dmatgm.AcceptsReturn = True
        Me.dmatgm.BackColor = System.Drawing.SystemColors.Window
        Me.dmatgm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dmatgm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmatgm.Location = New System.Drawing.Point(352, 113)
        Me.dmatgm.MaxLength = 0
        Me.dmatgm.Name = "dmatgm"
        Me.dmatgm.ReadOnly = True
        Me.dmatgm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmatgm.Size = New System.Drawing.Size(59, 21)
        Me.dmatgm.TabIndex = 41
        Me.dmatgm.TabStop = False
        '
        'dmatto
        '
        Me.dmatto.AcceptsReturn = True
        Me.dmatto.BackColor = System.Drawing.SystemColors.Window
        Me.dmatto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dmatto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmatto.Location = New System.Drawing.Point(559, 112)
        Me.dmatto.MaxLength = 0
        Me.dmatto.Name = "dmatto"
        Me.dmatto.ReadOnly = True
        Me.dmatto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmatto.Size = New System.Drawing.Size(59, 21)
        Me.dmatto.TabIndex = 40
        Me.dmatto.TabStop = False
        '
        'jannat2
        '
        Me.jannat2.AcceptsReturn = True
        Me.jannat2.BackColor = System.Drawing.SystemColors.Window
        Me.jannat2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.jannat2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.jannat2.Location = New System.Drawing.Point(818, 198)
        Me.jannat2.MaxLength = 0
        Me.jannat2.Name = "jannat2"
        Me.jannat2.ReadOnly = True
        Me.jannat2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.jannat2.Size = New System.Drawing.Size(59, 21)
        Me.jannat2.TabIndex = 39
        Me.jannat2.TabStop = False
        '
        'detent
        '
        Me.detent.AcceptsReturn = True
        Me.detent.BackColor = System.Drawing.SystemColors.Window
        Me.detent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.detent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.detent.Location = New System.Drawing.Point(818, 221)
        Me.detent.MaxLength = 0
        Me.detent.Name = "detent"
        Me.detent.ReadOnly = True
        Me.detent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.detent.Size = New System.Drawing.Size(59, 21)
        Me.detent.TabIndex = 38
        Me.detent.TabStop = False
        '
        'dnbniv2
        '
        Me.dnbniv2.AcceptsReturn = True
        Me.dnbniv2.BackColor = System.Drawing.SystemColors.Window
        Me.dnbniv2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbniv2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbniv2.Location = New System.Drawing.Point(814, 167)
        Me.dnbniv2.MaxLength = 0
        Me.dnbniv2.Name = "dnbniv2"
        Me.dnbniv2.ReadOnly = True
        Me.dnbniv2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbniv2.Size = New System.Drawing.Size(59, 21)
        Me.dnbniv2.TabIndex = 37
        Me.dnbniv2.TabStop = False
        '
        'dnbsam
        '
        Me.dnbsam.AcceptsReturn = True
        Me.dnbsam.BackColor = System.Drawing.SystemColors.Window
        Me.dnbsam.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbsam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbsam.Location = New System.Drawing.Point(352, 71)
        Me.dnbsam.MaxLength = 0
        Me.dnbsam.Name = "dnbsam"
        Me.dnbsam.ReadOnly = True
        Me.dnbsam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbsam.Size = New System.Drawing.Size(59, 21)
        Me.dnbsam.TabIndex = 30
        Me.dnbsam.TabStop = False
        Me.dnbsam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbcha
        '
        Me.dnbcha.AcceptsReturn = True
        Me.dnbcha.BackColor = System.Drawing.SystemColors.Window
        Me.dnbcha.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbcha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbcha.Location = New System.Drawing.Point(558, 72)
        Me.dnbcha.MaxLength = 0
        Me.dnbcha.Name = "dnbcha"
        Me.dnbcha.ReadOnly = True
        Me.dnbcha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbcha.Size = New System.Drawing.Size(59, 21)
        Me.dnbcha.TabIndex = 29
        Me.dnbcha.TabStop = False
        Me.dnbcha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbcu8
        '
        Me.dnbcu8.AcceptsReturn = True
        Me.dnbcu8.BackColor = System.Drawing.SystemColors.Window
        Me.dnbcu8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbcu8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbcu8.Location = New System.Drawing.Point(821, 261)
        Me.dnbcu8.MaxLength = 0
        Me.dnbcu8.Name = "dnbcu8"
        Me.dnbcu8.ReadOnly = True
        Me.dnbcu8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbcu8.Size = New System.Drawing.Size(59, 21)
        Me.dnbcu8.TabIndex = 28
        Me.dnbcu8.TabStop = False
        '
        'dnbcu9
        '
        Me.dnbcu9.AcceptsReturn = True
        Me.dnbcu9.BackColor = System.Drawing.SystemColors.Window
        Me.dnbcu9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbcu9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbcu9.Location = New System.Drawing.Point(821, 286)
        Me.dnbcu9.MaxLength = 0
        Me.dnbcu9.Name = "dnbcu9"
        Me.dnbcu9.ReadOnly = True
        Me.dnbcu9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbcu9.Size = New System.Drawing.Size(59, 21)
        Me.dnbcu9.TabIndex = 27
        Me.dnbcu9.TabStop = False
        '
        'dnbsea
        '
        Me.dnbsea.AcceptsReturn = True
        Me.dnbsea.BackColor = System.Drawing.SystemColors.Window
        Me.dnbsea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbsea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbsea.Location = New System.Drawing.Point(558, 40)
        Me.dnbsea.MaxLength = 0
        Me.dnbsea.Name = "dnbsea"
        Me.dnbsea.ReadOnly = True
        Me.dnbsea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbsea.Size = New System.Drawing.Size(59, 21)
        Me.dnbsea.TabIndex = 26
        Me.dnbsea.TabStop = False
        Me.dnbsea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dnbann
        '
        Me.dnbann.AcceptsReturn = True
        Me.dnbann.BackColor = System.Drawing.SystemColors.Window
        Me.dnbann.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbann.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbann.Location = New System.Drawing.Point(178, 72)
        Me.dnbann.MaxLength = 0
        Me.dnbann.Name = "dnbann"
        Me.dnbann.ReadOnly = True
        Me.dnbann.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbann.Size = New System.Drawing.Size(59, 21)
        Me.dnbann.TabIndex = 25
        Me.dnbann.TabStop = False
        Me.dnbann.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cconad1
        '
        Me.cconad1.AcceptsReturn = True
        Me.cconad1.BackColor = System.Drawing.SystemColors.Window
        Me.cconad1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cconad1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cconad1.Location = New System.Drawing.Point(791, 23)
        Me.cconad1.MaxLength = 0
        Me.cconad1.Name = "cconad1"
        Me.cconad1.ReadOnly = True
        Me.cconad1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cconad1.Size = New System.Drawing.Size(66, 21)
        Me.cconad1.TabIndex = 11
        Me.cconad1.TabStop = False
        Me.cconad1.Visible = False
        '
        'dsueic1
        '
        Me.dsueic1.AcceptsReturn = True
        Me.dsueic1.BackColor = System.Drawing.SystemColors.Window
        Me.dsueic1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsueic1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsueic1.Location = New System.Drawing.Point(127, 321)
        Me.dsueic1.MaxLength = 0
        Me.dsueic1.Name = "dsueic1"
        Me.dsueic1.ReadOnly = True
        Me.dsueic1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsueic1.Size = New System.Drawing.Size(251, 19)
        Me.dsueic1.TabIndex = 10
        Me.dsueic1.TabStop = False
        Me.dsueic1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dcimei1
        '
        Me.dcimei1.AcceptsReturn = True
        Me.dcimei1.BackColor = System.Drawing.SystemColors.Window
        Me.dcimei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcimei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcimei1.Location = New System.Drawing.Point(378, 321)
        Me.dcimei1.MaxLength = 0
        Me.dcimei1.Name = "dcimei1"
        Me.dcimei1.ReadOnly = True
        Me.dcimei1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcimei1.Size = New System.Drawing.Size(250, 19)
        Me.dcimei1.TabIndex = 9
        Me.dcimei1.TabStop = False
        Me.dcimei1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dcimei3
        '
        Me.dcimei3.AcceptsReturn = True
        Me.dcimei3.BackColor = System.Drawing.SystemColors.Window
        Me.dcimei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcimei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcimei3.Location = New System.Drawing.Point(378, 358)
        Me.dcimei3.MaxLength = 0
        Me.dcimei3.Name = "dcimei3"
        Me.dcimei3.ReadOnly = True
        Me.dcimei3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcimei3.Size = New System.Drawing.Size(250, 19)
        Me.dcimei3.TabIndex = 8
        Me.dcimei3.TabStop = False
        Me.dcimei3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cconad4
        '
        Me.cconad4.AcceptsReturn = True
        Me.cconad4.BackColor = System.Drawing.SystemColors.Window
        Me.cconad4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cconad4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cconad4.Location = New System.Drawing.Point(801, 99)
        Me.cconad4.MaxLength = 0
        Me.cconad4.Name = "cconad4"
        Me.cconad4.ReadOnly = True
        Me.cconad4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cconad4.Size = New System.Drawing.Size(66, 21)
        Me.cconad4.TabIndex = 7
        Me.cconad4.TabStop = False
        Me.cconad4.Visible = False
        '
        'dsueic4
        '
        Me.dsueic4.AcceptsReturn = True
        Me.dsueic4.BackColor = System.Drawing.SystemColors.Window
        Me.dsueic4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsueic4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsueic4.Location = New System.Drawing.Point(127, 377)
        Me.dsueic4.MaxLength = 0
        Me.dsueic4.Name = "dsueic4"
        Me.dsueic4.ReadOnly = True
        Me.dsueic4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsueic4.Size = New System.Drawing.Size(251, 19)
        Me.dsueic4.TabIndex = 6
        Me.dsueic4.TabStop = False
        Me.dsueic4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dcimei4
        '
        Me.dcimei4.AcceptsReturn = True
        Me.dcimei4.BackColor = System.Drawing.SystemColors.Window
        Me.dcimei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcimei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcimei4.Location = New System.Drawing.Point(378, 377)
        Me.dcimei4.MaxLength = 0
        Me.dcimei4.Name = "dcimei4"
        Me.dcimei4.ReadOnly = True
        Me.dcimei4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcimei4.Size = New System.Drawing.Size(250, 19)
        Me.dcimei4.TabIndex = 5
        Me.dcimei4.TabStop = False
        Me.dcimei4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dsueic3
        '
        Me.dsueic3.AcceptsReturn = True
        Me.dsueic3.BackColor = System.Drawing.SystemColors.Window
        Me.dsueic3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsueic3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsueic3.Location = New System.Drawing.Point(127, 358)
        Me.dsueic3.MaxLength = 0
        Me.dsueic3.Name = "dsueic3"
        Me.dsueic3.ReadOnly = True
        Me.dsueic3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsueic3.Size = New System.Drawing.Size(251, 19)
        Me.dsueic3.TabIndex = 4
        Me.dsueic3.TabStop = False
        Me.dsueic3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cconad2
        '
        Me.cconad2.AcceptsReturn = True
        Me.cconad2.BackColor = System.Drawing.SystemColors.Window
        Me.cconad2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cconad2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cconad2.Location = New System.Drawing.Point(798, 48)
        Me.cconad2.MaxLength = 0
        Me.cconad2.Name = "cconad2"
        Me.cconad2.ReadOnly = True
        Me.cconad2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cconad2.Size = New System.Drawing.Size(66, 21)
        Me.cconad2.TabIndex = 3
        Me.cconad2.TabStop = False
        Me.cconad2.Visible = False
        '
        'dsueic2
        '
        Me.dsueic2.AcceptsReturn = True
        Me.dsueic2.BackColor = System.Drawing.SystemColors.Window
        Me.dsueic2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsueic2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsueic2.Location = New System.Drawing.Point(127, 340)
        Me.dsueic2.MaxLength = 0
        Me.dsueic2.Name = "dsueic2"
        Me.dsueic2.ReadOnly = True
        Me.dsueic2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsueic2.Size = New System.Drawing.Size(251, 19)
        Me.dsueic2.TabIndex = 2
        Me.dsueic2.TabStop = False
        Me.dsueic2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dcimei2
        '
        Me.dcimei2.AcceptsReturn = True
        Me.dcimei2.BackColor = System.Drawing.SystemColors.Window
        Me.dcimei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcimei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcimei2.Location = New System.Drawing.Point(378, 340)
        Me.dcimei2.MaxLength = 0
        Me.dcimei2.Name = "dcimei2"
        Me.dcimei2.ReadOnly = True
        Me.dcimei2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcimei2.Size = New System.Drawing.Size(250, 19)
        Me.dcimei2.TabIndex = 1
        Me.dcimei2.TabStop = False
        Me.dcimei2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cconad3
        '
        Me.cconad3.AcceptsReturn = True
        Me.cconad3.BackColor = System.Drawing.SystemColors.Window
        Me.cconad3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cconad3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cconad3.Location = New System.Drawing.Point(795, 75)
        Me.cconad3.MaxLength = 0
        Me.cconad3.Name = "cconad3"
        Me.cconad3.ReadOnly = True
        Me.cconad3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cconad3.Size = New System.Drawing.Size(66, 21)
        Me.cconad3.TabIndex = 0
        Me.cconad3.TabStop = False
        Me.cconad3.Visible = False
        '
        '_label2_4
        '
        Me._label2_4.BackColor = System.Drawing.Color.Transparent
        Me._label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_4, CType(4, Short))
        Me._label2_4.Location = New System.Drawing.Point(264, 44)
        Me._label2_4.Name = "_label2_4"
        Me._label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_4.Size = New System.Drawing.Size(62, 17)
        Me._label2_4.TabIndex = 83
        Me._label2_4.Text = "Cuisines"
        '
        '_label2_3
        '
        Me._label2_3.BackColor = System.Drawing.Color.Transparent
        Me._label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_3, CType(3, Short))
        Me._label2_3.Location = New System.Drawing.Point(334, 177)
        Me._label2_3.Name = "_label2_3"
        Me._label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_3.Size = New System.Drawing.Size(74, 14)
        Me._label2_3.TabIndex = 81
        Me._label2_3.Text = "Nombre de :"
        '
        '_label2_2
        '
        Me._label2_2.BackColor = System.Drawing.Color.Transparent
        Me._label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_2, CType(2, Short))
        Me._label2_2.Location = New System.Drawing.Point(7, 115)
        Me._label2_2.Name = "_label2_2"
        Me._label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_2.Size = New System.Drawing.Size(74, 14)
        Me._label2_2.TabIndex = 80
        Me._label2_2.Text = "Superficie"
        '
        '_label2_1
        '
        Me._label2_1.BackColor = System.Drawing.Color.Transparent
        Me._label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_1, CType(1, Short))
        Me._label2_1.Location = New System.Drawing.Point(4, 40)
        Me._label2_1.Name = "_label2_1"
        Me._label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_1.Size = New System.Drawing.Size(74, 14)
        Me._label2_1.TabIndex = 79
        Me._label2_1.Text = "Nombre de :"
        '
        '_label2_93
        '
        Me._label2_93.BackColor = System.Drawing.Color.Transparent
        Me._label2_93.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_93, CType(93, Short))
        Me._label2_93.Location = New System.Drawing.Point(4, 179)
        Me._label2_93.Name = "_label2_93"
        Me._label2_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_93.Size = New System.Drawing.Size(58, 17)
        Me._label2_93.TabIndex = 78
        Me._label2_93.Text = "Eau"
        '
        '_label2_94
        '
        Me._label2_94.BackColor = System.Drawing.Color.Transparent
        Me._label2_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_94, CType(94, Short))
        Me._label2_94.Location = New System.Drawing.Point(5, 204)
        Me._label2_94.Name = "_label2_94"
        Me._label2_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_94.Size = New System.Drawing.Size(58, 18)
        Me._label2_94.TabIndex = 77
        Me._label2_94.Text = "Electricité"
        '
        '_label2_95
        '
        Me._label2_95.BackColor = System.Drawing.Color.Transparent
        Me._label2_95.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_95, CType(95, Short))
        Me._label2_95.Location = New System.Drawing.Point(169, 258)
        Me._label2_95.Name = "_label2_95"
        Me._label2_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_95.Size = New System.Drawing.Size(94, 17)
        Me._label2_95.TabIndex = 76
        Me._label2_95.Text = "Escalier de service"
        '
        '_label2_96
        '
        Me._label2_96.BackColor = System.Drawing.Color.Transparent
        Me._label2_96.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_96, CType(96, Short))
        Me._label2_96.Location = New System.Drawing.Point(5, 228)
        Me._label2_96.Name = "_label2_96"
        Me._label2_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_96.Size = New System.Drawing.Size(64, 15)
        Me._label2_96.TabIndex = 75
        Me._label2_96.Text = "Gaz"
        '
        '_label2_97
        '
        Me._label2_97.BackColor = System.Drawing.Color.Transparent
        Me._label2_97.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_97, CType(97, Short))
        Me._label2_97.Location = New System.Drawing.Point(169, 204)
        Me._label2_97.Name = "_label2_97"
        Me._label2_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_97.Size = New System.Drawing.Size(68, 18)
        Me._label2_97.TabIndex = 74
        Me._label2_97.Text = "Ascenseur"
        '
        '_label2_98
        '
        Me._label2_98.BackColor = System.Drawing.Color.Transparent
        Me._label2_98.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_98, CType(98, Short))
        Me._label2_98.Location = New System.Drawing.Point(5, 260)
        Me._label2_98.Name = "_label2_98"
        Me._label2_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_98.Size = New System.Drawing.Size(92, 16)
        Me._label2_98.TabIndex = 73
        Me._label2_98.Text = "Chauffage central"
        '
        '_label2_99
        '
        Me._label2_99.BackColor = System.Drawing.Color.Transparent
        Me._label2_99.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_99, CType(99, Short))
        Me._label2_99.Location = New System.Drawing.Point(169, 230)
        Me._label2_99.Name = "_label2_99"
        Me._label2_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_99.Size = New System.Drawing.Size(71, 17)
        Me._label2_99.TabIndex = 72
        Me._label2_99.Text = "Vide-ordures"
        '
        '_label2_100
        '
        Me._label2_100.BackColor = System.Drawing.Color.Transparent
        Me._label2_100.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_100, CType(100, Short))
        Me._label2_100.Location = New System.Drawing.Point(169, 178)
        Me._label2_100.Name = "_label2_100"
        Me._label2_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_100.Size = New System.Drawing.Size(73, 21)
        Me._label2_100.TabIndex = 71
        Me._label2_100.Text = "Tout à l’égout"
        '
        '_label2_105
        '
        Me._label2_105.BackColor = System.Drawing.Color.Transparent
        Me._label2_105.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_105, CType(105, Short))
        Me._label2_105.Location = New System.Drawing.Point(335, 250)
        Me._label2_105.Name = "_label2_105"
        Me._label2_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_105.Size = New System.Drawing.Size(216, 26)
        Me._label2_105.TabIndex = 70
        Me._label2_105.Text = "Equivalence superficielle des éléments de confort"
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(0, 153)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(122, 16)
        Me._Label1_6.TabIndex = 60
        Me._Label1_6.Text = "Eléments de confort"
        '
        '_label2_101
        '
        Me._label2_101.BackColor = System.Drawing.Color.Transparent
        Me._label2_101.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_101, CType(101, Short))
        Me._label2_101.Location = New System.Drawing.Point(334, 194)
        Me._label2_101.Name = "_label2_101"
        Me._label2_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_101.Size = New System.Drawing.Size(64, 21)
        Me._label2_101.TabIndex = 59
        Me._label2_101.Text = "Baignoires"
        '
        '_label2_102
        '
        Me._label2_102.BackColor = System.Drawing.Color.Transparent
        Me._label2_102.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_102, CType(102, Short))
        Me._label2_102.Location = New System.Drawing.Point(332, 220)
        Me._label2_102.Name = "_label2_102"
        Me._label2_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_102.Size = New System.Drawing.Size(64, 21)
        Me._label2_102.TabIndex = 58
        Me._label2_102.Text = "Douches"
        '
        '_label2_103
        '
        Me._label2_103.BackColor = System.Drawing.Color.Transparent
        Me._label2_103.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_103, CType(103, Short))
        Me._label2_103.Location = New System.Drawing.Point(490, 194)
        Me._label2_103.Name = "_label2_103"
        Me._label2_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_103.Size = New System.Drawing.Size(64, 21)
        Me._label2_103.TabIndex = 57
        Me._label2_103.Text = "Lavabos"
        '
        '_label2_104
        '
        Me._label2_104.BackColor = System.Drawing.Color.Transparent
        Me._label2_104.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_104, CType(104, Short))
        Me._label2_104.Location = New System.Drawing.Point(505, 217)
        Me._label2_104.Name = "_label2_104"
        Me._label2_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_104.Size = New System.Drawing.Size(35, 21)
        Me._label2_104.TabIndex = 56
        Me._label2_104.Text = "WC"
        '
        '_label2_106
        '
        Me._label2_106.BackColor = System.Drawing.Color.Transparent
        Me._label2_106.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_106, CType(106, Short))
        Me._label2_106.Location = New System.Drawing.Point(84, 40)
        Me._label2_106.Name = "_label2_106"
        Me._label2_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_106.Size = New System.Drawing.Size(92, 17)
        Me._label2_106.TabIndex = 55
        Me._label2_106.Text = "Pièces principales"
        '
        '_label2_113
        '
        Me._label2_113.BackColor = System.Drawing.Color.Transparent
        Me._label2_113.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_113, CType(113, Short))
        Me._label2_113.Location = New System.Drawing.Point(676, 137)
        Me._label2_113.Name = "_label2_113"
        Me._label2_113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_113.Size = New System.Drawing.Size(138, 21)
        Me._label2_113.TabIndex = 54
        Me._label2_113.Text = "Nombre de pièces"
        '
        '_label2_115
        '
        Me._label2_115.BackColor = System.Drawing.Color.Transparent
        Me._label2_115.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_115, CType(115, Short))
        Me._label2_115.Location = New System.Drawing.Point(222, 116)
        Me._label2_115.Name = "_label2_115"
        Me._label2_115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_115.Size = New System.Drawing.Size(138, 21)
        Me._label2_115.TabIndex = 53
        Me._label2_115.Text = "Matériaux des gros murs"
        '
        '_label2_116
        '
        Me._label2_116.BackColor = System.Drawing.Color.Transparent
        Me._label2_116.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_116, CType(116, Short))
        Me._label2_116.Location = New System.Drawing.Point(431, 116)
        Me._label2_116.Name = "_label2_116"
        Me._label2_116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_116.Size = New System.Drawing.Size(138, 21)
        Me._label2_116.TabIndex = 52
        Me._label2_116.Text = "Matériaux des toitures"
        '
        '_label2_117
        '
        Me._label2_117.BackColor = System.Drawing.Color.Transparent
        Me._label2_117.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_117, CType(117, Short))
        Me._label2_117.Location = New System.Drawing.Point(676, 198)
        Me._label2_117.Name = "_label2_117"
        Me._label2_117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_117.Size = New System.Drawing.Size(138, 21)
        Me._label2_117.TabIndex = 51
        Me._label2_117.Text = "Année d'achèvement"
        '
        '_label2_118
        '
        Me._label2_118.BackColor = System.Drawing.Color.Transparent
        Me._label2_118.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_118, CType(118, Short))
        Me._label2_118.Location = New System.Drawing.Point(676, 221)
        Me._label2_118.Name = "_label2_118"
        Me._label2_118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_118.Size = New System.Drawing.Size(138, 21)
        Me._label2_118.TabIndex = 50
        Me._label2_118.Text = "Etat d’entretien"
        '
        '_label2_119
        '
        Me._label2_119.BackColor = System.Drawing.Color.Transparent
        Me._label2_119.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_119, CType(119, Short))
        Me._label2_119.Location = New System.Drawing.Point(672, 167)
        Me._label2_119.Name = "_label2_119"
        Me._label2_119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_119.Size = New System.Drawing.Size(138, 21)
        Me._label2_119.TabIndex = 49
        Me._label2_119.Text = "Nombre de niveaux"
        '
        '_label2_107
        '
        Me._label2_107.BackColor = System.Drawing.Color.Transparent
        Me._label2_107.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_107, CType(107, Short))
        Me._label2_107.Location = New System.Drawing.Point(262, 75)
        Me._label2_107.Name = "_label2_107"
        Me._label2_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_107.Size = New System.Drawing.Size(81, 18)
        Me._label2_107.TabIndex = 36
        Me._label2_107.Text = "Salles à manger"
        '
        '_label2_108
        '
        Me._label2_108.BackColor = System.Drawing.Color.Transparent
        Me._label2_108.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_108, CType(108, Short))
        Me._label2_108.Location = New System.Drawing.Point(476, 74)
        Me._label2_108.Name = "_label2_108"
        Me._label2_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_108.Size = New System.Drawing.Size(57, 17)
        Me._label2_108.TabIndex = 35
        Me._label2_108.Text = "Chambres"
        '
        '_label2_109
        '
        Me._label2_109.BackColor = System.Drawing.Color.Transparent
        Me._label2_109.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_109, CType(109, Short))
        Me._label2_109.Location = New System.Drawing.Point(685, 263)
        Me._label2_109.Name = "_label2_109"
        Me._label2_109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_109.Size = New System.Drawing.Size(127, 17)
        Me._label2_109.TabIndex = 34
        Me._label2_109.Text = "Cuisines de moins de 9 m²"
        '
        '_label2_110
        '
        Me._label2_110.BackColor = System.Drawing.Color.Transparent
        Me._label2_110.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_110, CType(110, Short))
        Me._label2_110.Location = New System.Drawing.Point(686, 286)
        Me._label2_110.Name = "_label2_110"
        Me._label2_110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_110.Size = New System.Drawing.Size(131, 19)
        Me._label2_110.TabIndex = 33
        Me._label2_110.Text = "Cuisines d’au moins 9 m²"
        '
        '_label2_111
        '
        Me._label2_111.BackColor = System.Drawing.Color.Transparent
        Me._label2_111.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_111, CType(111, Short))
        Me._label2_111.Location = New System.Drawing.Point(475, 43)
        Me._label2_111.Name = "_label2_111"
        Me._label2_111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_111.Size = New System.Drawing.Size(72, 17)
        Me._label2_111.TabIndex = 32
        Me._label2_111.Text = "Salles d’eau"
        '
        '_label2_112
        '
        Me._label2_112.BackColor = System.Drawing.Color.Transparent
        Me._label2_112.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_112, CType(112, Short))
        Me._label2_112.Location = New System.Drawing.Point(85, 73)
        Me._label2_112.Name = "_label2_112"
        Me._label2_112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_112.Size = New System.Drawing.Size(50, 21)
        Me._label2_112.TabIndex = 31
        Me._label2_112.Text = "Annexes"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(2, 20)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(122, 16)
        Me._Label1_5.TabIndex = 24
        Me._Label1_5.Text = "Descriptif"
        '
        '_label2_0
        '
        Me._label2_0.BackColor = System.Drawing.Color.Transparent
        Me._label2_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.label2.SetIndex(Me._label2_0, CType(0, Short))
        Me._label2_0.Location = New System.Drawing.Point(378, 306)
        Me._label2_0.Name = "_label2_0"
        Me._label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_0.Size = New System.Drawing.Size(251, 16)
        Me._label2_0.TabIndex = 23
        Me._label2_0.Text = "Coefficient de pondération"
        Me._label2_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(1, 377)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(127, 20)
        Me._Label1_4.TabIndex = 22
        Me._Label1_4.Text = "Terrasse"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(1, 359)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(127, 19)
        Me._Label1_3.TabIndex = 21
        Me._Label1_3.Text = "Grenier"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(1, 340)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(127, 20)
        Me._Label1_2.TabIndex = 20
        Me._Label1_2.Text = "Cave"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(1, 321)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(127, 20)
        Me._Label1_1.TabIndex = 19
        Me._Label1_1.Text = "Garage"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(1, 306)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(128, 16)
        Me._Label1_0.TabIndex = 18
        Me._Label1_0.Text = "Eléments incorporés"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(1, -1)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(629, 19)
        Me.lblTitre.TabIndex = 17
        Me.lblTitre.Text = " DESCRIPTIF HABITATION"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_label2_69
        '
        Me._label2_69.BackColor = System.Drawing.Color.Transparent
        Me._label2_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_69, CType(69, Short))
        Me._label2_69.Location = New System.Drawing.Point(677, 28)
        Me._label2_69.Name = "_label2_69"
        Me._label2_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_69.Size = New System.Drawing.Size(137, 18)
        Me._label2_69.TabIndex = 16
        Me._label2_69.Text = "Nature de dépendance"
        Me._label2_69.Visible = False
        '
        '_label2_82
        '
        Me._label2_82.BackColor = System.Drawing.Color.Transparent
        Me._label2_82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._label2_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.label2.SetIndex(Me._label2_82, CType(82, Short))
        Me._label2_82.Location = New System.Drawing.Point(128, 306)
        Me._label2_82.Name = "_label2_82"
        Me._label2_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_82.Size = New System.Drawing.Size(251, 16)
        Me._label2_82.TabIndex = 15
        Me._label2_82.Text = "Surface réelle de l’élément incorporé"
        Me._label2_82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_label2_84
        '
        Me._label2_84.BackColor = System.Drawing.Color.Transparent
        Me._label2_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_84, CType(84, Short))
        Me._label2_84.Location = New System.Drawing.Point(677, 50)
        Me._label2_84.Name = "_label2_84"
        Me._label2_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_84.Size = New System.Drawing.Size(137, 25)
        Me._label2_84.TabIndex = 14
        Me._label2_84.Text = "Nature de dépendance"
        Me._label2_84.Visible = False
        '
        '_label2_87
        '
        Me._label2_87.BackColor = System.Drawing.Color.Transparent
        Me._label2_87.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_87, CType(87, Short))
        Me._label2_87.Location = New System.Drawing.Point(677, 75)
        Me._label2_87.Name = "_label2_87"
        Me._label2_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_87.Size = New System.Drawing.Size(137, 25)
        Me._label2_87.TabIndex = 13
        Me._label2_87.Text = "Nature de dépendance"
        Me._label2_87.Visible = False
        '
        '_label2_90
        '
        Me._label2_90.BackColor = System.Drawing.Color.Transparent
        Me._label2_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_90, CType(90, Short))
        Me._label2_90.Location = New System.Drawing.Point(677, 102)
        Me._label2_90.Name = "_label2_90"
        Me._label2_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_90.Size = New System.Drawing.Size(137, 25)
        Me._label2_90.TabIndex = 12
        Me._label2_90.Text = "Nature de dépendance"
        Me._label2_90.Visible = False
        '
        'frmDHA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(898, 456)
        Me.Controls.Add(Me.nbcuis)
        Me.Controls.Add(Me.geaulc)
        Me.Controls.Add(Me.gelelc)
        Me.Controls.Add(Me.gesclc)
        Me.Controls.Add(Me.ggazlc)
        Me.Controls.Add(Me.gasclc)
        Me.Controls.Add(Me.gchclc)
        Me.Controls.Add(Me.gvorlc)
        Me.Controls.Add(Me.gteglc)
        Me.Controls.Add(Me.deqdha)
        Me.Controls.Add(Me.dnbbai)
        Me.Controls.Add(Me.dnbdou)
        Me.Controls.Add(Me.dnblav)
        Me.Controls.Add(Me.dnbwc)
        Me.Controls.Add(Me.dnbppr)
        Me.Controls.Add(Me.dnbpdc)
        Me.Controls.Add(Me.dsupdc)
        Me.Controls.Add(Me.dmatgm)
        Me.Controls.Add(Me.dmatto)
        Me.Controls.Add(Me.jannat2)
        Me.Controls.Add(Me.detent)
        Me.Controls.Add(Me.dnbniv2)
        Me.Controls.Add(Me.dnbsam)
        Me.Controls.Add(Me.dnbcha)
        Me.Controls.Add(Me.dnbcu8)
        Me.Controls.Add(Me.dnbcu9)
        Me.Controls.Add(Me.dnbsea)
        Me.Controls.Add(Me.dnbann)
        Me.Controls.Add(Me.cconad1)
        Me.Controls.Add(Me.dsueic1)
        Me.Controls.Add(Me.dcimei1)
        Me.Controls.Add(Me.dcimei3)
        Me.Controls.Add(Me.cconad4)
        Me.Controls.Add(Me.dsueic4)
        Me.Controls.Add(Me.dcimei4)
        Me.Controls.Add(Me.dsueic3)
        Me.Controls.Add(Me.cconad2)
        Me.Controls.Add(Me.dsueic2)
        Me.Controls.Add(Me.dcimei2)
        Me.Controls.Add(Me.cconad3)
        Me.Controls.Add(Me._label2_4)
        Me.Controls.Add(Me._label2_3)
        Me.Controls.Add(Me._label2_2)
        Me.Controls.Add(Me._label2_1)
        Me.Controls.Add(Me._label2_93)
        Me.Controls.Add(Me._label2_94)
        Me.Controls.Add(Me._label2_95)
        Me.Controls.Add(Me._label2_96)
        Me.Controls.Add(Me._label2_97)
        Me.Controls.Add(Me._label2_98)
        Me.Controls.Add(Me._label2_99)
        Me.Controls.Add(Me._label2_100)
        Me.Controls.Add(Me._label2_105)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._label2_101)
        Me.Controls.Add(Me._label2_102)
        Me.Controls.Add(Me._label2_103)
        Me.Controls.Add(Me._label2_104)
        Me.Controls.Add(Me._label2_106)
        Me.Controls.Add(Me._label2_113)
        Me.Controls.Add(Me._label2_115)
        Me.Controls.Add(Me._label2_116)
        Me.Controls.Add(Me._label2_117)
        Me.Controls.Add(Me._label2_118)
        Me.Controls.Add(Me._label2_119)
        Me.Controls.Add(Me._label2_107)
        Me.Controls.Add(Me._label2_108)
        Me.Controls.Add(Me._label2_109)
        Me.Controls.Add(Me._label2_110)
        Me.Controls.Add(Me._label2_111)
        Me.Controls.Add(Me._label2_112)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._label2_0)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me._label2_69)
        Me.Controls.Add(Me._label2_82)
        Me.Controls.Add(Me._label2_84)
        Me.Controls.Add(Me._label2_87)
        Me.Controls.Add(Me._label2_90)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDHA"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
