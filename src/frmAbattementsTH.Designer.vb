<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbattementsTH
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
	Public WithEvents qagbsynd As System.Windows.Forms.TextBox
	Public WithEvents qagbsynd12 As System.Windows.Forms.TextBox
	Public WithEvents ASBtse As System.Windows.Forms.TextBox
	Public WithEvents APAC3tse As System.Windows.Forms.TextBox
	Public WithEvents APAC12tse As System.Windows.Forms.TextBox
	Public WithEvents AGBtse As System.Windows.Forms.TextBox
	Public WithEvents AGBsynd As System.Windows.Forms.TextBox
	Public WithEvents APAC12synd As System.Windows.Forms.TextBox
	Public WithEvents APAC3synd As System.Windows.Forms.TextBox
	Public WithEvents ASBsynd As System.Windows.Forms.TextBox
	Public WithEvents AGBcne As System.Windows.Forms.TextBox
	Public WithEvents APAC12cne As System.Windows.Forms.TextBox
	Public WithEvents APAC3cne As System.Windows.Forms.TextBox
	Public WithEvents ASBcne As System.Windows.Forms.TextBox
	Public WithEvents ASBinterco As System.Windows.Forms.TextBox
	Public WithEvents APAC3interco As System.Windows.Forms.TextBox
	Public WithEvents APAC12interco As System.Windows.Forms.TextBox
	Public WithEvents AGBinterco As System.Windows.Forms.TextBox
	Public WithEvents agbgemapi As System.Windows.Forms.TextBox
	Public WithEvents apacgemapi As System.Windows.Forms.TextBox
	Public WithEvents apac3gemapi As System.Windows.Forms.TextBox
	Public WithEvents asbgemapi As System.Windows.Forms.TextBox
	Public WithEvents qagbdptash As System.Windows.Forms.TextBox
	Public WithEvents qagbdptspec As System.Windows.Forms.TextBox
	Public WithEvents qagbdpt3 As System.Windows.Forms.TextBox
	Public WithEvents qagbdpt12 As System.Windows.Forms.TextBox
	Public WithEvents qagbdpt As System.Windows.Forms.TextBox
	Public WithEvents VLMDept As System.Windows.Forms.TextBox
	Public WithEvents libgemapi As System.Windows.Forms.TextBox
	Public WithEvents txgemapi As System.Windows.Forms.TextBox
	Public WithEvents vlmgemapi As System.Windows.Forms.TextBox
	Public WithEvents qagbgemapispec As System.Windows.Forms.TextBox
	Public WithEvents qagbgemapi3 As System.Windows.Forms.TextBox
	Public WithEvents qagbgemapi12 As System.Windows.Forms.TextBox
	Public WithEvents qagbgemapi As System.Windows.Forms.TextBox
	Public WithEvents qagbgemapiash As System.Windows.Forms.TextBox
	Public WithEvents txtsegp As System.Windows.Forms.TextBox
	Public WithEvents ccodir As System.Windows.Forms.TextBox
	Public WithEvents ccocom As System.Windows.Forms.TextBox
	Public WithEvents typgrp As System.Windows.Forms.TextBox
	Public WithEvents numgrp As System.Windows.Forms.TextBox
	Public WithEvents typtrait As System.Windows.Forms.TextBox
	Public WithEvents libcom As System.Windows.Forms.TextBox
	Public WithEvents ifp As System.Windows.Forms.TextBox
	Public WithEvents ccodep As System.Windows.Forms.TextBox
	Public WithEvents libdir As System.Windows.Forms.TextBox
	Public WithEvents libInterCo As System.Windows.Forms.TextBox
	Public WithEvents VLMcne As System.Windows.Forms.TextBox
	Public WithEvents VLMIC As System.Windows.Forms.TextBox
	Public WithEvents qagbgrp As System.Windows.Forms.TextBox
	Public WithEvents qagbgrp12 As System.Windows.Forms.TextBox
	Public WithEvents qagbgrp3 As System.Windows.Forms.TextBox
	Public WithEvents qagbgrpspec As System.Windows.Forms.TextBox
	Public WithEvents qagbcomspec As System.Windows.Forms.TextBox
	Public WithEvents qagbcom3 As System.Windows.Forms.TextBox
	Public WithEvents qagbcom12 As System.Windows.Forms.TextBox
	Public WithEvents qagbcom As System.Windows.Forms.TextBox
	Public WithEvents qagbcomash As System.Windows.Forms.TextBox
	Public WithEvents qagbgrpash As System.Windows.Forms.TextBox
	Public WithEvents qagbsyndash As System.Windows.Forms.TextBox
	Public WithEvents qagbsynd3 As System.Windows.Forms.TextBox
	Public WithEvents qagbsyndspec As System.Windows.Forms.TextBox
	Public WithEvents VLMsynd As System.Windows.Forms.TextBox
	Public WithEvents qagbtseash As System.Windows.Forms.TextBox
	Public WithEvents qagbtse As System.Windows.Forms.TextBox
	Public WithEvents qagbtse12 As System.Windows.Forms.TextBox
	Public WithEvents qagbtse3 As System.Windows.Forms.TextBox
	Public WithEvents qagbtsespec As System.Windows.Forms.TextBox
	Public WithEvents VLMtse As System.Windows.Forms.TextBox
	Public WithEvents txcom As System.Windows.Forms.TextBox
	Public WithEvents txsynd As System.Windows.Forms.TextBox
	Public WithEvents txgrp As System.Windows.Forms.TextBox
	Public WithEvents txtse As System.Windows.Forms.TextBox
	Public WithEvents qagbcomspecaj As System.Windows.Forms.TextBox
	Public WithEvents qagbcom3aj As System.Windows.Forms.TextBox
	Public WithEvents qagbcom12aj As System.Windows.Forms.TextBox
	Public WithEvents qagbcomaj As System.Windows.Forms.TextBox
	Public WithEvents qagbcomashaj As System.Windows.Forms.TextBox
	Public WithEvents ASBdept As System.Windows.Forms.TextBox
	Public WithEvents APAC3dept As System.Windows.Forms.TextBox
	Public WithEvents APAC12dept As System.Windows.Forms.TextBox
	Public WithEvents AGBdept As System.Windows.Forms.TextBox
	Public WithEvents _Label1_21 As System.Windows.Forms.Label
	Public WithEvents _Label1_20 As System.Windows.Forms.Label
	Public WithEvents _Label1_18 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_16 As System.Windows.Forms.Label
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _Label1_17 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents lblccodir As System.Windows.Forms.Label
	Public WithEvents lblccocom As System.Windows.Forms.Label
	Public WithEvents lbltypgrp As System.Windows.Forms.Label
	Public WithEvents lbltyptrait As System.Windows.Forms.Label
	Public WithEvents lbllibcom As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents lblLiccollec As System.Windows.Forms.Label
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _Label1_29 As System.Windows.Forms.Label
	Public WithEvents lblTitre As System.Windows.Forms.Label
	Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Surface As RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.qagbtseash = New System.Windows.Forms.TextBox
		Me.qagbtse = New System.Windows.Forms.TextBox
		Me.qagbtse12 = New System.Windows.Forms.TextBox
		Me.qagbtse3 = New System.Windows.Forms.TextBox
		Me.qagbtsespec = New System.Windows.Forms.TextBox
		Me.VLMtse = New System.Windows.Forms.TextBox
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_16 = New System.Windows.Forms.Label
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._Label1_17 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_14 = New System.Windows.Forms.Label
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.qagbsynd = New System.Windows.Forms.TextBox
		Me.qagbsynd12 = New System.Windows.Forms.TextBox
		Me.ASBtse = New System.Windows.Forms.TextBox
		Me.APAC3tse = New System.Windows.Forms.TextBox
		Me.APAC12tse = New System.Windows.Forms.TextBox
		Me.AGBtse = New System.Windows.Forms.TextBox
		Me.AGBsynd = New System.Windows.Forms.TextBox
		Me.APAC12synd = New System.Windows.Forms.TextBox
		Me.APAC3synd = New System.Windows.Forms.TextBox
		Me.ASBsynd = New System.Windows.Forms.TextBox
		Me.AGBcne = New System.Windows.Forms.TextBox
		Me.APAC12cne = New System.Windows.Forms.TextBox
		Me.APAC3cne = New System.Windows.Forms.TextBox
		Me.ASBcne = New System.Windows.Forms.TextBox
		Me.ASBinterco = New System.Windows.Forms.TextBox
		Me.APAC3interco = New System.Windows.Forms.TextBox
		Me.APAC12interco = New System.Windows.Forms.TextBox
		Me.AGBinterco = New System.Windows.Forms.TextBox
		Me.agbgemapi = New System.Windows.Forms.TextBox
		Me.apacgemapi = New System.Windows.Forms.TextBox
		Me.apac3gemapi = New System.Windows.Forms.TextBox
		Me.asbgemapi = New System.Windows.Forms.TextBox
		Me.qagbdptash = New System.Windows.Forms.TextBox
		Me.qagbdptspec = New System.Windows.Forms.TextBox
		Me.qagbdpt3 = New System.Windows.Forms.TextBox
		Me.qagbdpt12 = New System.Windows.Forms.TextBox
		Me.qagbdpt = New System.Windows.Forms.TextBox
		Me.VLMDept = New System.Windows.Forms.TextBox
		Me.libgemapi = New System.Windows.Forms.TextBox
		Me.txgemapi = New System.Windows.Forms.TextBox
		Me.vlmgemapi = New System.Windows.Forms.TextBox
		Me.qagbgemapispec = New System.Windows.Forms.TextBox
		Me.qagbgemapi3 = New System.Windows.Forms.TextBox
		Me.qagbgemapi12 = New System.Windows.Forms.TextBox
		Me.qagbgemapi = New System.Windows.Forms.TextBox
		Me.qagbgemapiash = New System.Windows.Forms.TextBox
		Me.txtsegp = New System.Windows.Forms.TextBox
		Me.ccodir = New System.Windows.Forms.TextBox
		Me.ccocom = New System.Windows.Forms.TextBox
		Me.typgrp = New System.Windows.Forms.TextBox
		Me.numgrp = New System.Windows.Forms.TextBox
		Me.typtrait = New System.Windows.Forms.TextBox
		Me.libcom = New System.Windows.Forms.TextBox
		Me.ifp = New System.Windows.Forms.TextBox
		Me.ccodep = New System.Windows.Forms.TextBox
		Me.libdir = New System.Windows.Forms.TextBox
		Me.libInterCo = New System.Windows.Forms.TextBox
		Me.VLMcne = New System.Windows.Forms.TextBox
		Me.VLMIC = New System.Windows.Forms.TextBox
		Me.qagbgrp = New System.Windows.Forms.TextBox
		Me.qagbgrp12 = New System.Windows.Forms.TextBox
		Me.qagbgrp3 = New System.Windows.Forms.TextBox
		Me.qagbgrpspec = New System.Windows.Forms.TextBox
		Me.qagbcomspec = New System.Windows.Forms.TextBox
		Me.qagbcom3 = New System.Windows.Forms.TextBox
		Me.qagbcom12 = New System.Windows.Forms.TextBox
		Me.qagbcom = New System.Windows.Forms.TextBox
		Me.qagbcomash = New System.Windows.Forms.TextBox
		Me.qagbgrpash = New System.Windows.Forms.TextBox
		Me.qagbsyndash = New System.Windows.Forms.TextBox
		Me.qagbsynd3 = New System.Windows.Forms.TextBox
		Me.qagbsyndspec = New System.Windows.Forms.TextBox
		Me.VLMsynd = New System.Windows.Forms.TextBox
		Me.txcom = New System.Windows.Forms.TextBox
		Me.txsynd = New System.Windows.Forms.TextBox
		Me.txgrp = New System.Windows.Forms.TextBox
		Me.txtse = New System.Windows.Forms.TextBox
		Me.qagbcomspecaj = New System.Windows.Forms.TextBox
		Me.qagbcom3aj = New System.Windows.Forms.TextBox
		Me.qagbcom12aj = New System.Windows.Forms.TextBox
		Me.qagbcomaj = New System.Windows.Forms.TextBox
		Me.qagbcomashaj = New System.Windows.Forms.TextBox
		Me.ASBdept = New System.Windows.Forms.TextBox
		Me.APAC3dept = New System.Windows.Forms.TextBox
		Me.APAC12dept = New System.Windows.Forms.TextBox
		Me.AGBdept = New System.Windows.Forms.TextBox
		Me._Label1_21 = New System.Windows.Forms.Label
		Me._Label1_20 = New System.Windows.Forms.Label
		Me._Label1_18 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me.lblccodir = New System.Windows.Forms.Label
		Me.lblccocom = New System.Windows.Forms.Label
		Me.lbltypgrp = New System.Windows.Forms.Label
		Me.lbltyptrait = New System.Windows.Forms.Label
		Me.lbllibcom = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.lblLiccollec = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Label1_29 = New System.Windows.Forms.Label
		Me.lblTitre = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New ZalmeTra.RectangleShapeArray(Me.components)
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'qagbtseash
        '
        Me.qagbtseash.AcceptsReturn = True
        Me.qagbtseash.BackColor = System.Drawing.SystemColors.Window
        Me.qagbtseash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbtseash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbtseash.Location = New System.Drawing.Point(707, 112)
        Me.qagbtseash.MaxLength = 0
        Me.qagbtseash.Name = "qagbtseash"
        Me.qagbtseash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbtseash.Size = New System.Drawing.Size(85, 20)
        Me.qagbtseash.TabIndex = 20
        Me.qagbtseash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.qagbtseash, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
                "es d'Ile-de-France")
        Me.qagbtseash.Visible = False
        '
        'qagbtse
        '
        Me.qagbtse.AcceptsReturn = True
        Me.qagbtse.BackColor = System.Drawing.SystemColors.Window
        Me.qagbtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbtse.Location = New System.Drawing.Point(707, 24)
        Me.qagbtse.MaxLength = 0
        Me.qagbtse.Name = "qagbtse"
        Me.qagbtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbtse.Size = New System.Drawing.Size(85, 20)
        Me.qagbtse.TabIndex = 19
        Me.qagbtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.qagbtse, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
                "es d'Ile-de-France")
        Me.qagbtse.Visible = False
        '
        'qagbtse12
        '
        Me.qagbtse12.AcceptsReturn = True
        Me.qagbtse12.BackColor = System.Drawing.SystemColors.Window
        Me.qagbtse12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbtse12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbtse12.Location = New System.Drawing.Point(707, 46)
        Me.qagbtse12.MaxLength = 0
        Me.qagbtse12.Name = "qagbtse12"
        Me.qagbtse12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbtse12.Size = New System.Drawing.Size(85, 20)
        Me.qagbtse12.TabIndex = 18
        Me.qagbtse12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.qagbtse12, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
                "es d'Ile-de-France")
        Me.qagbtse12.Visible = False
        '
        'qagbtse3
        '
        Me.qagbtse3.AcceptsReturn = True
        Me.qagbtse3.BackColor = System.Drawing.SystemColors.Window
        Me.qagbtse3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbtse3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbtse3.Location = New System.Drawing.Point(707, 68)
        Me.qagbtse3.MaxLength = 0
        Me.qagbtse3.Name = "qagbtse3"
        Me.qagbtse3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbtse3.Size = New System.Drawing.Size(85, 20)
        Me.qagbtse3.TabIndex = 17
        Me.qagbtse3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.qagbtse3, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
                "es d'Ile-de-France")
        Me.qagbtse3.Visible = False
        '
        'qagbtsespec
        '
        Me.qagbtsespec.AcceptsReturn = True
        Me.qagbtsespec.BackColor = System.Drawing.SystemColors.Window
        Me.qagbtsespec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbtsespec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbtsespec.Location = New System.Drawing.Point(707, 90)
        Me.qagbtsespec.MaxLength = 0
        Me.qagbtsespec.Name = "qagbtsespec"
        Me.qagbtsespec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbtsespec.Size = New System.Drawing.Size(85, 20)
        Me.qagbtsespec.TabIndex = 16
        Me.qagbtsespec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.qagbtsespec, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
                "es d'Ile-de-France")
        Me.qagbtsespec.Visible = False
        '
        'VLMtse
        '
        Me.VLMtse.AcceptsReturn = True
        Me.VLMtse.BackColor = System.Drawing.SystemColors.Window
        Me.VLMtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VLMtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VLMtse.Location = New System.Drawing.Point(355, 146)
        Me.VLMtse.MaxLength = 0
        Me.VLMtse.Name = "VLMtse"
        Me.VLMtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VLMtse.Size = New System.Drawing.Size(85, 20)
        Me.VLMtse.TabIndex = 15
        Me.VLMtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.VLMtse, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
                "es d'Ile-de-France")
        Me.VLMtse.Visible = False
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_3, CType(3, Short))
        Me._Label1_3.Location = New System.Drawing.Point(124, 496)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(584, 22)
        Me._Label1_3.TabIndex = 109
        Me._Label1_3.Text = "Abattements 2003/N **"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_3, "Voir la documentation de VisuSolmeVan pour l'explication des valeurs ci-dessous")
        Me._Label1_3.Visible = False
        '
        '_Label1_16
        '
        Me._Label1_16.AutoSize = True
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(104, 561)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(79, 15)
        Me._Label1_16.TabIndex = 108
        Me._Label1_16.Text = "Quotité PAC3+"
        Me.ToolTip1.SetToolTip(Me._Label1_16, "PAC3+ = Abattement pour les Personnes à Charge de rang 3 et plus")
        Me._Label1_16.Visible = False
        '
        '_Label1_13
        '
        Me._Label1_13.AutoSize = True
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(104, 583)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(67, 15)
        Me._Label1_13.TabIndex = 107
        Me._Label1_13.Text = "Quotité ASB"
        Me.ToolTip1.SetToolTip(Me._Label1_13, "ASB = Abattement Spécial à la Base")
        Me._Label1_13.Visible = False
        '
        '_Label1_17
        '
        Me._Label1_17.AutoSize = True
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(104, 539)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(79, 15)
        Me._Label1_17.TabIndex = 106
        Me._Label1_17.Text = "Quotité PAC12"
        Me.ToolTip1.SetToolTip(Me._Label1_17, "PAC12 = Abattement pour les Personnes à Charge de rang 1 et 2")
        Me._Label1_17.Visible = False
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(104, 517)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(637, 23)
        Me._Label1_4.TabIndex = 105
        Me._Label1_4.Text = "Quotité AGB"
        Me.ToolTip1.SetToolTip(Me._Label1_4, "AGB = Abattement Général à la Base")
        Me._Label1_4.Visible = False
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(24, 456)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(109, 153)
        Me._Label1_8.TabIndex = 84
        Me._Label1_8.Text = "Départ. val. 2010"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_8, "Département données de 2010")
        Me._Label1_8.Visible = False
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(0, 144)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(637, 23)
        Me._Label1_15.TabIndex = 57
        Me._Label1_15.Text = "VLM"
        Me.ToolTip1.SetToolTip(Me._Label1_15, "VLM = Valeur locative moyenne")
        Me._Label1_15.Visible = False
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(0, 232)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(637, 23)
        Me._Label1_12.TabIndex = 53
        Me._Label1_12.Text = "Quotité ASB"
        Me.ToolTip1.SetToolTip(Me._Label1_12, "ASB = Abattement Spécial à la Base")
        Me._Label1_12.Visible = False
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(0, 210)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(637, 23)
        Me._Label1_11.TabIndex = 52
        Me._Label1_11.Text = "Quotité PAC3+"
        Me.ToolTip1.SetToolTip(Me._Label1_11, "PAC3+ = Personnes à Charge de rang 3 et plus")
        Me._Label1_11.Visible = False
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(0, 188)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(637, 23)
        Me._Label1_10.TabIndex = 51
        Me._Label1_10.Text = "Quotité PAC12"
        Me.ToolTip1.SetToolTip(Me._Label1_10, "PAC12 = Personnes à Charge de rang 1 et 2")
        Me._Label1_10.Visible = False
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(0, 166)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(637, 23)
        Me._Label1_1.TabIndex = 50
        Me._Label1_1.Text = "Quotité AGB"
        Me.ToolTip1.SetToolTip(Me._Label1_1, "AGB = Abattement Général à la Base")
        Me._Label1_1.Visible = False
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(0, 254)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(637, 23)
        Me._Label1_14.TabIndex = 49
        Me._Label1_14.Text = "Quotité ASH"
        Me.ToolTip1.SetToolTip(Me._Label1_14, "ASH = Abatt Spécial Handicapé")
        Me._Label1_14.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(797, 617)
        Me.ShapeContainer1.TabIndex = 113
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(0, 24)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(637, 98)
        Me._Surface_1.Visible = False
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(0, 124)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(637, 264)
        Me._Surface_2.Visible = False
        '
        'qagbsynd
        '
        Me.qagbsynd.AcceptsReturn = True
        Me.qagbsynd.BackColor = System.Drawing.SystemColors.Window
        Me.qagbsynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbsynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbsynd.Location = New System.Drawing.Point(178, 168)
        Me.qagbsynd.MaxLength = 0
        Me.qagbsynd.Name = "qagbsynd"
        Me.qagbsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbsynd.Size = New System.Drawing.Size(85, 20)
        Me.qagbsynd.TabIndex = 25
        Me.qagbsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbsynd.Visible = False
        '
        'qagbsynd12
        '
        Me.qagbsynd12.AcceptsReturn = True
        Me.qagbsynd12.BackColor = System.Drawing.SystemColors.Window
        Me.qagbsynd12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbsynd12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbsynd12.Location = New System.Drawing.Point(178, 190)
        Me.qagbsynd12.MaxLength = 0
        Me.qagbsynd12.Name = "qagbsynd12"
        Me.qagbsynd12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbsynd12.Size = New System.Drawing.Size(85, 20)
        Me.qagbsynd12.TabIndex = 24
        Me.qagbsynd12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbsynd12.Visible = False
        '
        'ASBtse
        '
        Me.ASBtse.AcceptsReturn = True
        Me.ASBtse.BackColor = System.Drawing.SystemColors.Window
        Me.ASBtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ASBtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ASBtse.Location = New System.Drawing.Point(459, 585)
        Me.ASBtse.MaxLength = 0
        Me.ASBtse.Name = "ASBtse"
        Me.ASBtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ASBtse.Size = New System.Drawing.Size(85, 20)
        Me.ASBtse.TabIndex = 104
        Me.ASBtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ASBtse.Visible = False
        '
        'APAC3tse
        '
        Me.APAC3tse.AcceptsReturn = True
        Me.APAC3tse.BackColor = System.Drawing.SystemColors.Window
        Me.APAC3tse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC3tse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC3tse.Location = New System.Drawing.Point(459, 563)
        Me.APAC3tse.MaxLength = 0
        Me.APAC3tse.Name = "APAC3tse"
        Me.APAC3tse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC3tse.Size = New System.Drawing.Size(85, 20)
        Me.APAC3tse.TabIndex = 103
        Me.APAC3tse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC3tse.Visible = False
        '
        'APAC12tse
        '
        Me.APAC12tse.AcceptsReturn = True
        Me.APAC12tse.BackColor = System.Drawing.SystemColors.Window
        Me.APAC12tse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC12tse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC12tse.Location = New System.Drawing.Point(459, 541)
        Me.APAC12tse.MaxLength = 0
        Me.APAC12tse.Name = "APAC12tse"
        Me.APAC12tse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC12tse.Size = New System.Drawing.Size(85, 20)
        Me.APAC12tse.TabIndex = 102
        Me.APAC12tse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC12tse.Visible = False
        '
        'AGBtse
        '
        Me.AGBtse.AcceptsReturn = True
        Me.AGBtse.BackColor = System.Drawing.SystemColors.Window
        Me.AGBtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AGBtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AGBtse.Location = New System.Drawing.Point(459, 519)
        Me.AGBtse.MaxLength = 0
        Me.AGBtse.Name = "AGBtse"
        Me.AGBtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AGBtse.Size = New System.Drawing.Size(85, 20)
        Me.AGBtse.TabIndex = 101
        Me.AGBtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AGBtse.Visible = False
        '
        'AGBsynd
        '
        Me.AGBsynd.AcceptsReturn = True
        Me.AGBsynd.BackColor = System.Drawing.SystemColors.Window
        Me.AGBsynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AGBsynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AGBsynd.Location = New System.Drawing.Point(282, 519)
        Me.AGBsynd.MaxLength = 0
        Me.AGBsynd.Name = "AGBsynd"
        Me.AGBsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AGBsynd.Size = New System.Drawing.Size(85, 20)
        Me.AGBsynd.TabIndex = 100
        Me.AGBsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AGBsynd.Visible = False
        '
        'APAC12synd
        '
        Me.APAC12synd.AcceptsReturn = True
        Me.APAC12synd.BackColor = System.Drawing.SystemColors.Window
        Me.APAC12synd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC12synd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC12synd.Location = New System.Drawing.Point(282, 541)
        Me.APAC12synd.MaxLength = 0
        Me.APAC12synd.Name = "APAC12synd"
        Me.APAC12synd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC12synd.Size = New System.Drawing.Size(85, 20)
        Me.APAC12synd.TabIndex = 99
        Me.APAC12synd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC12synd.Visible = False
        '
        'APAC3synd
        '
        Me.APAC3synd.AcceptsReturn = True
        Me.APAC3synd.BackColor = System.Drawing.SystemColors.Window
        Me.APAC3synd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC3synd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC3synd.Location = New System.Drawing.Point(282, 563)
        Me.APAC3synd.MaxLength = 0
        Me.APAC3synd.Name = "APAC3synd"
        Me.APAC3synd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC3synd.Size = New System.Drawing.Size(85, 20)
        Me.APAC3synd.TabIndex = 98
        Me.APAC3synd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC3synd.Visible = False
        '
        'ASBsynd
        '
        Me.ASBsynd.AcceptsReturn = True
        Me.ASBsynd.BackColor = System.Drawing.SystemColors.Window
        Me.ASBsynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ASBsynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ASBsynd.Location = New System.Drawing.Point(282, 585)
        Me.ASBsynd.MaxLength = 0
        Me.ASBsynd.Name = "ASBsynd"
        Me.ASBsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ASBsynd.Size = New System.Drawing.Size(85, 20)
        Me.ASBsynd.TabIndex = 97
        Me.ASBsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ASBsynd.Visible = False
        '
        'AGBcne
        '
        Me.AGBcne.AcceptsReturn = True
        Me.AGBcne.BackColor = System.Drawing.SystemColors.Window
        Me.AGBcne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AGBcne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AGBcne.Location = New System.Drawing.Point(194, 519)
        Me.AGBcne.MaxLength = 0
        Me.AGBcne.Name = "AGBcne"
        Me.AGBcne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AGBcne.Size = New System.Drawing.Size(85, 20)
        Me.AGBcne.TabIndex = 96
        Me.AGBcne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AGBcne.Visible = False
        '
        'APAC12cne
        '
        Me.APAC12cne.AcceptsReturn = True
        Me.APAC12cne.BackColor = System.Drawing.SystemColors.Window
        Me.APAC12cne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC12cne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC12cne.Location = New System.Drawing.Point(194, 541)
        Me.APAC12cne.MaxLength = 0
        Me.APAC12cne.Name = "APAC12cne"
        Me.APAC12cne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC12cne.Size = New System.Drawing.Size(85, 20)
        Me.APAC12cne.TabIndex = 95
        Me.APAC12cne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC12cne.Visible = False
        '
        'APAC3cne
        '
        Me.APAC3cne.AcceptsReturn = True
        Me.APAC3cne.BackColor = System.Drawing.SystemColors.Window
        Me.APAC3cne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC3cne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC3cne.Location = New System.Drawing.Point(194, 563)
        Me.APAC3cne.MaxLength = 0
        Me.APAC3cne.Name = "APAC3cne"
        Me.APAC3cne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC3cne.Size = New System.Drawing.Size(85, 20)
        Me.APAC3cne.TabIndex = 94
        Me.APAC3cne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC3cne.Visible = False
        '
        'ASBcne
        '
        Me.ASBcne.AcceptsReturn = True
        Me.ASBcne.BackColor = System.Drawing.SystemColors.Window
        Me.ASBcne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ASBcne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ASBcne.Location = New System.Drawing.Point(194, 585)
        Me.ASBcne.MaxLength = 0
        Me.ASBcne.Name = "ASBcne"
        Me.ASBcne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ASBcne.Size = New System.Drawing.Size(85, 20)
        Me.ASBcne.TabIndex = 93
        Me.ASBcne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ASBcne.Visible = False
        '
        'ASBinterco
        '
        Me.ASBinterco.AcceptsReturn = True
        Me.ASBinterco.BackColor = System.Drawing.SystemColors.Window
        Me.ASBinterco.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ASBinterco.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ASBinterco.Location = New System.Drawing.Point(371, 585)
        Me.ASBinterco.MaxLength = 0
        Me.ASBinterco.Name = "ASBinterco"
        Me.ASBinterco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ASBinterco.Size = New System.Drawing.Size(85, 20)
        Me.ASBinterco.TabIndex = 92
        Me.ASBinterco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ASBinterco.Visible = False
        '
        'APAC3interco
        '
        Me.APAC3interco.AcceptsReturn = True
        Me.APAC3interco.BackColor = System.Drawing.SystemColors.Window
        Me.APAC3interco.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC3interco.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC3interco.Location = New System.Drawing.Point(371, 563)
        Me.APAC3interco.MaxLength = 0
        Me.APAC3interco.Name = "APAC3interco"
        Me.APAC3interco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC3interco.Size = New System.Drawing.Size(85, 20)
        Me.APAC3interco.TabIndex = 91
        Me.APAC3interco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC3interco.Visible = False
        '
        'APAC12interco
        '
        Me.APAC12interco.AcceptsReturn = True
        Me.APAC12interco.BackColor = System.Drawing.SystemColors.Window
        Me.APAC12interco.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC12interco.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC12interco.Location = New System.Drawing.Point(371, 541)
        Me.APAC12interco.MaxLength = 0
        Me.APAC12interco.Name = "APAC12interco"
        Me.APAC12interco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC12interco.Size = New System.Drawing.Size(85, 20)
        Me.APAC12interco.TabIndex = 90
        Me.APAC12interco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC12interco.Visible = False
        '
        'AGBinterco
        '
        Me.AGBinterco.AcceptsReturn = True
        Me.AGBinterco.BackColor = System.Drawing.SystemColors.Window
        Me.AGBinterco.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AGBinterco.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AGBinterco.Location = New System.Drawing.Point(371, 519)
        Me.AGBinterco.MaxLength = 0
        Me.AGBinterco.Name = "AGBinterco"
        Me.AGBinterco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AGBinterco.Size = New System.Drawing.Size(85, 20)
        Me.AGBinterco.TabIndex = 89
        Me.AGBinterco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AGBinterco.Visible = False
        '
        'agbgemapi
        '
        Me.agbgemapi.AcceptsReturn = True
        Me.agbgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.agbgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.agbgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.agbgemapi.Location = New System.Drawing.Point(546, 519)
        Me.agbgemapi.MaxLength = 0
        Me.agbgemapi.Name = "agbgemapi"
        Me.agbgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.agbgemapi.Size = New System.Drawing.Size(85, 20)
        Me.agbgemapi.TabIndex = 88
        Me.agbgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.agbgemapi.Visible = False
        '
        'apacgemapi
        '
        Me.apacgemapi.AcceptsReturn = True
        Me.apacgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.apacgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.apacgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.apacgemapi.Location = New System.Drawing.Point(546, 541)
        Me.apacgemapi.MaxLength = 0
        Me.apacgemapi.Name = "apacgemapi"
        Me.apacgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.apacgemapi.Size = New System.Drawing.Size(85, 20)
        Me.apacgemapi.TabIndex = 87
        Me.apacgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.apacgemapi.Visible = False
        '
        'apac3gemapi
        '
        Me.apac3gemapi.AcceptsReturn = True
        Me.apac3gemapi.BackColor = System.Drawing.SystemColors.Window
        Me.apac3gemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.apac3gemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.apac3gemapi.Location = New System.Drawing.Point(546, 563)
        Me.apac3gemapi.MaxLength = 0
        Me.apac3gemapi.Name = "apac3gemapi"
        Me.apac3gemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.apac3gemapi.Size = New System.Drawing.Size(85, 20)
        Me.apac3gemapi.TabIndex = 86
        Me.apac3gemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.apac3gemapi.Visible = False
        '
        'asbgemapi
        '
        Me.asbgemapi.AcceptsReturn = True
        Me.asbgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.asbgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.asbgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.asbgemapi.Location = New System.Drawing.Point(546, 585)
        Me.asbgemapi.MaxLength = 0
        Me.asbgemapi.Name = "asbgemapi"
        Me.asbgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.asbgemapi.Size = New System.Drawing.Size(85, 20)
        Me.asbgemapi.TabIndex = 85
        Me.asbgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.asbgemapi.Visible = False
        '
        'qagbdptash
        '
        Me.qagbdptash.AcceptsReturn = True
        Me.qagbdptash.BackColor = System.Drawing.SystemColors.Window
        Me.qagbdptash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbdptash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbdptash.Location = New System.Drawing.Point(37, 588)
        Me.qagbdptash.MaxLength = 0
        Me.qagbdptash.Name = "qagbdptash"
        Me.qagbdptash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbdptash.Size = New System.Drawing.Size(85, 20)
        Me.qagbdptash.TabIndex = 83
        Me.qagbdptash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbdptash.Visible = False
        '
        'qagbdptspec
        '
        Me.qagbdptspec.AcceptsReturn = True
        Me.qagbdptspec.BackColor = System.Drawing.SystemColors.Window
        Me.qagbdptspec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbdptspec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbdptspec.Location = New System.Drawing.Point(37, 566)
        Me.qagbdptspec.MaxLength = 0
        Me.qagbdptspec.Name = "qagbdptspec"
        Me.qagbdptspec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbdptspec.Size = New System.Drawing.Size(85, 20)
        Me.qagbdptspec.TabIndex = 82
        Me.qagbdptspec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbdptspec.Visible = False
        '
        'qagbdpt3
        '
        Me.qagbdpt3.AcceptsReturn = True
        Me.qagbdpt3.BackColor = System.Drawing.SystemColors.Window
        Me.qagbdpt3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbdpt3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbdpt3.Location = New System.Drawing.Point(37, 544)
        Me.qagbdpt3.MaxLength = 0
        Me.qagbdpt3.Name = "qagbdpt3"
        Me.qagbdpt3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbdpt3.Size = New System.Drawing.Size(85, 20)
        Me.qagbdpt3.TabIndex = 81
        Me.qagbdpt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbdpt3.Visible = False
        '
        'qagbdpt12
        '
        Me.qagbdpt12.AcceptsReturn = True
        Me.qagbdpt12.BackColor = System.Drawing.SystemColors.Window
        Me.qagbdpt12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbdpt12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbdpt12.Location = New System.Drawing.Point(37, 522)
        Me.qagbdpt12.MaxLength = 0
        Me.qagbdpt12.Name = "qagbdpt12"
        Me.qagbdpt12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbdpt12.Size = New System.Drawing.Size(85, 20)
        Me.qagbdpt12.TabIndex = 80
        Me.qagbdpt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbdpt12.Visible = False
        '
        'qagbdpt
        '
        Me.qagbdpt.AcceptsReturn = True
        Me.qagbdpt.BackColor = System.Drawing.SystemColors.Window
        Me.qagbdpt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbdpt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbdpt.Location = New System.Drawing.Point(37, 500)
        Me.qagbdpt.MaxLength = 0
        Me.qagbdpt.Name = "qagbdpt"
        Me.qagbdpt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbdpt.Size = New System.Drawing.Size(85, 20)
        Me.qagbdpt.TabIndex = 79
        Me.qagbdpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbdpt.Visible = False
        '
        'VLMDept
        '
        Me.VLMDept.AcceptsReturn = True
        Me.VLMDept.BackColor = System.Drawing.SystemColors.Window
        Me.VLMDept.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VLMDept.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VLMDept.Location = New System.Drawing.Point(37, 478)
        Me.VLMDept.MaxLength = 0
        Me.VLMDept.Name = "VLMDept"
        Me.VLMDept.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VLMDept.Size = New System.Drawing.Size(85, 20)
        Me.VLMDept.TabIndex = 78
        Me.VLMDept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VLMDept.Visible = False
        '
        'libgemapi
        '
        Me.libgemapi.AcceptsReturn = True
        Me.libgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.libgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libgemapi.Location = New System.Drawing.Point(696, 536)
        Me.libgemapi.MaxLength = 0
        Me.libgemapi.Name = "libgemapi"
        Me.libgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libgemapi.Size = New System.Drawing.Size(73, 20)
        Me.libgemapi.TabIndex = 76
        Me.libgemapi.Visible = False
        '
        'txgemapi
        '
        Me.txgemapi.AcceptsReturn = True
        Me.txgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.txgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txgemapi.Location = New System.Drawing.Point(608, 576)
        Me.txgemapi.MaxLength = 0
        Me.txgemapi.Name = "txgemapi"
        Me.txgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txgemapi.Size = New System.Drawing.Size(77, 20)
        Me.txgemapi.TabIndex = 75
        Me.txgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txgemapi.Visible = False
        '
        'vlmgemapi
        '
        Me.vlmgemapi.AcceptsReturn = True
        Me.vlmgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.vlmgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vlmgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vlmgemapi.Location = New System.Drawing.Point(442, 146)
        Me.vlmgemapi.MaxLength = 0
        Me.vlmgemapi.Name = "vlmgemapi"
        Me.vlmgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vlmgemapi.Size = New System.Drawing.Size(85, 20)
        Me.vlmgemapi.TabIndex = 74
        Me.vlmgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.vlmgemapi.Visible = False
        '
        'qagbgemapispec
        '
        Me.qagbgemapispec.AcceptsReturn = True
        Me.qagbgemapispec.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgemapispec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgemapispec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgemapispec.Location = New System.Drawing.Point(442, 234)
        Me.qagbgemapispec.MaxLength = 0
        Me.qagbgemapispec.Name = "qagbgemapispec"
        Me.qagbgemapispec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgemapispec.Size = New System.Drawing.Size(85, 20)
        Me.qagbgemapispec.TabIndex = 73
        Me.qagbgemapispec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgemapispec.Visible = False
        '
        'qagbgemapi3
        '
        Me.qagbgemapi3.AcceptsReturn = True
        Me.qagbgemapi3.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgemapi3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgemapi3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgemapi3.Location = New System.Drawing.Point(442, 212)
        Me.qagbgemapi3.MaxLength = 0
        Me.qagbgemapi3.Name = "qagbgemapi3"
        Me.qagbgemapi3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgemapi3.Size = New System.Drawing.Size(85, 20)
        Me.qagbgemapi3.TabIndex = 72
        Me.qagbgemapi3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgemapi3.Visible = False
        '
        'qagbgemapi12
        '
        Me.qagbgemapi12.AcceptsReturn = True
        Me.qagbgemapi12.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgemapi12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgemapi12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgemapi12.Location = New System.Drawing.Point(442, 190)
        Me.qagbgemapi12.MaxLength = 0
        Me.qagbgemapi12.Name = "qagbgemapi12"
        Me.qagbgemapi12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgemapi12.Size = New System.Drawing.Size(85, 20)
        Me.qagbgemapi12.TabIndex = 71
        Me.qagbgemapi12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgemapi12.Visible = False
        '
        'qagbgemapi
        '
        Me.qagbgemapi.AcceptsReturn = True
        Me.qagbgemapi.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgemapi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgemapi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgemapi.Location = New System.Drawing.Point(442, 168)
        Me.qagbgemapi.MaxLength = 0
        Me.qagbgemapi.Name = "qagbgemapi"
        Me.qagbgemapi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgemapi.Size = New System.Drawing.Size(85, 20)
        Me.qagbgemapi.TabIndex = 70
        Me.qagbgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgemapi.Visible = False
        '
        'qagbgemapiash
        '
        Me.qagbgemapiash.AcceptsReturn = True
        Me.qagbgemapiash.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgemapiash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgemapiash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgemapiash.Location = New System.Drawing.Point(442, 256)
        Me.qagbgemapiash.MaxLength = 0
        Me.qagbgemapiash.Name = "qagbgemapiash"
        Me.qagbgemapiash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgemapiash.Size = New System.Drawing.Size(85, 20)
        Me.qagbgemapiash.TabIndex = 69
        Me.qagbgemapiash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgemapiash.Visible = False
        '
        'txtsegp
        '
        Me.txtsegp.AcceptsReturn = True
        Me.txtsegp.BackColor = System.Drawing.SystemColors.Window
        Me.txtsegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtsegp.Location = New System.Drawing.Point(528, 576)
        Me.txtsegp.MaxLength = 0
        Me.txtsegp.Name = "txtsegp"
        Me.txtsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsegp.Size = New System.Drawing.Size(77, 20)
        Me.txtsegp.TabIndex = 67
        Me.txtsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtsegp.Visible = False
        '
        'ccodir
        '
        Me.ccodir.AcceptsReturn = True
        Me.ccodir.BackColor = System.Drawing.SystemColors.Window
        Me.ccodir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodir.Location = New System.Drawing.Point(102, 28)
        Me.ccodir.MaxLength = 0
        Me.ccodir.Name = "ccodir"
        Me.ccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodir.Size = New System.Drawing.Size(23, 20)
        Me.ccodir.TabIndex = 48
        Me.ccodir.Visible = False
        '
        'ccocom
        '
        Me.ccocom.AcceptsReturn = True
        Me.ccocom.BackColor = System.Drawing.SystemColors.Window
        Me.ccocom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocom.Location = New System.Drawing.Point(71, 52)
        Me.ccocom.MaxLength = 0
        Me.ccocom.Name = "ccocom"
        Me.ccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocom.Size = New System.Drawing.Size(52, 20)
        Me.ccocom.TabIndex = 47
        Me.ccocom.Visible = False
        '
        'typgrp
        '
        Me.typgrp.AcceptsReturn = True
        Me.typgrp.BackColor = System.Drawing.SystemColors.Window
        Me.typgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typgrp.Location = New System.Drawing.Point(112, 75)
        Me.typgrp.MaxLength = 0
        Me.typgrp.Name = "typgrp"
        Me.typgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typgrp.Size = New System.Drawing.Size(177, 20)
        Me.typgrp.TabIndex = 46
        Me.typgrp.Visible = False
        '
        'numgrp
        '
        Me.numgrp.AcceptsReturn = True
        Me.numgrp.BackColor = System.Drawing.SystemColors.Window
        Me.numgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.numgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.numgrp.Location = New System.Drawing.Point(71, 75)
        Me.numgrp.MaxLength = 0
        Me.numgrp.Name = "numgrp"
        Me.numgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.numgrp.Size = New System.Drawing.Size(39, 20)
        Me.numgrp.TabIndex = 45
        Me.numgrp.Visible = False
        '
        'typtrait
        '
        Me.typtrait.AcceptsReturn = True
        Me.typtrait.BackColor = System.Drawing.SystemColors.Window
        Me.typtrait.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.typtrait.ForeColor = System.Drawing.SystemColors.WindowText
        Me.typtrait.Location = New System.Drawing.Point(117, 98)
        Me.typtrait.MaxLength = 0
        Me.typtrait.Name = "typtrait"
        Me.typtrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.typtrait.Size = New System.Drawing.Size(174, 20)
        Me.typtrait.TabIndex = 44
        Me.typtrait.Visible = False
        '
        'libcom
        '
        Me.libcom.AcceptsReturn = True
        Me.libcom.BackColor = System.Drawing.SystemColors.Window
        Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libcom.Location = New System.Drawing.Point(342, 50)
        Me.libcom.MaxLength = 0
        Me.libcom.Name = "libcom"
        Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libcom.Size = New System.Drawing.Size(290, 20)
        Me.libcom.TabIndex = 43
        Me.libcom.Visible = False
        '
        'ifp
        '
        Me.ifp.AcceptsReturn = True
        Me.ifp.BackColor = System.Drawing.SystemColors.Window
        Me.ifp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ifp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ifp.Location = New System.Drawing.Point(263, 51)
        Me.ifp.MaxLength = 0
        Me.ifp.Name = "ifp"
        Me.ifp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ifp.Size = New System.Drawing.Size(26, 20)
        Me.ifp.TabIndex = 42
        Me.ifp.Visible = False
        '
        'ccodep
        '
        Me.ccodep.AcceptsReturn = True
        Me.ccodep.BackColor = System.Drawing.SystemColors.Window
        Me.ccodep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccodep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccodep.Location = New System.Drawing.Point(71, 28)
        Me.ccodep.MaxLength = 0
        Me.ccodep.Name = "ccodep"
        Me.ccodep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccodep.Size = New System.Drawing.Size(27, 20)
        Me.ccodep.TabIndex = 41
        Me.ccodep.Visible = False
        '
        'libdir
        '
        Me.libdir.AcceptsReturn = True
        Me.libdir.BackColor = System.Drawing.SystemColors.Window
        Me.libdir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libdir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libdir.Location = New System.Drawing.Point(342, 28)
        Me.libdir.MaxLength = 0
        Me.libdir.Name = "libdir"
        Me.libdir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libdir.Size = New System.Drawing.Size(290, 20)
        Me.libdir.TabIndex = 40
        Me.libdir.Visible = False
        '
        'libInterCo
        '
        Me.libInterCo.AcceptsReturn = True
        Me.libInterCo.BackColor = System.Drawing.SystemColors.Window
        Me.libInterCo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libInterCo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libInterCo.Location = New System.Drawing.Point(342, 75)
        Me.libInterCo.MaxLength = 0
        Me.libInterCo.Name = "libInterCo"
        Me.libInterCo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libInterCo.Size = New System.Drawing.Size(290, 20)
        Me.libInterCo.TabIndex = 39
        Me.libInterCo.Visible = False
        '
        'VLMcne
        '
        Me.VLMcne.AcceptsReturn = True
        Me.VLMcne.BackColor = System.Drawing.SystemColors.Window
        Me.VLMcne.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VLMcne.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VLMcne.Location = New System.Drawing.Point(90, 146)
        Me.VLMcne.MaxLength = 0
        Me.VLMcne.Name = "VLMcne"
        Me.VLMcne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VLMcne.Size = New System.Drawing.Size(85, 20)
        Me.VLMcne.TabIndex = 38
        Me.VLMcne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VLMcne.Visible = False
        '
        'VLMIC
        '
        Me.VLMIC.AcceptsReturn = True
        Me.VLMIC.BackColor = System.Drawing.SystemColors.Window
        Me.VLMIC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VLMIC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VLMIC.Location = New System.Drawing.Point(267, 146)
        Me.VLMIC.MaxLength = 0
        Me.VLMIC.Name = "VLMIC"
        Me.VLMIC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VLMIC.Size = New System.Drawing.Size(85, 20)
        Me.VLMIC.TabIndex = 37
        Me.VLMIC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VLMIC.Visible = False
        '
        'qagbgrp
        '
        Me.qagbgrp.AcceptsReturn = True
        Me.qagbgrp.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgrp.Location = New System.Drawing.Point(267, 168)
        Me.qagbgrp.MaxLength = 0
        Me.qagbgrp.Name = "qagbgrp"
        Me.qagbgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgrp.Size = New System.Drawing.Size(85, 20)
        Me.qagbgrp.TabIndex = 36
        Me.qagbgrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgrp.Visible = False
        '
        'qagbgrp12
        '
        Me.qagbgrp12.AcceptsReturn = True
        Me.qagbgrp12.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgrp12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgrp12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgrp12.Location = New System.Drawing.Point(267, 190)
        Me.qagbgrp12.MaxLength = 0
        Me.qagbgrp12.Name = "qagbgrp12"
        Me.qagbgrp12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgrp12.Size = New System.Drawing.Size(85, 20)
        Me.qagbgrp12.TabIndex = 35
        Me.qagbgrp12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgrp12.Visible = False
        '
        'qagbgrp3
        '
        Me.qagbgrp3.AcceptsReturn = True
        Me.qagbgrp3.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgrp3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgrp3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgrp3.Location = New System.Drawing.Point(267, 212)
        Me.qagbgrp3.MaxLength = 0
        Me.qagbgrp3.Name = "qagbgrp3"
        Me.qagbgrp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgrp3.Size = New System.Drawing.Size(85, 20)
        Me.qagbgrp3.TabIndex = 34
        Me.qagbgrp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgrp3.Visible = False
        '
        'qagbgrpspec
        '
        Me.qagbgrpspec.AcceptsReturn = True
        Me.qagbgrpspec.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgrpspec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgrpspec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgrpspec.Location = New System.Drawing.Point(267, 234)
        Me.qagbgrpspec.MaxLength = 0
        Me.qagbgrpspec.Name = "qagbgrpspec"
        Me.qagbgrpspec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgrpspec.Size = New System.Drawing.Size(85, 20)
        Me.qagbgrpspec.TabIndex = 33
        Me.qagbgrpspec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgrpspec.Visible = False
        '
        'qagbcomspec
        '
        Me.qagbcomspec.AcceptsReturn = True
        Me.qagbcomspec.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcomspec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcomspec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcomspec.Location = New System.Drawing.Point(90, 234)
        Me.qagbcomspec.MaxLength = 0
        Me.qagbcomspec.Name = "qagbcomspec"
        Me.qagbcomspec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcomspec.Size = New System.Drawing.Size(85, 20)
        Me.qagbcomspec.TabIndex = 32
        Me.qagbcomspec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcomspec.Visible = False
        '
        'qagbcom3
        '
        Me.qagbcom3.AcceptsReturn = True
        Me.qagbcom3.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcom3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcom3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcom3.Location = New System.Drawing.Point(90, 212)
        Me.qagbcom3.MaxLength = 0
        Me.qagbcom3.Name = "qagbcom3"
        Me.qagbcom3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcom3.Size = New System.Drawing.Size(85, 20)
        Me.qagbcom3.TabIndex = 31
        Me.qagbcom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcom3.Visible = False
        '
        'qagbcom12
        '
        Me.qagbcom12.AcceptsReturn = True
        Me.qagbcom12.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcom12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcom12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcom12.Location = New System.Drawing.Point(90, 190)
        Me.qagbcom12.MaxLength = 0
        Me.qagbcom12.Name = "qagbcom12"
        Me.qagbcom12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcom12.Size = New System.Drawing.Size(85, 20)
        Me.qagbcom12.TabIndex = 30
        Me.qagbcom12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcom12.Visible = False
        '
        'qagbcom
        '
        Me.qagbcom.AcceptsReturn = True
        Me.qagbcom.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcom.Location = New System.Drawing.Point(90, 168)
        Me.qagbcom.MaxLength = 0
        Me.qagbcom.Name = "qagbcom"
        Me.qagbcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcom.Size = New System.Drawing.Size(85, 20)
        Me.qagbcom.TabIndex = 29
        Me.qagbcom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcom.Visible = False
        '
        'qagbcomash
        '
        Me.qagbcomash.AcceptsReturn = True
        Me.qagbcomash.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcomash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcomash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcomash.Location = New System.Drawing.Point(90, 256)
        Me.qagbcomash.MaxLength = 0
        Me.qagbcomash.Name = "qagbcomash"
        Me.qagbcomash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcomash.Size = New System.Drawing.Size(85, 20)
        Me.qagbcomash.TabIndex = 28
        Me.qagbcomash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcomash.Visible = False
        '
        'qagbgrpash
        '
        Me.qagbgrpash.AcceptsReturn = True
        Me.qagbgrpash.BackColor = System.Drawing.SystemColors.Window
        Me.qagbgrpash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbgrpash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbgrpash.Location = New System.Drawing.Point(267, 256)
        Me.qagbgrpash.MaxLength = 0
        Me.qagbgrpash.Name = "qagbgrpash"
        Me.qagbgrpash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbgrpash.Size = New System.Drawing.Size(85, 20)
        Me.qagbgrpash.TabIndex = 27
        Me.qagbgrpash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbgrpash.Visible = False
        '
        'qagbsyndash
        '
        Me.qagbsyndash.AcceptsReturn = True
        Me.qagbsyndash.BackColor = System.Drawing.SystemColors.Window
        Me.qagbsyndash.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbsyndash.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbsyndash.Location = New System.Drawing.Point(178, 256)
        Me.qagbsyndash.MaxLength = 0
        Me.qagbsyndash.Name = "qagbsyndash"
        Me.qagbsyndash.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbsyndash.Size = New System.Drawing.Size(85, 20)
        Me.qagbsyndash.TabIndex = 26
        Me.qagbsyndash.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbsyndash.Visible = False
        '
        'qagbsynd3
        '
        Me.qagbsynd3.AcceptsReturn = True
        Me.qagbsynd3.BackColor = System.Drawing.SystemColors.Window
        Me.qagbsynd3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbsynd3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbsynd3.Location = New System.Drawing.Point(178, 212)
        Me.qagbsynd3.MaxLength = 0
        Me.qagbsynd3.Name = "qagbsynd3"
        Me.qagbsynd3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbsynd3.Size = New System.Drawing.Size(85, 20)
        Me.qagbsynd3.TabIndex = 23
        Me.qagbsynd3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbsynd3.Visible = False
        '
        'qagbsyndspec
        '
        Me.qagbsyndspec.AcceptsReturn = True
        Me.qagbsyndspec.BackColor = System.Drawing.SystemColors.Window
        Me.qagbsyndspec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbsyndspec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbsyndspec.Location = New System.Drawing.Point(178, 234)
        Me.qagbsyndspec.MaxLength = 0
        Me.qagbsyndspec.Name = "qagbsyndspec"
        Me.qagbsyndspec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbsyndspec.Size = New System.Drawing.Size(85, 20)
        Me.qagbsyndspec.TabIndex = 22
        Me.qagbsyndspec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbsyndspec.Visible = False
        '
        'VLMsynd
        '
        Me.VLMsynd.AcceptsReturn = True
        Me.VLMsynd.BackColor = System.Drawing.SystemColors.Window
        Me.VLMsynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VLMsynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VLMsynd.Location = New System.Drawing.Point(178, 146)
        Me.VLMsynd.MaxLength = 0
        Me.VLMsynd.Name = "VLMsynd"
        Me.VLMsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VLMsynd.Size = New System.Drawing.Size(85, 20)
        Me.VLMsynd.TabIndex = 21
        Me.VLMsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.VLMsynd.Visible = False
        '
        'txcom
        '
        Me.txcom.AcceptsReturn = True
        Me.txcom.BackColor = System.Drawing.SystemColors.Window
        Me.txcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txcom.Location = New System.Drawing.Point(208, 576)
        Me.txcom.MaxLength = 0
        Me.txcom.Name = "txcom"
        Me.txcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txcom.Size = New System.Drawing.Size(77, 20)
        Me.txcom.TabIndex = 14
        Me.txcom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txcom.Visible = False
        '
        'txsynd
        '
        Me.txsynd.AcceptsReturn = True
        Me.txsynd.BackColor = System.Drawing.SystemColors.Window
        Me.txsynd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txsynd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txsynd.Location = New System.Drawing.Point(287, 576)
        Me.txsynd.MaxLength = 0
        Me.txsynd.Name = "txsynd"
        Me.txsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txsynd.Size = New System.Drawing.Size(77, 20)
        Me.txsynd.TabIndex = 13
        Me.txsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txsynd.Visible = False
        '
        'txgrp
        '
        Me.txgrp.AcceptsReturn = True
        Me.txgrp.BackColor = System.Drawing.SystemColors.Window
        Me.txgrp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txgrp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txgrp.Location = New System.Drawing.Point(366, 576)
        Me.txgrp.MaxLength = 0
        Me.txgrp.Name = "txgrp"
        Me.txgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txgrp.Size = New System.Drawing.Size(77, 20)
        Me.txgrp.TabIndex = 12
        Me.txgrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txgrp.Visible = False
        '
        'txtse
        '
        Me.txtse.AcceptsReturn = True
        Me.txtse.BackColor = System.Drawing.SystemColors.Window
        Me.txtse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtse.Location = New System.Drawing.Point(445, 576)
        Me.txtse.MaxLength = 0
        Me.txtse.Name = "txtse"
        Me.txtse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtse.Size = New System.Drawing.Size(77, 20)
        Me.txtse.TabIndex = 11
        Me.txtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtse.Visible = False
        '
        'qagbcomspecaj
        '
        Me.qagbcomspecaj.AcceptsReturn = True
        Me.qagbcomspecaj.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcomspecaj.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcomspecaj.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcomspecaj.Location = New System.Drawing.Point(688, 234)
        Me.qagbcomspecaj.MaxLength = 0
        Me.qagbcomspecaj.Name = "qagbcomspecaj"
        Me.qagbcomspecaj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcomspecaj.Size = New System.Drawing.Size(99, 20)
        Me.qagbcomspecaj.TabIndex = 10
        Me.qagbcomspecaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcomspecaj.Visible = False
        '
        'qagbcom3aj
        '
        Me.qagbcom3aj.AcceptsReturn = True
        Me.qagbcom3aj.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcom3aj.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcom3aj.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcom3aj.Location = New System.Drawing.Point(688, 213)
        Me.qagbcom3aj.MaxLength = 0
        Me.qagbcom3aj.Name = "qagbcom3aj"
        Me.qagbcom3aj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcom3aj.Size = New System.Drawing.Size(99, 20)
        Me.qagbcom3aj.TabIndex = 9
        Me.qagbcom3aj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcom3aj.Visible = False
        '
        'qagbcom12aj
        '
        Me.qagbcom12aj.AcceptsReturn = True
        Me.qagbcom12aj.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcom12aj.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcom12aj.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcom12aj.Location = New System.Drawing.Point(688, 190)
        Me.qagbcom12aj.MaxLength = 0
        Me.qagbcom12aj.Name = "qagbcom12aj"
        Me.qagbcom12aj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcom12aj.Size = New System.Drawing.Size(99, 20)
        Me.qagbcom12aj.TabIndex = 8
        Me.qagbcom12aj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcom12aj.Visible = False
        '
        'qagbcomaj
        '
        Me.qagbcomaj.AcceptsReturn = True
        Me.qagbcomaj.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcomaj.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcomaj.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcomaj.Location = New System.Drawing.Point(688, 168)
        Me.qagbcomaj.MaxLength = 0
        Me.qagbcomaj.Name = "qagbcomaj"
        Me.qagbcomaj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcomaj.Size = New System.Drawing.Size(99, 20)
        Me.qagbcomaj.TabIndex = 7
        Me.qagbcomaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcomaj.Visible = False
        '
        'qagbcomashaj
        '
        Me.qagbcomashaj.AcceptsReturn = True
        Me.qagbcomashaj.BackColor = System.Drawing.SystemColors.Window
        Me.qagbcomashaj.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.qagbcomashaj.ForeColor = System.Drawing.SystemColors.WindowText
        Me.qagbcomashaj.Location = New System.Drawing.Point(688, 256)
        Me.qagbcomashaj.MaxLength = 0
        Me.qagbcomashaj.Name = "qagbcomashaj"
        Me.qagbcomashaj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qagbcomashaj.Size = New System.Drawing.Size(99, 20)
        Me.qagbcomashaj.TabIndex = 6
        Me.qagbcomashaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qagbcomashaj.Visible = False
        '
        'ASBdept
        '
        Me.ASBdept.AcceptsReturn = True
        Me.ASBdept.BackColor = System.Drawing.SystemColors.Window
        Me.ASBdept.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ASBdept.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ASBdept.Location = New System.Drawing.Point(681, 468)
        Me.ASBdept.MaxLength = 0
        Me.ASBdept.Name = "ASBdept"
        Me.ASBdept.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ASBdept.Size = New System.Drawing.Size(99, 20)
        Me.ASBdept.TabIndex = 4
        Me.ASBdept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ASBdept.Visible = False
        '
        'APAC3dept
        '
        Me.APAC3dept.AcceptsReturn = True
        Me.APAC3dept.BackColor = System.Drawing.SystemColors.Window
        Me.APAC3dept.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC3dept.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC3dept.Location = New System.Drawing.Point(681, 448)
        Me.APAC3dept.MaxLength = 0
        Me.APAC3dept.Name = "APAC3dept"
        Me.APAC3dept.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC3dept.Size = New System.Drawing.Size(99, 20)
        Me.APAC3dept.TabIndex = 3
        Me.APAC3dept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC3dept.Visible = False
        '
        'APAC12dept
        '
        Me.APAC12dept.AcceptsReturn = True
        Me.APAC12dept.BackColor = System.Drawing.SystemColors.Window
        Me.APAC12dept.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.APAC12dept.ForeColor = System.Drawing.SystemColors.WindowText
        Me.APAC12dept.Location = New System.Drawing.Point(681, 424)
        Me.APAC12dept.MaxLength = 0
        Me.APAC12dept.Name = "APAC12dept"
        Me.APAC12dept.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.APAC12dept.Size = New System.Drawing.Size(99, 20)
        Me.APAC12dept.TabIndex = 2
        Me.APAC12dept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.APAC12dept.Visible = False
        '
        'AGBdept
        '
        Me.AGBdept.AcceptsReturn = True
        Me.AGBdept.BackColor = System.Drawing.SystemColors.Window
        Me.AGBdept.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AGBdept.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AGBdept.Location = New System.Drawing.Point(681, 402)
        Me.AGBdept.MaxLength = 0
        Me.AGBdept.Name = "AGBdept"
        Me.AGBdept.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AGBdept.Size = New System.Drawing.Size(99, 20)
        Me.AGBdept.TabIndex = 1
        Me.AGBdept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.AGBdept.Visible = False
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.Transparent
        Me._Label1_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me._Label1_21.Location = New System.Drawing.Point(368, 520)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(89, 89)
        Me._Label1_21.TabIndex = 112
        Me._Label1_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_21.Visible = False
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.Transparent
        Me._Label1_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me._Label1_20.Location = New System.Drawing.Point(544, 520)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(89, 89)
        Me._Label1_20.TabIndex = 111
        Me._Label1_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_20.Visible = False
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.Transparent
        Me._Label1_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(192, 520)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(89, 89)
        Me._Label1_18.TabIndex = 110
        Me._Label1_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_18.Visible = False
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Transparent
        Me._Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
        Me._Label2_1.Location = New System.Drawing.Point(688, 504)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(85, 63)
        Me._Label2_1.TabIndex = 77
        Me._Label2_1.Text = "Code origine GEMAPI"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label2_1.Visible = False
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(440, 124)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(89, 153)
        Me._Label1_2.TabIndex = 68
        Me._Label1_2.Text = "GEMAPI"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_2.Visible = False
        '
        '_Label1_6
        '
        Me._Label1_6.AutoSize = True
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(176, 124)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(50, 15)
        Me._Label1_6.TabIndex = 66
        Me._Label1_6.Text = "Syndicat"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_6.Visible = False
        '
        'lblccodir
        '
        Me.lblccodir.AutoSize = True
        Me.lblccodir.BackColor = System.Drawing.Color.Transparent
        Me.lblccodir.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblccodir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblccodir.Location = New System.Drawing.Point(7, 33)
        Me.lblccodir.Name = "lblccodir"
        Me.lblccodir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblccodir.Size = New System.Drawing.Size(49, 13)
        Me.lblccodir.TabIndex = 65
        Me.lblccodir.Text = "Direction"
        Me.lblccodir.Visible = False
        '
        'lblccocom
        '
        Me.lblccocom.AutoSize = True
        Me.lblccocom.BackColor = System.Drawing.Color.Transparent
        Me.lblccocom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblccocom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblccocom.Location = New System.Drawing.Point(7, 54)
        Me.lblccocom.Name = "lblccocom"
        Me.lblccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblccocom.Size = New System.Drawing.Size(54, 13)
        Me.lblccocom.TabIndex = 64
        Me.lblccocom.Text = "Commune"
        Me.lblccocom.Visible = False
        '
        'lbltypgrp
        '
        Me.lbltypgrp.AutoSize = True
        Me.lbltypgrp.BackColor = System.Drawing.Color.Transparent
        Me.lbltypgrp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltypgrp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltypgrp.Location = New System.Drawing.Point(7, 78)
        Me.lbltypgrp.Name = "lbltypgrp"
        Me.lbltypgrp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltypgrp.Size = New System.Drawing.Size(44, 13)
        Me.lbltypgrp.TabIndex = 63
        Me.lbltypgrp.Text = "Inter-Co"
        Me.lbltypgrp.Visible = False
        '
        'lbltyptrait
        '
        Me.lbltyptrait.AutoSize = True
        Me.lbltyptrait.BackColor = System.Drawing.Color.Transparent
        Me.lbltyptrait.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltyptrait.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltyptrait.Location = New System.Drawing.Point(7, 100)
        Me.lbltyptrait.Name = "lbltyptrait"
        Me.lbltyptrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltyptrait.Size = New System.Drawing.Size(95, 13)
        Me.lbltyptrait.TabIndex = 62
        Me.lbltyptrait.Text = "Type de traitement"
        Me.lbltyptrait.Visible = False
        '
        'lbllibcom
        '
        Me.lbllibcom.AutoSize = True
        Me.lbllibcom.BackColor = System.Drawing.Color.Transparent
        Me.lbllibcom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllibcom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllibcom.Location = New System.Drawing.Point(301, 53)
        Me.lbllibcom.Name = "lbllibcom"
        Me.lbllibcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllibcom.Size = New System.Drawing.Size(37, 13)
        Me.lbllibcom.TabIndex = 61
        Me.lbllibcom.Text = "Libellé"
        Me.lbllibcom.Visible = False
        '
        '_Label1_0
        '
        Me._Label1_0.AutoSize = True
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(197, 53)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(51, 13)
        Me._Label1_0.TabIndex = 60
        Me._Label1_0.Text = "Code IFP"
        Me._Label1_0.Visible = False
        '
        '_Label2_0
        '
        Me._Label2_0.AutoSize = True
        Me._Label2_0.BackColor = System.Drawing.Color.Transparent
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
        Me._Label2_0.Location = New System.Drawing.Point(301, 30)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(37, 13)
        Me._Label2_0.TabIndex = 59
        Me._Label2_0.Text = "Libellé"
        Me._Label2_0.Visible = False
        '
        'lblLiccollec
        '
        Me.lblLiccollec.AutoSize = True
        Me.lblLiccollec.BackColor = System.Drawing.Color.Transparent
        Me.lblLiccollec.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLiccollec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLiccollec.Location = New System.Drawing.Point(301, 77)
        Me.lblLiccollec.Name = "lblLiccollec"
        Me.lblLiccollec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLiccollec.Size = New System.Drawing.Size(37, 13)
        Me.lblLiccollec.TabIndex = 58
        Me.lblLiccollec.Text = "Libellé"
        Me.lblLiccollec.Visible = False
        '
        '_Label1_5
        '
        Me._Label1_5.AutoSize = True
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(88, 124)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(56, 15)
        Me._Label1_5.TabIndex = 56
        Me._Label1_5.Text = "Commune"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_5.Visible = False
        '
        '_Label1_7
        '
        Me._Label1_7.AutoSize = True
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_7, CType(7, Short))
        Me._Label1_7.Location = New System.Drawing.Point(264, 124)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(46, 15)
        Me._Label1_7.TabIndex = 55
        Me._Label1_7.Text = "Inter-Co"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_7.Visible = False
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(352, 124)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(89, 153)
        Me._Label1_9.TabIndex = 54
        Me._Label1_9.Text = "TSE *"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_9.Visible = False
        '
        '_Label1_29
        '
        Me._Label1_29.BackColor = System.Drawing.Color.Transparent
        Me._Label1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_29, CType(29, Short))
        Me._Label1_29.Location = New System.Drawing.Point(8, 392)
        Me._Label1_29.Name = "_Label1_29"
        Me._Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_29.Size = New System.Drawing.Size(625, 31)
        Me._Label1_29.TabIndex = 5
        Me._Label1_29.Text = "* Dont ""TSE Autres""      "
        Me._Label1_29.Visible = False
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(3, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(637, 19)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "                                                                 ABATTEMEN" & _
            "TS"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitre.Visible = False
        '
        'frmAbattementsTH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(797, 617)
        Me.Controls.Add(Me.qagbsynd)
        Me.Controls.Add(Me.qagbsynd12)
        Me.Controls.Add(Me.ASBtse)
        Me.Controls.Add(Me.APAC3tse)
        Me.Controls.Add(Me.APAC12tse)
        Me.Controls.Add(Me.AGBtse)
        Me.Controls.Add(Me.AGBsynd)
        Me.Controls.Add(Me.APAC12synd)
        Me.Controls.Add(Me.APAC3synd)
        Me.Controls.Add(Me.ASBsynd)
        Me.Controls.Add(Me.AGBcne)
        Me.Controls.Add(Me.APAC12cne)
        Me.Controls.Add(Me.APAC3cne)
        Me.Controls.Add(Me.ASBcne)
        Me.Controls.Add(Me.ASBinterco)
        Me.Controls.Add(Me.APAC3interco)
        Me.Controls.Add(Me.APAC12interco)
        Me.Controls.Add(Me.AGBinterco)
        Me.Controls.Add(Me.agbgemapi)
        Me.Controls.Add(Me.apacgemapi)
        Me.Controls.Add(Me.apac3gemapi)
        Me.Controls.Add(Me.asbgemapi)
        Me.Controls.Add(Me.qagbdptash)
        Me.Controls.Add(Me.qagbdptspec)
        Me.Controls.Add(Me.qagbdpt3)
        Me.Controls.Add(Me.qagbdpt12)
        Me.Controls.Add(Me.qagbdpt)
        Me.Controls.Add(Me.VLMDept)
        Me.Controls.Add(Me.libgemapi)
        Me.Controls.Add(Me.txgemapi)
        Me.Controls.Add(Me.vlmgemapi)
        Me.Controls.Add(Me.qagbgemapispec)
        Me.Controls.Add(Me.qagbgemapi3)
        Me.Controls.Add(Me.qagbgemapi12)
        Me.Controls.Add(Me.qagbgemapi)
        Me.Controls.Add(Me.qagbgemapiash)
        Me.Controls.Add(Me.txtsegp)
        Me.Controls.Add(Me.ccodir)
        Me.Controls.Add(Me.ccocom)
        Me.Controls.Add(Me.typgrp)
        Me.Controls.Add(Me.numgrp)
        Me.Controls.Add(Me.typtrait)
        Me.Controls.Add(Me.libcom)
        Me.Controls.Add(Me.ifp)
        Me.Controls.Add(Me.ccodep)
        Me.Controls.Add(Me.libdir)
        Me.Controls.Add(Me.libInterCo)
        Me.Controls.Add(Me.VLMcne)
        Me.Controls.Add(Me.VLMIC)
        Me.Controls.Add(Me.qagbgrp)
        Me.Controls.Add(Me.qagbgrp12)
        Me.Controls.Add(Me.qagbgrp3)
        Me.Controls.Add(Me.qagbgrpspec)
        Me.Controls.Add(Me.qagbcomspec)
        Me.Controls.Add(Me.qagbcom3)
        Me.Controls.Add(Me.qagbcom12)
        Me.Controls.Add(Me.qagbcom)
        Me.Controls.Add(Me.qagbcomash)
        Me.Controls.Add(Me.qagbgrpash)
        Me.Controls.Add(Me.qagbsyndash)
        Me.Controls.Add(Me.qagbsynd3)
        Me.Controls.Add(Me.qagbsyndspec)
        Me.Controls.Add(Me.VLMsynd)
        Me.Controls.Add(Me.qagbtseash)
        Me.Controls.Add(Me.qagbtse)
        Me.Controls.Add(Me.qagbtse12)
        Me.Controls.Add(Me.qagbtse3)
        Me.Controls.Add(Me.qagbtsespec)
        Me.Controls.Add(Me.VLMtse)
        Me.Controls.Add(Me.txcom)
        Me.Controls.Add(Me.txsynd)
        Me.Controls.Add(Me.txgrp)
        Me.Controls.Add(Me.txtse)
        Me.Controls.Add(Me.qagbcomspecaj)
        Me.Controls.Add(Me.qagbcom3aj)
        Me.Controls.Add(Me.qagbcom12aj)
        Me.Controls.Add(Me.qagbcomaj)
        Me.Controls.Add(Me.qagbcomashaj)
        Me.Controls.Add(Me.ASBdept)
        Me.Controls.Add(Me.APAC3dept)
        Me.Controls.Add(Me.APAC12dept)
        Me.Controls.Add(Me.AGBdept)
        Me.Controls.Add(Me._Label1_21)
        Me.Controls.Add(Me._Label1_20)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me.lblccodir)
        Me.Controls.Add(Me.lblccocom)
        Me.Controls.Add(Me.lbltypgrp)
        Me.Controls.Add(Me.lbltyptrait)
        Me.Controls.Add(Me.lbllibcom)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me.lblLiccollec)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_12)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Label1_29)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbattementsTH"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "frmAbattementsTH"
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
