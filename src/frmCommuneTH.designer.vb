<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommuneTH
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
        Me.MdiParent = MDIDGI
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
	Public WithEvents TxGlobal As System.Windows.Forms.TextBox
	Public WithEvents txref2017 As System.Windows.Forms.TextBox
	Public WithEvents coefneutrtse As System.Windows.Forms.TextBox
	Public WithEvents coefneutrcom As System.Windows.Forms.TextBox
	Public WithEvents txmajoths As System.Windows.Forms.TextBox
	Public WithEvents txgemapi As System.Windows.Forms.TextBox
	Public WithEvents txtsegp As System.Windows.Forms.TextBox
	Public WithEvents txtsen As System.Windows.Forms.TextBox
	Public WithEvents dtmajo2 As System.Windows.Forms.TextBox
	Public WithEvents dtrecouv2 As System.Windows.Forms.TextBox
	Public WithEvents numrol2 As System.Windows.Forms.TextBox
	Public WithEvents txdpt As System.Windows.Forms.TextBox
	Public WithEvents txtse As System.Windows.Forms.TextBox
	Public WithEvents txgrp As System.Windows.Forms.TextBox
	Public WithEvents txsynd As System.Windows.Forms.TextBox
	Public WithEvents ccodir As System.Windows.Forms.TextBox
	Public WithEvents ccocom As System.Windows.Forms.TextBox
	Public WithEvents typgrp As System.Windows.Forms.TextBox
	Public WithEvents numgrp As System.Windows.Forms.TextBox
	Public WithEvents typtrait As System.Windows.Forms.TextBox
	Public WithEvents libcom As System.Windows.Forms.TextBox
	Public WithEvents numrol1 As System.Windows.Forms.TextBox
	Public WithEvents dtrecouv1 As System.Windows.Forms.TextBox
	Public WithEvents ifp As System.Windows.Forms.TextBox
	Public WithEvents ccodep As System.Windows.Forms.TextBox
	Public WithEvents libdir As System.Windows.Forms.TextBox
	Public WithEvents AnneeTrait As System.Windows.Forms.TextBox
	Public WithEvents libInterCo As System.Windows.Forms.TextBox
	Public WithEvents txcom As System.Windows.Forms.TextBox
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_29 As System.Windows.Forms.Label
	Public WithEvents lbl_txtsegp As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents lblccodir As System.Windows.Forms.Label
	Public WithEvents lblccocom As System.Windows.Forms.Label
	Public WithEvents lbltypgrp As System.Windows.Forms.Label
	Public WithEvents lbltyptrait As System.Windows.Forms.Label
	Public WithEvents lbllibcom As System.Windows.Forms.Label
	Public WithEvents lblnumrol As System.Windows.Forms.Label
	Public WithEvents lbldmer As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents lblLiccollec As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtsegp = New System.Windows.Forms.TextBox()
        Me._Label1_11 = New System.Windows.Forms.Label()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me._Label1_10 = New System.Windows.Forms.Label()
        Me._Label1_9 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.TxGlobal = New System.Windows.Forms.TextBox()
        Me.txref2017 = New System.Windows.Forms.TextBox()
        Me.coefneutrtse = New System.Windows.Forms.TextBox()
        Me.coefneutrcom = New System.Windows.Forms.TextBox()
        Me.txmajoths = New System.Windows.Forms.TextBox()
        Me.txgemapi = New System.Windows.Forms.TextBox()
        Me.txtsen = New System.Windows.Forms.TextBox()
        Me.dtmajo2 = New System.Windows.Forms.TextBox()
        Me.dtrecouv2 = New System.Windows.Forms.TextBox()
        Me.numrol2 = New System.Windows.Forms.TextBox()
        Me.txdpt = New System.Windows.Forms.TextBox()
        Me.txtse = New System.Windows.Forms.TextBox()
        Me.txgrp = New System.Windows.Forms.TextBox()
        Me.txsynd = New System.Windows.Forms.TextBox()
        Me.ccodir = New System.Windows.Forms.TextBox()
        Me.ccocom = New System.Windows.Forms.TextBox()
        Me.typgrp = New System.Windows.Forms.TextBox()
        Me.numgrp = New System.Windows.Forms.TextBox()
        Me.typtrait = New System.Windows.Forms.TextBox()
        Me.libcom = New System.Windows.Forms.TextBox()
        Me.numrol1 = New System.Windows.Forms.TextBox()
        Me.dtrecouv1 = New System.Windows.Forms.TextBox()
        Me.ifp = New System.Windows.Forms.TextBox()
        Me.ccodep = New System.Windows.Forms.TextBox()
        Me.libdir = New System.Windows.Forms.TextBox()
        Me.AnneeTrait = New System.Windows.Forms.TextBox()
        Me.libInterCo = New System.Windows.Forms.TextBox()
        Me.txcom = New System.Windows.Forms.TextBox()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._Label1_14 = New System.Windows.Forms.Label()
        Me._Label1_13 = New System.Windows.Forms.Label()
        Me._Label1_29 = New System.Windows.Forms.Label()
        Me.lbl_txtsegp = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me._Label1_6 = New System.Windows.Forms.Label()
        Me._Label1_7 = New System.Windows.Forms.Label()
        Me._Label1_8 = New System.Windows.Forms.Label()
        Me.lblccodir = New System.Windows.Forms.Label()
        Me.lblccocom = New System.Windows.Forms.Label()
        Me.lbltypgrp = New System.Windows.Forms.Label()
        Me.lbltyptrait = New System.Windows.Forms.Label()
        Me.lbllibcom = New System.Windows.Forms.Label()
        Me.lblnumrol = New System.Windows.Forms.Label()
        Me.lbldmer = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblLiccollec = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me.lblTitre = New System.Windows.Forms.Label()
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtmajo1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtsegp
        '
        Me.txtsegp.AcceptsReturn = True
        Me.txtsegp.BackColor = System.Drawing.SystemColors.Window
        Me.txtsegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsegp.Location = New System.Drawing.Point(556, 266)
        Me.txtsegp.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsegp.MaximumSize = New System.Drawing.Size(132, 24)
        Me.txtsegp.MaxLength = 0
        Me.txtsegp.Name = "txtsegp"
        Me.txtsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsegp.Size = New System.Drawing.Size(92, 22)
        Me.txtsegp.TabIndex = 47
        Me.txtsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtsegp, "TSE Grand Paris appliquée uniquement sur les  communes d'Ile-de-France")
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(747, 262)
        Me._Label1_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(97, 29)
        Me._Label1_11.TabIndex = 53
        Me._Label1_11.Text = "Majo THS"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_11, "Taxe Spéciale d'Equipement")
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(651, 262)
        Me._Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(97, 29)
        Me._Label1_4.TabIndex = 51
        Me._Label1_4.Text = "GEMAPI"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_4, "Taxe Spéciale d'Equipement")
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(875, 535)
        Me._Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(106, 51)
        Me._Label1_10.TabIndex = 46
        Me._Label1_10.Text = "TSE n"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_10, "Taxe Spéciale d'Equipement")
        Me._Label1_10.Visible = False
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(459, 262)
        Me._Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(97, 29)
        Me._Label1_9.TabIndex = 30
        Me._Label1_9.Text = "TSE*"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_9, "Taxe Spéciale d'Equipement")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_2, Me._Surface_1, Me._Surface_0, Me._Surface_3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1043, 606)
        Me.ShapeContainer1.TabIndex = 61
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(5, 195)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(628, 42)
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(5, 87)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(628, 106)
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(5, 24)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(628, 61)
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
        Me._Surface_3.Location = New System.Drawing.Point(5, 242)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(628, 68)
        '
        'TxGlobal
        '
        Me.TxGlobal.AcceptsReturn = True
        Me.TxGlobal.BackColor = System.Drawing.SystemColors.Window
        Me.TxGlobal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxGlobal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxGlobal.Location = New System.Drawing.Point(371, 564)
        Me.TxGlobal.Margin = New System.Windows.Forms.Padding(4)
        Me.TxGlobal.MaxLength = 0
        Me.TxGlobal.Name = "TxGlobal"
        Me.TxGlobal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxGlobal.Size = New System.Drawing.Size(141, 22)
        Me.TxGlobal.TabIndex = 59
        Me.TxGlobal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxGlobal.Visible = False
        '
        'txref2017
        '
        Me.txref2017.AcceptsReturn = True
        Me.txref2017.BackColor = System.Drawing.SystemColors.Window
        Me.txref2017.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txref2017.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txref2017.Location = New System.Drawing.Point(555, 554)
        Me.txref2017.Margin = New System.Windows.Forms.Padding(4)
        Me.txref2017.MaxLength = 0
        Me.txref2017.Name = "txref2017"
        Me.txref2017.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txref2017.Size = New System.Drawing.Size(141, 22)
        Me.txref2017.TabIndex = 58
        Me.txref2017.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txref2017.Visible = False
        '
        'coefneutrtse
        '
        Me.coefneutrtse.AcceptsReturn = True
        Me.coefneutrtse.BackColor = System.Drawing.SystemColors.Window
        Me.coefneutrtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.coefneutrtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.coefneutrtse.Location = New System.Drawing.Point(313, 354)
        Me.coefneutrtse.Margin = New System.Windows.Forms.Padding(4)
        Me.coefneutrtse.MaximumSize = New System.Drawing.Size(191, 23)
        Me.coefneutrtse.MaxLength = 0
        Me.coefneutrtse.Name = "coefneutrtse"
        Me.coefneutrtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.coefneutrtse.Size = New System.Drawing.Size(141, 22)
        Me.coefneutrtse.TabIndex = 56
        Me.coefneutrtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'coefneutrcom
        '
        Me.coefneutrcom.AcceptsReturn = True
        Me.coefneutrcom.BackColor = System.Drawing.SystemColors.Window
        Me.coefneutrcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.coefneutrcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.coefneutrcom.Location = New System.Drawing.Point(313, 327)
        Me.coefneutrcom.Margin = New System.Windows.Forms.Padding(4)
        Me.coefneutrcom.MaximumSize = New System.Drawing.Size(191, 23)
        Me.coefneutrcom.MaxLength = 0
        Me.coefneutrcom.Name = "coefneutrcom"
        Me.coefneutrcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.coefneutrcom.Size = New System.Drawing.Size(141, 22)
        Me.coefneutrcom.TabIndex = 54
        Me.coefneutrcom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txmajoths
        '
        Me.txmajoths.AcceptsReturn = True
        Me.txmajoths.BackColor = System.Drawing.SystemColors.Window
        Me.txmajoths.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txmajoths.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txmajoths.Location = New System.Drawing.Point(748, 266)
        Me.txmajoths.Margin = New System.Windows.Forms.Padding(4)
        Me.txmajoths.MaximumSize = New System.Drawing.Size(132, 24)
        Me.txmajoths.MaxLength = 0
        Me.txmajoths.Name = "txmajoths"
        Me.txmajoths.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txmajoths.Size = New System.Drawing.Size(92, 22)
        Me.txmajoths.TabIndex = 52
        Me.txmajoths.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txgemapi
        '
        Me.txgemapi.AcceptsReturn = True
        Me.txgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.txgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txgemapi.Location = New System.Drawing.Point(652, 266)
        Me.txgemapi.Margin = New System.Windows.Forms.Padding(4)
        Me.txgemapi.MaximumSize = New System.Drawing.Size(132, 24)
        Me.txgemapi.MaxLength = 0
        Me.txgemapi.Name = "txgemapi"
        Me.txgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txgemapi.Size = New System.Drawing.Size(92, 22)
        Me.txgemapi.TabIndex = 50
        Me.txgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtsen
        '
        Me.txtsen.AcceptsReturn = True
        Me.txtsen.BackColor = System.Drawing.SystemColors.Window
        Me.txtsen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsen.Location = New System.Drawing.Point(877, 561)
        Me.txtsen.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsen.MaxLength = 0
        Me.txtsen.Name = "txtsen"
        Me.txtsen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsen.Size = New System.Drawing.Size(101, 22)
        Me.txtsen.TabIndex = 45
        Me.txtsen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtsen.Visible = False
        '
        'dtmajo2
        '
        Me.dtmajo2.AcceptsReturn = True
        Me.dtmajo2.BackColor = System.Drawing.SystemColors.Window
        Me.dtmajo2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtmajo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dtmajo2.Location = New System.Drawing.Point(592, 408)
        Me.dtmajo2.MaxLength = 0
        Me.dtmajo2.Name = "dtmajo2"
        Me.dtmajo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtmajo2.Size = New System.Drawing.Size(79, 22)
        Me.dtmajo2.TabIndex = 41
        Me.dtmajo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dtmajo2.Visible = False
        '
        'dtrecouv2
        '
        Me.dtrecouv2.AcceptsReturn = True
        Me.dtrecouv2.BackColor = System.Drawing.SystemColors.Window
        Me.dtrecouv2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtrecouv2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dtrecouv2.Location = New System.Drawing.Point(560, 503)
        Me.dtrecouv2.Margin = New System.Windows.Forms.Padding(4)
        Me.dtrecouv2.MaxLength = 0
        Me.dtrecouv2.Name = "dtrecouv2"
        Me.dtrecouv2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtrecouv2.Size = New System.Drawing.Size(104, 22)
        Me.dtrecouv2.TabIndex = 40
        Me.dtrecouv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.dtrecouv2.Visible = False
        '
        'numrol2
        '
        Me.numrol2.AcceptsReturn = True
        Me.numrol2.BackColor = System.Drawing.SystemColors.Window
        Me.numrol2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numrol2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numrol2.Location = New System.Drawing.Point(335, 503)
        Me.numrol2.Margin = New System.Windows.Forms.Padding(4)
        Me.numrol2.MaxLength = 0
        Me.numrol2.Name = "numrol2"
        Me.numrol2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numrol2.Size = New System.Drawing.Size(75, 22)
        Me.numrol2.TabIndex = 39
        Me.numrol2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numrol2.Visible = False
        '
        'txdpt
        '
        Me.txdpt.AcceptsReturn = True
        Me.txdpt.BackColor = System.Drawing.SystemColors.Window
        Me.txdpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txdpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txdpt.Location = New System.Drawing.Point(741, 561)
        Me.txdpt.Margin = New System.Windows.Forms.Padding(4)
        Me.txdpt.MaxLength = 0
        Me.txdpt.Name = "txdpt"
        Me.txdpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txdpt.Size = New System.Drawing.Size(101, 22)
        Me.txdpt.TabIndex = 38
        Me.txdpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txdpt.Visible = False
        '
        'txtse
        '
        Me.txtse.AcceptsReturn = True
        Me.txtse.BackColor = System.Drawing.SystemColors.Window
        Me.txtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtse.Location = New System.Drawing.Point(460, 266)
        Me.txtse.Margin = New System.Windows.Forms.Padding(4)
        Me.txtse.MaximumSize = New System.Drawing.Size(132, 24)
        Me.txtse.MaxLength = 0
        Me.txtse.Name = "txtse"
        Me.txtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtse.Size = New System.Drawing.Size(92, 22)
        Me.txtse.TabIndex = 37
        Me.txtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txgrp
        '
        Me.txgrp.AcceptsReturn = True
        Me.txgrp.BackColor = System.Drawing.SystemColors.Window
        Me.txgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txgrp.Location = New System.Drawing.Point(364, 266)
        Me.txgrp.Margin = New System.Windows.Forms.Padding(4)
        Me.txgrp.MaximumSize = New System.Drawing.Size(132, 24)
        Me.txgrp.MaxLength = 0
        Me.txgrp.Name = "txgrp"
        Me.txgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txgrp.Size = New System.Drawing.Size(92, 22)
        Me.txgrp.TabIndex = 36
        Me.txgrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txsynd
        '
        Me.txsynd.AcceptsReturn = True
        Me.txsynd.BackColor = System.Drawing.SystemColors.Window
        Me.txsynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txsynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txsynd.Location = New System.Drawing.Point(268, 266)
        Me.txsynd.Margin = New System.Windows.Forms.Padding(4)
        Me.txsynd.MaximumSize = New System.Drawing.Size(132, 24)
        Me.txsynd.MaxLength = 0
        Me.txsynd.Name = "txsynd"
        Me.txsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txsynd.Size = New System.Drawing.Size(92, 22)
        Me.txsynd.TabIndex = 35
        Me.txsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccodir
        '
        Me.ccodir.AcceptsReturn = True
        Me.ccodir.BackColor = System.Drawing.SystemColors.Window
        Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodir.Location = New System.Drawing.Point(143, 112)
        Me.ccodir.Margin = New System.Windows.Forms.Padding(4)
        Me.ccodir.MaxLength = 0
        Me.ccodir.Name = "ccodir"
        Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodir.Size = New System.Drawing.Size(29, 22)
        Me.ccodir.TabIndex = 15
        '
        'ccocom
        '
        Me.ccocom.AcceptsReturn = True
        Me.ccocom.BackColor = System.Drawing.SystemColors.Window
        Me.ccocom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocom.Location = New System.Drawing.Point(101, 142)
        Me.ccocom.Margin = New System.Windows.Forms.Padding(4)
        Me.ccocom.MaxLength = 0
        Me.ccocom.Name = "ccocom"
        Me.ccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocom.Size = New System.Drawing.Size(68, 22)
        Me.ccocom.TabIndex = 14
        '
        'typgrp
        '
        Me.typgrp.AcceptsReturn = True
        Me.typgrp.BackColor = System.Drawing.SystemColors.Window
        Me.typgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typgrp.Location = New System.Drawing.Point(156, 170)
        Me.typgrp.Margin = New System.Windows.Forms.Padding(4)
        Me.typgrp.MaxLength = 0
        Me.typgrp.Name = "typgrp"
        Me.typgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typgrp.Size = New System.Drawing.Size(235, 22)
        Me.typgrp.TabIndex = 13
        '
        'numgrp
        '
        Me.numgrp.AcceptsReturn = True
        Me.numgrp.BackColor = System.Drawing.SystemColors.Window
        Me.numgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numgrp.Location = New System.Drawing.Point(101, 170)
        Me.numgrp.Margin = New System.Windows.Forms.Padding(4)
        Me.numgrp.MaxLength = 0
        Me.numgrp.Name = "numgrp"
        Me.numgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numgrp.Size = New System.Drawing.Size(51, 22)
        Me.numgrp.TabIndex = 12
        '
        'typtrait
        '
        Me.typtrait.AcceptsReturn = True
        Me.typtrait.BackColor = System.Drawing.SystemColors.Window
        Me.typtrait.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typtrait.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typtrait.Location = New System.Drawing.Point(160, 207)
        Me.typtrait.Margin = New System.Windows.Forms.Padding(4)
        Me.typtrait.MaxLength = 0
        Me.typtrait.Name = "typtrait"
        Me.typtrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typtrait.Size = New System.Drawing.Size(231, 22)
        Me.typtrait.TabIndex = 11
        '
        'libcom
        '
        Me.libcom.AcceptsReturn = True
        Me.libcom.BackColor = System.Drawing.SystemColors.Window
        Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libcom.Location = New System.Drawing.Point(463, 139)
        Me.libcom.Margin = New System.Windows.Forms.Padding(4)
        Me.libcom.MaxLength = 0
        Me.libcom.Name = "libcom"
        Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libcom.Size = New System.Drawing.Size(375, 22)
        Me.libcom.TabIndex = 10
        '
        'numrol1
        '
        Me.numrol1.AcceptsReturn = True
        Me.numrol1.BackColor = System.Drawing.SystemColors.Window
        Me.numrol1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numrol1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numrol1.Location = New System.Drawing.Point(261, 57)
        Me.numrol1.Margin = New System.Windows.Forms.Padding(4)
        Me.numrol1.MaxLength = 0
        Me.numrol1.Name = "numrol1"
        Me.numrol1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numrol1.Size = New System.Drawing.Size(75, 22)
        Me.numrol1.TabIndex = 9
        Me.numrol1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dtrecouv1
        '
        Me.dtrecouv1.AcceptsReturn = True
        Me.dtrecouv1.BackColor = System.Drawing.SystemColors.Window
        Me.dtrecouv1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtrecouv1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dtrecouv1.Location = New System.Drawing.Point(507, 57)
        Me.dtrecouv1.Margin = New System.Windows.Forms.Padding(4)
        Me.dtrecouv1.MaxLength = 0
        Me.dtrecouv1.Name = "dtrecouv1"
        Me.dtrecouv1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtrecouv1.Size = New System.Drawing.Size(104, 22)
        Me.dtrecouv1.TabIndex = 8
        Me.dtrecouv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ifp
        '
        Me.ifp.AcceptsReturn = True
        Me.ifp.BackColor = System.Drawing.SystemColors.Window
        Me.ifp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ifp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ifp.Location = New System.Drawing.Point(347, 140)
        Me.ifp.Margin = New System.Windows.Forms.Padding(4)
        Me.ifp.MaxLength = 0
        Me.ifp.Name = "ifp"
        Me.ifp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ifp.Size = New System.Drawing.Size(44, 22)
        Me.ifp.TabIndex = 6
        '
        'ccodep
        '
        Me.ccodep.AcceptsReturn = True
        Me.ccodep.BackColor = System.Drawing.SystemColors.Window
        Me.ccodep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodep.Location = New System.Drawing.Point(101, 112)
        Me.ccodep.Margin = New System.Windows.Forms.Padding(4)
        Me.ccodep.MaxLength = 0
        Me.ccodep.Name = "ccodep"
        Me.ccodep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodep.Size = New System.Drawing.Size(35, 22)
        Me.ccodep.TabIndex = 5
        '
        'libdir
        '
        Me.libdir.AcceptsReturn = True
        Me.libdir.BackColor = System.Drawing.SystemColors.Window
        Me.libdir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libdir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libdir.Location = New System.Drawing.Point(463, 112)
        Me.libdir.Margin = New System.Windows.Forms.Padding(4)
        Me.libdir.MaxLength = 0
        Me.libdir.Name = "libdir"
        Me.libdir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libdir.Size = New System.Drawing.Size(375, 22)
        Me.libdir.TabIndex = 4
        '
        'AnneeTrait
        '
        Me.AnneeTrait.AcceptsReturn = True
        Me.AnneeTrait.BackColor = System.Drawing.SystemColors.Window
        Me.AnneeTrait.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AnneeTrait.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AnneeTrait.Location = New System.Drawing.Point(85, 55)
        Me.AnneeTrait.Margin = New System.Windows.Forms.Padding(4)
        Me.AnneeTrait.MaxLength = 0
        Me.AnneeTrait.Name = "AnneeTrait"
        Me.AnneeTrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AnneeTrait.Size = New System.Drawing.Size(43, 22)
        Me.AnneeTrait.TabIndex = 3
        Me.AnneeTrait.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'libInterCo
        '
        Me.libInterCo.AcceptsReturn = True
        Me.libInterCo.BackColor = System.Drawing.SystemColors.Window
        Me.libInterCo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libInterCo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libInterCo.Location = New System.Drawing.Point(463, 170)
        Me.libInterCo.Margin = New System.Windows.Forms.Padding(4)
        Me.libInterCo.MaxLength = 0
        Me.libInterCo.Name = "libInterCo"
        Me.libInterCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libInterCo.Size = New System.Drawing.Size(375, 22)
        Me.libInterCo.TabIndex = 2
        '
        'txcom
        '
        Me.txcom.AcceptsReturn = True
        Me.txcom.BackColor = System.Drawing.SystemColors.Window
        Me.txcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txcom.Location = New System.Drawing.Point(172, 266)
        Me.txcom.Margin = New System.Windows.Forms.Padding(4)
        Me.txcom.MaximumSize = New System.Drawing.Size(132, 23)
        Me.txcom.MaxLength = 0
        Me.txcom.Name = "txcom"
        Me.txcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txcom.Size = New System.Drawing.Size(92, 22)
        Me.txcom.TabIndex = 1
        Me.txcom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(64, 561)
        Me._Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(453, 28)
        Me._Label1_1.TabIndex = 60
        Me._Label1_1.Text = "Taux global 2000 corrigé *"
        Me._Label1_1.Visible = False
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(7, 352)
        Me._Label1_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(453, 28)
        Me._Label1_14.TabIndex = 57
        Me._Label1_14.Text = "Coeff. de neutralisation TSE/GEMAPI"
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(7, 325)
        Me._Label1_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(453, 28)
        Me._Label1_13.TabIndex = 55
        Me._Label1_13.Text = "Coeff. de neutralisation Com/EPCI/Synd"
        '
        '_Label1_29
        '
        Me._Label1_29.BackColor = System.Drawing.Color.Transparent
        Me._Label1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_29, CType(29, Short))
        Me._Label1_29.Location = New System.Drawing.Point(11, 512)
        Me._Label1_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_29.Name = "_Label1_29"
        Me._Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_29.Size = New System.Drawing.Size(833, 38)
        Me._Label1_29.TabIndex = 49
        Me._Label1_29.Text = "* A Mayotte : Taux global 2014"
        Me._Label1_29.Visible = False
        '
        'lbl_txtsegp
        '
        Me.lbl_txtsegp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_txtsegp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_txtsegp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_txtsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_txtsegp.Location = New System.Drawing.Point(555, 262)
        Me.lbl_txtsegp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_txtsegp.Name = "lbl_txtsegp"
        Me.lbl_txtsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_txtsegp.Size = New System.Drawing.Size(97, 29)
        Me.lbl_txtsegp.TabIndex = 48
        Me.lbl_txtsegp.Text = "TSE Autres*"
        Me.lbl_txtsegp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(701, 498)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(136, 17)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Date limite paiement"
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(431, 498)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(129, 31)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Date de mise en recouvrement"
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(241, 500)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(88, 32)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Numéro du 2è rôle"
        Me.Label4.Visible = False
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(171, 262)
        Me._Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(97, 29)
        Me._Label1_5.TabIndex = 34
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(267, 262)
        Me._Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(97, 29)
        Me._Label1_6.TabIndex = 33
        Me._Label1_6.Text = "Syndicat"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(363, 262)
        Me._Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(97, 29)
        Me._Label1_7.TabIndex = 32
        Me._Label1_7.Text = "Inter-Co"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_8
        '
        Me._Label1_8.AutoSize = True
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(739, 535)
        Me._Label1_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(92, 19)
        Me._Label1_8.TabIndex = 31
        Me._Label1_8.Text = "Département"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_8.Visible = False
        '
        'lblccodir
        '
        Me.lblccodir.AutoSize = True
        Me.lblccodir.BackColor = System.Drawing.Color.Transparent
        Me.lblccodir.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblccodir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblccodir.Location = New System.Drawing.Point(16, 118)
        Me.lblccodir.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblccodir.MaximumSize = New System.Drawing.Size(68, 17)
        Me.lblccodir.Name = "lblccodir"
        Me.lblccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblccodir.Size = New System.Drawing.Size(64, 17)
        Me.lblccodir.TabIndex = 29
        Me.lblccodir.Text = "Direction"
        '
        'lblccocom
        '
        Me.lblccocom.AutoSize = True
        Me.lblccocom.BackColor = System.Drawing.Color.Transparent
        Me.lblccocom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblccocom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblccocom.Location = New System.Drawing.Point(16, 144)
        Me.lblccocom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblccocom.MaximumSize = New System.Drawing.Size(75, 17)
        Me.lblccocom.Name = "lblccocom"
        Me.lblccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblccocom.Size = New System.Drawing.Size(71, 17)
        Me.lblccocom.TabIndex = 28
        Me.lblccocom.Text = "Commune"
        '
        'lbltypgrp
        '
        Me.lbltypgrp.AutoSize = True
        Me.lbltypgrp.BackColor = System.Drawing.Color.Transparent
        Me.lbltypgrp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltypgrp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltypgrp.Location = New System.Drawing.Point(16, 174)
        Me.lbltypgrp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltypgrp.MaximumSize = New System.Drawing.Size(62, 17)
        Me.lbltypgrp.Name = "lbltypgrp"
        Me.lbltypgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltypgrp.Size = New System.Drawing.Size(58, 17)
        Me.lbltypgrp.TabIndex = 27
        Me.lbltypgrp.Text = "Inter-Co"
        '
        'lbltyptrait
        '
        Me.lbltyptrait.AutoSize = True
        Me.lbltyptrait.BackColor = System.Drawing.Color.Transparent
        Me.lbltyptrait.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltyptrait.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltyptrait.Location = New System.Drawing.Point(12, 208)
        Me.lbltyptrait.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbltyptrait.MaximumSize = New System.Drawing.Size(137, 17)
        Me.lbltyptrait.Name = "lbltyptrait"
        Me.lbltyptrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltyptrait.Size = New System.Drawing.Size(127, 17)
        Me.lbltyptrait.TabIndex = 26
        Me.lbltyptrait.Text = "Type de traitement"
        '
        'lbllibcom
        '
        Me.lbllibcom.AutoSize = True
        Me.lbllibcom.BackColor = System.Drawing.Color.Transparent
        Me.lbllibcom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllibcom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllibcom.Location = New System.Drawing.Point(408, 143)
        Me.lbllibcom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbllibcom.MaximumSize = New System.Drawing.Size(51, 17)
        Me.lbllibcom.Name = "lbllibcom"
        Me.lbllibcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllibcom.Size = New System.Drawing.Size(49, 17)
        Me.lbllibcom.TabIndex = 25
        Me.lbllibcom.Text = "Libellé"
        '
        'lblnumrol
        '
        Me.lblnumrol.BackColor = System.Drawing.Color.Transparent
        Me.lblnumrol.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblnumrol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblnumrol.Location = New System.Drawing.Point(167, 53)
        Me.lblnumrol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnumrol.Name = "lblnumrol"
        Me.lblnumrol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnumrol.Size = New System.Drawing.Size(97, 42)
        Me.lblnumrol.TabIndex = 24
        Me.lblnumrol.Text = "Numéro du rôle général"
        '
        'lbldmer
        '
        Me.lbldmer.BackColor = System.Drawing.Color.Transparent
        Me.lbldmer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbldmer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbldmer.Location = New System.Drawing.Point(403, 52)
        Me.lbldmer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbldmer.Name = "lbldmer"
        Me.lbldmer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbldmer.Size = New System.Drawing.Size(109, 31)
        Me.lbldmer.TabIndex = 23
        Me.lbldmer.Text = "Date de mise en recouvrement"
        '
        '_Label1_0
        '
        Me._Label1_0.AutoSize = True
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(269, 143)
        Me._Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_0.MaximumSize = New System.Drawing.Size(68, 17)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(65, 17)
        Me._Label1_0.TabIndex = 21
        Me._Label1_0.Text = "Code IFP"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(408, 114)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.MaximumSize = New System.Drawing.Size(51, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Libellé"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 52)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(79, 34)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Année imposition"
        '
        'lblLiccollec
        '
        Me.lblLiccollec.AutoSize = True
        Me.lblLiccollec.BackColor = System.Drawing.Color.Transparent
        Me.lblLiccollec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLiccollec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLiccollec.Location = New System.Drawing.Point(408, 172)
        Me.lblLiccollec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLiccollec.MaximumSize = New System.Drawing.Size(51, 17)
        Me.lblLiccollec.Name = "lblLiccollec"
        Me.lblLiccollec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLiccollec.Size = New System.Drawing.Size(49, 17)
        Me.lblLiccollec.TabIndex = 18
        Me.lblLiccollec.Text = "Libellé"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(7, 240)
        Me._Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(165, 23)
        Me._Label1_2.TabIndex = 17
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(7, 262)
        Me._Label1_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(165, 29)
        Me._Label1_3.TabIndex = 16
        Me._Label1_3.Text = "Taux d'imposition"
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
        Me.lblTitre.Size = New System.Drawing.Size(849, 23)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "COMMUNE IFP"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Surface
        '
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(12, 300)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(253, 25)
        Me.Label7.TabIndex = 146
        Me.Label7.Text = "* TSE = Taxe Spéciale d'Equipement"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(668, 53)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(96, 31)
        Me.Label8.TabIndex = 147
        Me.Label8.Text = "Date limite paiement"
        '
        'dtmajo1
        '
        Me.dtmajo1.AcceptsReturn = True
        Me.dtmajo1.BackColor = System.Drawing.SystemColors.Window
        Me.dtmajo1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtmajo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dtmajo1.Location = New System.Drawing.Point(734, 55)
        Me.dtmajo1.Margin = New System.Windows.Forms.Padding(4)
        Me.dtmajo1.MaxLength = 0
        Me.dtmajo1.Name = "dtmajo1"
        Me.dtmajo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtmajo1.Size = New System.Drawing.Size(104, 22)
        Me.dtmajo1.TabIndex = 148
        Me.dtmajo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(170, 240)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(97, 23)
        Me.Label9.TabIndex = 149
        Me.Label9.Text = "Commune"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(267, 240)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(97, 23)
        Me.Label10.TabIndex = 150
        Me.Label10.Text = "Syndicat"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(364, 240)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(97, 23)
        Me.Label11.TabIndex = 151
        Me.Label11.Text = "Inter-Co"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(459, 240)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(97, 23)
        Me.Label12.TabIndex = 152
        Me.Label12.Text = "TSE*"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Label12, "Taxe Spéciale d'Equipement")
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(555, 240)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(97, 23)
        Me.Label13.TabIndex = 153
        Me.Label13.Text = "TSE Autres*"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(651, 240)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(97, 23)
        Me.Label14.TabIndex = 154
        Me.Label14.Text = "GEMAPI"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Label14, "Taxe Spéciale d'Equipement")
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(747, 240)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(97, 23)
        Me.Label15.TabIndex = 155
        Me.Label15.Text = "Majo THS"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Label15, "Taxe Spéciale d'Equipement")
        '
        'frmCommuneTH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1043, 606)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtmajo1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxGlobal)
        Me.Controls.Add(Me.txref2017)
        Me.Controls.Add(Me.coefneutrtse)
        Me.Controls.Add(Me.coefneutrcom)
        Me.Controls.Add(Me.txmajoths)
        Me.Controls.Add(Me.txgemapi)
        Me.Controls.Add(Me.txtsegp)
        Me.Controls.Add(Me.txtsen)
        Me.Controls.Add(Me.dtmajo2)
        Me.Controls.Add(Me.dtrecouv2)
        Me.Controls.Add(Me.numrol2)
        Me.Controls.Add(Me.txdpt)
        Me.Controls.Add(Me.txtse)
        Me.Controls.Add(Me.txgrp)
        Me.Controls.Add(Me.txsynd)
        Me.Controls.Add(Me.ccodir)
        Me.Controls.Add(Me.ccocom)
        Me.Controls.Add(Me.typgrp)
        Me.Controls.Add(Me.numgrp)
        Me.Controls.Add(Me.typtrait)
        Me.Controls.Add(Me.libcom)
        Me.Controls.Add(Me.numrol1)
        Me.Controls.Add(Me.dtrecouv1)
        Me.Controls.Add(Me.ifp)
        Me.Controls.Add(Me.ccodep)
        Me.Controls.Add(Me.libdir)
        Me.Controls.Add(Me.AnneeTrait)
        Me.Controls.Add(Me.libInterCo)
        Me.Controls.Add(Me.txcom)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_29)
        Me.Controls.Add(Me.lbl_txtsegp)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me.lblccodir)
        Me.Controls.Add(Me.lblccocom)
        Me.Controls.Add(Me.lbltypgrp)
        Me.Controls.Add(Me.lbltyptrait)
        Me.Controls.Add(Me.lbllibcom)
        Me.Controls.Add(Me.lblnumrol)
        Me.Controls.Add(Me.lbldmer)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblLiccollec)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmCommuneTH"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents dtmajo1 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
#End Region
End Class
