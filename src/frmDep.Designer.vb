<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDep
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MDIParent = MDIDGI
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
    Public WithEvents dcspdea As System.Windows.Forms.TextBox
    Public WithEvents dcetde2 As System.Windows.Forms.TextBox
    Public WithEvents dcimlc2 As System.Windows.Forms.TextBox
    Public WithEvents gchclc2 As System.Windows.Forms.TextBox
    Public WithEvents gelelc2 As System.Windows.Forms.TextBox
    Public WithEvents geaulc2 As System.Windows.Forms.TextBox
    Public WithEvents dmatto2 As System.Windows.Forms.TextBox
    Public WithEvents dmatgm2 As System.Windows.Forms.TextBox
    Public WithEvents dnbwc2 As System.Windows.Forms.TextBox
    Public WithEvents dnblav2 As System.Windows.Forms.TextBox
    Public WithEvents dnbdou2 As System.Windows.Forms.TextBox
    Public WithEvents dnbbai2 As System.Windows.Forms.TextBox
    Public WithEvents dsudep As System.Windows.Forms.TextBox
    Public WithEvents deqtlc2 As System.Windows.Forms.TextBox
    Public WithEvents detent2 As System.Windows.Forms.TextBox
    Public WithEvents asitet As System.Windows.Forms.TextBox
    Public WithEvents cconad As System.Windows.Forms.TextBox
    Public WithEvents _Label82_5 As System.Windows.Forms.Label
    Public WithEvents _Label82_4 As System.Windows.Forms.Label
    Public WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents _Label82_0 As System.Windows.Forms.Label
    Public WithEvents Label89 As System.Windows.Forms.Label
    Public WithEvents _Label82_3 As System.Windows.Forms.Label
    Public WithEvents _Label82_2 As System.Windows.Forms.Label
    Public WithEvents _Label82_1 As System.Windows.Forms.Label
    Public WithEvents Label88 As System.Windows.Forms.Label
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label83 As System.Windows.Forms.Label
    Public WithEvents Label84 As System.Windows.Forms.Label
    Public WithEvents Label87 As System.Windows.Forms.Label
    Public WithEvents _label2_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents lblTitre As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label82 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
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
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.dcspdea = New System.Windows.Forms.TextBox
        Me.dcetde2 = New System.Windows.Forms.TextBox
        Me.dcimlc2 = New System.Windows.Forms.TextBox
        Me.gchclc2 = New System.Windows.Forms.TextBox
        Me.gelelc2 = New System.Windows.Forms.TextBox
        Me.geaulc2 = New System.Windows.Forms.TextBox
        Me.dmatto2 = New System.Windows.Forms.TextBox
        Me.dmatgm2 = New System.Windows.Forms.TextBox
        Me.dnbwc2 = New System.Windows.Forms.TextBox
        Me.dnblav2 = New System.Windows.Forms.TextBox
        Me.dnbdou2 = New System.Windows.Forms.TextBox
        Me.dnbbai2 = New System.Windows.Forms.TextBox
        Me.dsudep = New System.Windows.Forms.TextBox
        Me.deqtlc2 = New System.Windows.Forms.TextBox
        Me.detent2 = New System.Windows.Forms.TextBox
        Me.asitet = New System.Windows.Forms.TextBox
        Me.cconad = New System.Windows.Forms.TextBox
        Me._Label82_5 = New System.Windows.Forms.Label
        Me._Label82_4 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me._Label82_0 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me._Label82_3 = New System.Windows.Forms.Label
        Me._Label82_2 = New System.Windows.Forms.Label
        Me._Label82_1 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me._label2_7 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label82 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_0, Me._Surface_1, Me._Surface_2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1028, 591)
        Me.ShapeContainer1.TabIndex = 37
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(3, 21)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(628, 110)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(4, 205)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(628, 130)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(3, 137)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(628, 62)
        '
        'dcspdea
        '
        Me.dcspdea.AcceptsReturn = True
        Me.dcspdea.BackColor = System.Drawing.SystemColors.Window
        Me.dcspdea.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcspdea.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcspdea.Location = New System.Drawing.Point(22, 166)
        Me.dcspdea.MaxLength = 0
        Me.dcspdea.Name = "dcspdea"
        Me.dcspdea.ReadOnly = True
        Me.dcspdea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcspdea.Size = New System.Drawing.Size(63, 21)
        Me.dcspdea.TabIndex = 31
        Me.dcspdea.TabStop = False
        Me.dcspdea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dcetde2
        '
        Me.dcetde2.AcceptsReturn = True
        Me.dcetde2.BackColor = System.Drawing.SystemColors.Window
        Me.dcetde2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcetde2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcetde2.Location = New System.Drawing.Point(289, 168)
        Me.dcetde2.MaxLength = 0
        Me.dcetde2.Name = "dcetde2"
        Me.dcetde2.ReadOnly = True
        Me.dcetde2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcetde2.Size = New System.Drawing.Size(63, 21)
        Me.dcetde2.TabIndex = 30
        Me.dcetde2.TabStop = False
        Me.dcetde2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dcimlc2
        '
        Me.dcimlc2.AcceptsReturn = True
        Me.dcimlc2.BackColor = System.Drawing.SystemColors.Window
        Me.dcimlc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dcimlc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dcimlc2.Location = New System.Drawing.Point(171, 78)
        Me.dcimlc2.MaxLength = 0
        Me.dcimlc2.Name = "dcimlc2"
        Me.dcimlc2.ReadOnly = True
        Me.dcimlc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dcimlc2.Size = New System.Drawing.Size(63, 21)
        Me.dcimlc2.TabIndex = 29
        Me.dcimlc2.TabStop = False
        '
        'gchclc2
        '
        Me.gchclc2.AcceptsReturn = True
        Me.gchclc2.BackColor = System.Drawing.SystemColors.Window
        Me.gchclc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gchclc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gchclc2.Location = New System.Drawing.Point(163, 271)
        Me.gchclc2.MaxLength = 0
        Me.gchclc2.Name = "gchclc2"
        Me.gchclc2.ReadOnly = True
        Me.gchclc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gchclc2.Size = New System.Drawing.Size(60, 21)
        Me.gchclc2.TabIndex = 24
        Me.gchclc2.TabStop = False
        '
        'gelelc2
        '
        Me.gelelc2.AcceptsReturn = True
        Me.gelelc2.BackColor = System.Drawing.SystemColors.Window
        Me.gelelc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gelelc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gelelc2.Location = New System.Drawing.Point(163, 243)
        Me.gelelc2.MaxLength = 0
        Me.gelelc2.Name = "gelelc2"
        Me.gelelc2.ReadOnly = True
        Me.gelelc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gelelc2.Size = New System.Drawing.Size(60, 21)
        Me.gelelc2.TabIndex = 22
        Me.gelelc2.TabStop = False
        '
        'geaulc2
        '
        Me.geaulc2.AcceptsReturn = True
        Me.geaulc2.BackColor = System.Drawing.SystemColors.Window
        Me.geaulc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.geaulc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.geaulc2.Location = New System.Drawing.Point(163, 213)
        Me.geaulc2.MaxLength = 0
        Me.geaulc2.Name = "geaulc2"
        Me.geaulc2.ReadOnly = True
        Me.geaulc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.geaulc2.Size = New System.Drawing.Size(60, 21)
        Me.geaulc2.TabIndex = 20
        Me.geaulc2.TabStop = False
        '
        'dmatto2
        '
        Me.dmatto2.AcceptsReturn = True
        Me.dmatto2.BackColor = System.Drawing.SystemColors.Window
        Me.dmatto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dmatto2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmatto2.Location = New System.Drawing.Point(588, 271)
        Me.dmatto2.MaxLength = 0
        Me.dmatto2.Name = "dmatto2"
        Me.dmatto2.ReadOnly = True
        Me.dmatto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmatto2.Size = New System.Drawing.Size(136, 21)
        Me.dmatto2.TabIndex = 18
        Me.dmatto2.TabStop = False
        '
        'dmatgm2
        '
        Me.dmatgm2.AcceptsReturn = True
        Me.dmatgm2.BackColor = System.Drawing.SystemColors.Window
        Me.dmatgm2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dmatgm2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmatgm2.Location = New System.Drawing.Point(588, 242)
        Me.dmatgm2.MaxLength = 0
        Me.dmatgm2.Name = "dmatgm2"
        Me.dmatgm2.ReadOnly = True
        Me.dmatgm2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmatgm2.Size = New System.Drawing.Size(136, 21)
        Me.dmatgm2.TabIndex = 17
        Me.dmatgm2.TabStop = False
        '
        'dnbwc2
        '
        Me.dnbwc2.AcceptsReturn = True
        Me.dnbwc2.BackColor = System.Drawing.SystemColors.Window
        Me.dnbwc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbwc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbwc2.Location = New System.Drawing.Point(425, 275)
        Me.dnbwc2.MaxLength = 0
        Me.dnbwc2.Name = "dnbwc2"
        Me.dnbwc2.ReadOnly = True
        Me.dnbwc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbwc2.Size = New System.Drawing.Size(63, 21)
        Me.dnbwc2.TabIndex = 13
        Me.dnbwc2.TabStop = False
        '
        'dnblav2
        '
        Me.dnblav2.AcceptsReturn = True
        Me.dnblav2.BackColor = System.Drawing.SystemColors.Window
        Me.dnblav2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnblav2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnblav2.Location = New System.Drawing.Point(426, 306)
        Me.dnblav2.MaxLength = 0
        Me.dnblav2.Name = "dnblav2"
        Me.dnblav2.ReadOnly = True
        Me.dnblav2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnblav2.Size = New System.Drawing.Size(63, 21)
        Me.dnblav2.TabIndex = 12
        Me.dnblav2.TabStop = False
        '
        'dnbdou2
        '
        Me.dnbdou2.AcceptsReturn = True
        Me.dnbdou2.BackColor = System.Drawing.SystemColors.Window
        Me.dnbdou2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbdou2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbdou2.Location = New System.Drawing.Point(423, 243)
        Me.dnbdou2.MaxLength = 0
        Me.dnbdou2.Name = "dnbdou2"
        Me.dnbdou2.ReadOnly = True
        Me.dnbdou2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbdou2.Size = New System.Drawing.Size(63, 21)
        Me.dnbdou2.TabIndex = 11
        Me.dnbdou2.TabStop = False
        '
        'dnbbai2
        '
        Me.dnbbai2.AcceptsReturn = True
        Me.dnbbai2.BackColor = System.Drawing.SystemColors.Window
        Me.dnbbai2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dnbbai2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dnbbai2.Location = New System.Drawing.Point(422, 211)
        Me.dnbbai2.MaxLength = 0
        Me.dnbbai2.Name = "dnbbai2"
        Me.dnbbai2.ReadOnly = True
        Me.dnbbai2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dnbbai2.Size = New System.Drawing.Size(63, 21)
        Me.dnbbai2.TabIndex = 10
        Me.dnbbai2.TabStop = False
        '
        'dsudep
        '
        Me.dsudep.AcceptsReturn = True
        Me.dsudep.BackColor = System.Drawing.SystemColors.Window
        Me.dsudep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dsudep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dsudep.Location = New System.Drawing.Point(171, 50)
        Me.dsudep.MaxLength = 0
        Me.dsudep.Name = "dsudep"
        Me.dsudep.ReadOnly = True
        Me.dsudep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dsudep.Size = New System.Drawing.Size(115, 21)
        Me.dsudep.TabIndex = 9
        Me.dsudep.TabStop = False
        '
        'deqtlc2
        '
        Me.deqtlc2.AcceptsReturn = True
        Me.deqtlc2.BackColor = System.Drawing.SystemColors.Window
        Me.deqtlc2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.deqtlc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.deqtlc2.Location = New System.Drawing.Point(162, 306)
        Me.deqtlc2.MaxLength = 0
        Me.deqtlc2.Name = "deqtlc2"
        Me.deqtlc2.ReadOnly = True
        Me.deqtlc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.deqtlc2.Size = New System.Drawing.Size(116, 21)
        Me.deqtlc2.TabIndex = 5
        Me.deqtlc2.TabStop = False
        Me.deqtlc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'detent2
        '
        Me.detent2.AcceptsReturn = True
        Me.detent2.BackColor = System.Drawing.SystemColors.Window
        Me.detent2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.detent2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.detent2.Location = New System.Drawing.Point(852, 166)
        Me.detent2.MaxLength = 0
        Me.detent2.Name = "detent2"
        Me.detent2.ReadOnly = True
        Me.detent2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.detent2.Size = New System.Drawing.Size(116, 21)
        Me.detent2.TabIndex = 4
        Me.detent2.TabStop = False
        '
        'asitet
        '
        Me.asitet.AcceptsReturn = True
        Me.asitet.BackColor = System.Drawing.SystemColors.Window
        Me.asitet.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.asitet.ForeColor = System.Drawing.SystemColors.WindowText
        Me.asitet.Location = New System.Drawing.Point(171, 104)
        Me.asitet.MaxLength = 0
        Me.asitet.Name = "asitet"
        Me.asitet.ReadOnly = True
        Me.asitet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.asitet.Size = New System.Drawing.Size(425, 21)
        Me.asitet.TabIndex = 3
        Me.asitet.TabStop = False
        '
        'cconad
        '
        Me.cconad.AcceptsReturn = True
        Me.cconad.BackColor = System.Drawing.SystemColors.Window
        Me.cconad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cconad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cconad.Location = New System.Drawing.Point(171, 25)
        Me.cconad.MaxLength = 0
        Me.cconad.Name = "cconad"
        Me.cconad.ReadOnly = True
        Me.cconad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cconad.Size = New System.Drawing.Size(424, 21)
        Me.cconad.TabIndex = 0
        Me.cconad.TabStop = False
        '
        '_Label82_5
        '
        Me._Label82_5.BackColor = System.Drawing.Color.Transparent
        Me._Label82_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label82_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.SetIndex(Me._Label82_5, CType(5, Short))
        Me._Label82_5.Location = New System.Drawing.Point(534, 216)
        Me._Label82_5.Name = "_Label82_5"
        Me._Label82_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label82_5.Size = New System.Drawing.Size(72, 15)
        Me._Label82_5.TabIndex = 36
        Me._Label82_5.Text = "Matériaux :"
        '
        '_Label82_4
        '
        Me._Label82_4.BackColor = System.Drawing.Color.Transparent
        Me._Label82_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label82_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.SetIndex(Me._Label82_4, CType(4, Short))
        Me._Label82_4.Location = New System.Drawing.Point(253, 213)
        Me._Label82_4.Name = "_Label82_4"
        Me._Label82_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label82_4.Size = New System.Drawing.Size(72, 15)
        Me._Label82_4.TabIndex = 35
        Me._Label82_4.Text = "Nombre de :"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(21, 147)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(190, 25)
        Me.Label77.TabIndex = 34
        Me.Label77.Text = "Coefficient de situation particulière"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(288, 149)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(188, 19)
        Me.Label78.TabIndex = 33
        Me.Label78.Text = "Coefficient d'entretien"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(10, 79)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(169, 19)
        Me.Label79.TabIndex = 32
        Me.Label79.Text = "Coefficient de pondération"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(15, 305)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(148, 25)
        Me.Label80.TabIndex = 28
        Me.Label80.Text = "Equivalence superficielle des éléments de confort"
        '
        '_Label82_0
        '
        Me._Label82_0.BackColor = System.Drawing.Color.Transparent
        Me._Label82_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label82_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.SetIndex(Me._Label82_0, CType(0, Short))
        Me._Label82_0.Location = New System.Drawing.Point(336, 308)
        Me._Label82_0.Name = "_Label82_0"
        Me._Label82_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label82_0.Size = New System.Drawing.Size(55, 15)
        Me._Label82_0.TabIndex = 27
        Me._Label82_0.Text = "Lavabos"
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(519, 244)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(85, 19)
        Me.Label89.TabIndex = 26
        Me.Label89.Text = "Gros murs"
        '
        '_Label82_3
        '
        Me._Label82_3.BackColor = System.Drawing.Color.Transparent
        Me._Label82_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label82_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.SetIndex(Me._Label82_3, CType(3, Short))
        Me._Label82_3.Location = New System.Drawing.Point(15, 275)
        Me._Label82_3.Name = "_Label82_3"
        Me._Label82_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label82_3.Size = New System.Drawing.Size(134, 15)
        Me._Label82_3.TabIndex = 25
        Me._Label82_3.Text = "Chauffage central"
        '
        '_Label82_2
        '
        Me._Label82_2.BackColor = System.Drawing.Color.Transparent
        Me._Label82_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label82_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.SetIndex(Me._Label82_2, CType(2, Short))
        Me._Label82_2.Location = New System.Drawing.Point(15, 246)
        Me._Label82_2.Name = "_Label82_2"
        Me._Label82_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label82_2.Size = New System.Drawing.Size(55, 15)
        Me._Label82_2.TabIndex = 23
        Me._Label82_2.Text = "Electricité"
        '
        '_Label82_1
        '
        Me._Label82_1.BackColor = System.Drawing.Color.Transparent
        Me._Label82_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label82_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.SetIndex(Me._Label82_1, CType(1, Short))
        Me._Label82_1.Location = New System.Drawing.Point(15, 217)
        Me._Label82_1.Name = "_Label82_1"
        Me._Label82_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label82_1.Size = New System.Drawing.Size(55, 15)
        Me._Label82_1.TabIndex = 21
        Me._Label82_1.Text = "Eau"
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(519, 276)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(50, 19)
        Me.Label88.TabIndex = 19
        Me.Label88.Text = "Toitures"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(336, 278)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(31, 15)
        Me.Label81.TabIndex = 16
        Me.Label81.Text = "WC"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(334, 247)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(59, 15)
        Me.Label83.TabIndex = 15
        Me.Label83.Text = "Douches"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(332, 213)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(62, 15)
        Me.Label84.TabIndex = 14
        Me.Label84.Text = "Baignoires"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(852, 148)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(92, 19)
        Me.Label87.TabIndex = 8
        Me.Label87.Text = "Etat d'entretien"
        '
        '_label2_7
        '
        Me._label2_7.BackColor = System.Drawing.Color.Transparent
        Me._label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label2.SetIndex(Me._label2_7, CType(7, Short))
        Me._label2_7.Location = New System.Drawing.Point(14, 107)
        Me._label2_7.Name = "_label2_7"
        Me._label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._label2_7.Size = New System.Drawing.Size(82, 19)
        Me._label2_7.TabIndex = 7
        Me._label2_7.Text = "Localisation"
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(10, 52)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(83, 15)
        Me._Label1_6.TabIndex = 6
        Me._Label1_6.Text = "Surface réelle"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(0, -1)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(734, 19)
        Me.lblTitre.TabIndex = 2
        Me.lblTitre.Text = "DEPENDANCE"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(10, 28)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(174, 15)
        Me._Label1_2.TabIndex = 1
        Me._Label1_2.Text = "Nature de la dépendance"
        '
        'frmDep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1028, 591)
        Me.Controls.Add(Me.dcspdea)
        Me.Controls.Add(Me.dcetde2)
        Me.Controls.Add(Me.dcimlc2)
        Me.Controls.Add(Me.gchclc2)
        Me.Controls.Add(Me.gelelc2)
        Me.Controls.Add(Me.geaulc2)
        Me.Controls.Add(Me.dmatto2)
        Me.Controls.Add(Me.dmatgm2)
        Me.Controls.Add(Me.dnbwc2)
        Me.Controls.Add(Me.dnblav2)
        Me.Controls.Add(Me.dnbdou2)
        Me.Controls.Add(Me.dnbbai2)
        Me.Controls.Add(Me.dsudep)
        Me.Controls.Add(Me.deqtlc2)
        Me.Controls.Add(Me.detent2)
        Me.Controls.Add(Me.asitet)
        Me.Controls.Add(Me.cconad)
        Me.Controls.Add(Me._Label82_5)
        Me.Controls.Add(Me._Label82_4)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me._Label82_0)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me._Label82_3)
        Me.Controls.Add(Me._Label82_2)
        Me.Controls.Add(Me._Label82_1)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me._label2_7)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
