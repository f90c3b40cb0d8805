<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbattementsTHReforme
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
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
	Public WithEvents libgemapi As System.Windows.Forms.TextBox
	Public WithEvents txgemapi As System.Windows.Forms.TextBox
	Public WithEvents txrefthgemap As System.Windows.Forms.TextBox
	Public WithEvents asbgemapiref As System.Windows.Forms.TextBox
	Public WithEvents apac3gemapiref As System.Windows.Forms.TextBox
	Public WithEvents apacgemapiref As System.Windows.Forms.TextBox
	Public WithEvents agbgemapiref As System.Windows.Forms.TextBox
	Public WithEvents ashgemapiref As System.Windows.Forms.TextBox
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
	Public WithEvents txrefthcne As System.Windows.Forms.TextBox
	Public WithEvents txrefthinterco As System.Windows.Forms.TextBox
	Public WithEvents agbintercoref As System.Windows.Forms.TextBox
	Public WithEvents apac12intercoref As System.Windows.Forms.TextBox
	Public WithEvents apac3intercoref As System.Windows.Forms.TextBox
	Public WithEvents asbintercoref As System.Windows.Forms.TextBox
	Public WithEvents asbcneref As System.Windows.Forms.TextBox
	Public WithEvents apac3cneref As System.Windows.Forms.TextBox
	Public WithEvents apac12cneref As System.Windows.Forms.TextBox
	Public WithEvents agbcneref As System.Windows.Forms.TextBox
	Public WithEvents ashcneref As System.Windows.Forms.TextBox
	Public WithEvents ashintercoref As System.Windows.Forms.TextBox
	Public WithEvents ashsyndref As System.Windows.Forms.TextBox
	Public WithEvents agbsyndref As System.Windows.Forms.TextBox
	Public WithEvents apac12syndref As System.Windows.Forms.TextBox
	Public WithEvents apac3syndref As System.Windows.Forms.TextBox
	Public WithEvents asbsyndref As System.Windows.Forms.TextBox
	Public WithEvents txrefthsynd As System.Windows.Forms.TextBox
	Public WithEvents ashtseref As System.Windows.Forms.TextBox
	Public WithEvents agbtseref As System.Windows.Forms.TextBox
	Public WithEvents apac12tseref As System.Windows.Forms.TextBox
	Public WithEvents apac3tseref As System.Windows.Forms.TextBox
	Public WithEvents asbtseref As System.Windows.Forms.TextBox
	Public WithEvents txrefthtse As System.Windows.Forms.TextBox
	Public WithEvents txcom As System.Windows.Forms.TextBox
	Public WithEvents txsynd As System.Windows.Forms.TextBox
	Public WithEvents txgrp As System.Windows.Forms.TextBox
	Public WithEvents txtse As System.Windows.Forms.TextBox
	Public WithEvents ASBdept As System.Windows.Forms.TextBox
	Public WithEvents APAC3dept As System.Windows.Forms.TextBox
	Public WithEvents APAC12dept As System.Windows.Forms.TextBox
	Public WithEvents AGBdept As System.Windows.Forms.TextBox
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
	Public WithEvents Surface As ZalmeTra.RectangleShapeArray
	Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ashtseref = New System.Windows.Forms.TextBox
		Me.agbtseref = New System.Windows.Forms.TextBox
		Me.apac12tseref = New System.Windows.Forms.TextBox
		Me.apac3tseref = New System.Windows.Forms.TextBox
		Me.asbtseref = New System.Windows.Forms.TextBox
		Me.txrefthtse = New System.Windows.Forms.TextBox
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_14 = New System.Windows.Forms.Label
		Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
		Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
		Me.libgemapi = New System.Windows.Forms.TextBox
		Me.txgemapi = New System.Windows.Forms.TextBox
		Me.txrefthgemap = New System.Windows.Forms.TextBox
		Me.asbgemapiref = New System.Windows.Forms.TextBox
		Me.apac3gemapiref = New System.Windows.Forms.TextBox
		Me.apacgemapiref = New System.Windows.Forms.TextBox
		Me.agbgemapiref = New System.Windows.Forms.TextBox
		Me.ashgemapiref = New System.Windows.Forms.TextBox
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
		Me.txrefthcne = New System.Windows.Forms.TextBox
		Me.txrefthinterco = New System.Windows.Forms.TextBox
		Me.agbintercoref = New System.Windows.Forms.TextBox
		Me.apac12intercoref = New System.Windows.Forms.TextBox
		Me.apac3intercoref = New System.Windows.Forms.TextBox
		Me.asbintercoref = New System.Windows.Forms.TextBox
		Me.asbcneref = New System.Windows.Forms.TextBox
		Me.apac3cneref = New System.Windows.Forms.TextBox
		Me.apac12cneref = New System.Windows.Forms.TextBox
		Me.agbcneref = New System.Windows.Forms.TextBox
		Me.ashcneref = New System.Windows.Forms.TextBox
		Me.ashintercoref = New System.Windows.Forms.TextBox
		Me.ashsyndref = New System.Windows.Forms.TextBox
		Me.agbsyndref = New System.Windows.Forms.TextBox
		Me.apac12syndref = New System.Windows.Forms.TextBox
		Me.apac3syndref = New System.Windows.Forms.TextBox
		Me.asbsyndref = New System.Windows.Forms.TextBox
		Me.txrefthsynd = New System.Windows.Forms.TextBox
		Me.txcom = New System.Windows.Forms.TextBox
		Me.txsynd = New System.Windows.Forms.TextBox
		Me.txgrp = New System.Windows.Forms.TextBox
		Me.txtse = New System.Windows.Forms.TextBox
		Me.ASBdept = New System.Windows.Forms.TextBox
		Me.APAC3dept = New System.Windows.Forms.TextBox
		Me.APAC12dept = New System.Windows.Forms.TextBox
		Me.AGBdept = New System.Windows.Forms.TextBox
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
		'ashtseref
		'
		Me.ashtseref.AcceptsReturn = True
		Me.ashtseref.BackColor = System.Drawing.SystemColors.Window
		Me.ashtseref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ashtseref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ashtseref.Location = New System.Drawing.Point(355, 256)
		Me.ashtseref.MaxLength = 0
		Me.ashtseref.Name = "ashtseref"
		Me.ashtseref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ashtseref.Size = New System.Drawing.Size(85, 20)
		Me.ashtseref.TabIndex = 15
		Me.ashtseref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.ashtseref, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
				"es d'Ile-de-France")
		'
		'agbtseref
		'
		Me.agbtseref.AcceptsReturn = True
		Me.agbtseref.BackColor = System.Drawing.SystemColors.Window
		Me.agbtseref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.agbtseref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.agbtseref.Location = New System.Drawing.Point(355, 168)
		Me.agbtseref.MaxLength = 0
		Me.agbtseref.Name = "agbtseref"
		Me.agbtseref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.agbtseref.Size = New System.Drawing.Size(85, 20)
		Me.agbtseref.TabIndex = 14
		Me.agbtseref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.agbtseref, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
				"es d'Ile-de-France")
		'
		'apac12tseref
		'
		Me.apac12tseref.AcceptsReturn = True
		Me.apac12tseref.BackColor = System.Drawing.SystemColors.Window
		Me.apac12tseref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac12tseref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac12tseref.Location = New System.Drawing.Point(355, 190)
		Me.apac12tseref.MaxLength = 0
		Me.apac12tseref.Name = "apac12tseref"
		Me.apac12tseref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac12tseref.Size = New System.Drawing.Size(85, 20)
		Me.apac12tseref.TabIndex = 13
		Me.apac12tseref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.apac12tseref, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
				"es d'Ile-de-France")
		'
		'apac3tseref
		'
		Me.apac3tseref.AcceptsReturn = True
		Me.apac3tseref.BackColor = System.Drawing.SystemColors.Window
		Me.apac3tseref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac3tseref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac3tseref.Location = New System.Drawing.Point(355, 212)
		Me.apac3tseref.MaxLength = 0
		Me.apac3tseref.Name = "apac3tseref"
		Me.apac3tseref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac3tseref.Size = New System.Drawing.Size(85, 20)
		Me.apac3tseref.TabIndex = 12
		Me.apac3tseref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.apac3tseref, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
				"es d'Ile-de-France")
		'
		'asbtseref
		'
		Me.asbtseref.AcceptsReturn = True
		Me.asbtseref.BackColor = System.Drawing.SystemColors.Window
		Me.asbtseref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.asbtseref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.asbtseref.Location = New System.Drawing.Point(355, 234)
		Me.asbtseref.MaxLength = 0
		Me.asbtseref.Name = "asbtseref"
		Me.asbtseref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.asbtseref.Size = New System.Drawing.Size(85, 20)
		Me.asbtseref.TabIndex = 11
		Me.asbtseref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.asbtseref, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
				"es d'Ile-de-France")
		'
		'txrefthtse
		'
		Me.txrefthtse.AcceptsReturn = True
		Me.txrefthtse.BackColor = System.Drawing.SystemColors.Window
		Me.txrefthtse.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txrefthtse.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txrefthtse.Location = New System.Drawing.Point(355, 146)
		Me.txrefthtse.MaxLength = 0
		Me.txrefthtse.Name = "txrefthtse"
		Me.txrefthtse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txrefthtse.Size = New System.Drawing.Size(85, 20)
		Me.txrefthtse.TabIndex = 10
		Me.txrefthtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.ToolTip1.SetToolTip(Me.txrefthtse, "Taxe Spéciale d'Equipement : TSE Grand Paris appliquée uniquement sur les  commun" & _
				"es d'Ile-de-France")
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
		Me._Label1_15.TabIndex = 52
		Me._Label1_15.Text = "Taux"
		Me.ToolTip1.SetToolTip(Me._Label1_15, "VLM = Valeur locative moyenne")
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
		Me._Label1_12.TabIndex = 48
		Me._Label1_12.Text = "Quotité ASB"
		Me.ToolTip1.SetToolTip(Me._Label1_12, "ASB = Abattement Spécial à la Base")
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
		Me._Label1_11.TabIndex = 47
		Me._Label1_11.Text = "Quotité PAC3+"
		Me.ToolTip1.SetToolTip(Me._Label1_11, "PAC3+ = Personnes à Charge de rang 3 et plus")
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
		Me._Label1_10.TabIndex = 46
		Me._Label1_10.Text = "Quotité PAC12"
		Me.ToolTip1.SetToolTip(Me._Label1_10, "PAC12 = Personnes à Charge de rang 1 et 2")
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
		Me._Label1_1.TabIndex = 45
		Me._Label1_1.Text = "Quotité AGB"
		Me.ToolTip1.SetToolTip(Me._Label1_1, "AGB = Abattement Général à la Base")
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
		Me._Label1_14.TabIndex = 44
		Me._Label1_14.Text = "Quotité ASH"
		Me.ToolTip1.SetToolTip(Me._Label1_14, "ASH = Abatt Spécial Handicapé")
		'
		'ShapeContainer1
		'
		Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
		Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
		Me.ShapeContainer1.Name = "ShapeContainer1"
		Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_2})
		Me.ShapeContainer1.Size = New System.Drawing.Size(797, 617)
		Me.ShapeContainer1.TabIndex = 73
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
		Me._Surface_2.Size = New System.Drawing.Size(637, 168)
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
		Me.libgemapi.TabIndex = 71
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
		Me.txgemapi.TabIndex = 70
		Me.txgemapi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txrefthgemap
		'
		Me.txrefthgemap.AcceptsReturn = True
		Me.txrefthgemap.BackColor = System.Drawing.SystemColors.Window
		Me.txrefthgemap.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txrefthgemap.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txrefthgemap.Location = New System.Drawing.Point(442, 146)
		Me.txrefthgemap.MaxLength = 0
		Me.txrefthgemap.Name = "txrefthgemap"
		Me.txrefthgemap.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txrefthgemap.Size = New System.Drawing.Size(85, 20)
		Me.txrefthgemap.TabIndex = 69
		Me.txrefthgemap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'asbgemapiref
		'
		Me.asbgemapiref.AcceptsReturn = True
		Me.asbgemapiref.BackColor = System.Drawing.SystemColors.Window
		Me.asbgemapiref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.asbgemapiref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.asbgemapiref.Location = New System.Drawing.Point(442, 234)
		Me.asbgemapiref.MaxLength = 0
		Me.asbgemapiref.Name = "asbgemapiref"
		Me.asbgemapiref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.asbgemapiref.Size = New System.Drawing.Size(85, 20)
		Me.asbgemapiref.TabIndex = 68
		Me.asbgemapiref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apac3gemapiref
		'
		Me.apac3gemapiref.AcceptsReturn = True
		Me.apac3gemapiref.BackColor = System.Drawing.SystemColors.Window
		Me.apac3gemapiref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac3gemapiref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac3gemapiref.Location = New System.Drawing.Point(442, 212)
		Me.apac3gemapiref.MaxLength = 0
		Me.apac3gemapiref.Name = "apac3gemapiref"
		Me.apac3gemapiref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac3gemapiref.Size = New System.Drawing.Size(85, 20)
		Me.apac3gemapiref.TabIndex = 67
		Me.apac3gemapiref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apacgemapiref
		'
		Me.apacgemapiref.AcceptsReturn = True
		Me.apacgemapiref.BackColor = System.Drawing.SystemColors.Window
		Me.apacgemapiref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apacgemapiref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apacgemapiref.Location = New System.Drawing.Point(442, 190)
		Me.apacgemapiref.MaxLength = 0
		Me.apacgemapiref.Name = "apacgemapiref"
		Me.apacgemapiref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apacgemapiref.Size = New System.Drawing.Size(85, 20)
		Me.apacgemapiref.TabIndex = 66
		Me.apacgemapiref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'agbgemapiref
		'
		Me.agbgemapiref.AcceptsReturn = True
		Me.agbgemapiref.BackColor = System.Drawing.SystemColors.Window
		Me.agbgemapiref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.agbgemapiref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.agbgemapiref.Location = New System.Drawing.Point(442, 168)
		Me.agbgemapiref.MaxLength = 0
		Me.agbgemapiref.Name = "agbgemapiref"
		Me.agbgemapiref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.agbgemapiref.Size = New System.Drawing.Size(85, 20)
		Me.agbgemapiref.TabIndex = 65
		Me.agbgemapiref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ashgemapiref
		'
		Me.ashgemapiref.AcceptsReturn = True
		Me.ashgemapiref.BackColor = System.Drawing.SystemColors.Window
		Me.ashgemapiref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ashgemapiref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ashgemapiref.Location = New System.Drawing.Point(442, 256)
		Me.ashgemapiref.MaxLength = 0
		Me.ashgemapiref.Name = "ashgemapiref"
		Me.ashgemapiref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ashgemapiref.Size = New System.Drawing.Size(85, 20)
		Me.ashgemapiref.TabIndex = 64
		Me.ashgemapiref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		Me.txtsegp.TabIndex = 62
		Me.txtsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		Me.ccodir.TabIndex = 43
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
		Me.ccocom.TabIndex = 42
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
		Me.typgrp.TabIndex = 41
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
		Me.numgrp.TabIndex = 40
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
		Me.typtrait.TabIndex = 39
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
		Me.libcom.TabIndex = 38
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
		Me.ifp.TabIndex = 37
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
		Me.ccodep.TabIndex = 36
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
		Me.libdir.TabIndex = 35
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
		Me.libInterCo.TabIndex = 34
		'
		'txrefthcne
		'
		Me.txrefthcne.AcceptsReturn = True
		Me.txrefthcne.BackColor = System.Drawing.SystemColors.Window
		Me.txrefthcne.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txrefthcne.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txrefthcne.Location = New System.Drawing.Point(90, 146)
		Me.txrefthcne.MaxLength = 0
		Me.txrefthcne.Name = "txrefthcne"
		Me.txrefthcne.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txrefthcne.Size = New System.Drawing.Size(85, 20)
		Me.txrefthcne.TabIndex = 33
		Me.txrefthcne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txrefthinterco
		'
		Me.txrefthinterco.AcceptsReturn = True
		Me.txrefthinterco.BackColor = System.Drawing.SystemColors.Window
		Me.txrefthinterco.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txrefthinterco.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txrefthinterco.Location = New System.Drawing.Point(267, 146)
		Me.txrefthinterco.MaxLength = 0
		Me.txrefthinterco.Name = "txrefthinterco"
		Me.txrefthinterco.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txrefthinterco.Size = New System.Drawing.Size(85, 20)
		Me.txrefthinterco.TabIndex = 32
		Me.txrefthinterco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'agbintercoref
		'
		Me.agbintercoref.AcceptsReturn = True
		Me.agbintercoref.BackColor = System.Drawing.SystemColors.Window
		Me.agbintercoref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.agbintercoref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.agbintercoref.Location = New System.Drawing.Point(267, 168)
		Me.agbintercoref.MaxLength = 0
		Me.agbintercoref.Name = "agbintercoref"
		Me.agbintercoref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.agbintercoref.Size = New System.Drawing.Size(85, 20)
		Me.agbintercoref.TabIndex = 31
		Me.agbintercoref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apac12intercoref
		'
		Me.apac12intercoref.AcceptsReturn = True
		Me.apac12intercoref.BackColor = System.Drawing.SystemColors.Window
		Me.apac12intercoref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac12intercoref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac12intercoref.Location = New System.Drawing.Point(267, 190)
		Me.apac12intercoref.MaxLength = 0
		Me.apac12intercoref.Name = "apac12intercoref"
		Me.apac12intercoref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac12intercoref.Size = New System.Drawing.Size(85, 20)
		Me.apac12intercoref.TabIndex = 30
		Me.apac12intercoref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apac3intercoref
		'
		Me.apac3intercoref.AcceptsReturn = True
		Me.apac3intercoref.BackColor = System.Drawing.SystemColors.Window
		Me.apac3intercoref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac3intercoref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac3intercoref.Location = New System.Drawing.Point(267, 212)
		Me.apac3intercoref.MaxLength = 0
		Me.apac3intercoref.Name = "apac3intercoref"
		Me.apac3intercoref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac3intercoref.Size = New System.Drawing.Size(85, 20)
		Me.apac3intercoref.TabIndex = 29
		Me.apac3intercoref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'asbintercoref
		'
		Me.asbintercoref.AcceptsReturn = True
		Me.asbintercoref.BackColor = System.Drawing.SystemColors.Window
		Me.asbintercoref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.asbintercoref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.asbintercoref.Location = New System.Drawing.Point(267, 234)
		Me.asbintercoref.MaxLength = 0
		Me.asbintercoref.Name = "asbintercoref"
		Me.asbintercoref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.asbintercoref.Size = New System.Drawing.Size(85, 20)
		Me.asbintercoref.TabIndex = 28
		Me.asbintercoref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'asbcneref
		'
		Me.asbcneref.AcceptsReturn = True
		Me.asbcneref.BackColor = System.Drawing.SystemColors.Window
		Me.asbcneref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.asbcneref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.asbcneref.Location = New System.Drawing.Point(90, 234)
		Me.asbcneref.MaxLength = 0
		Me.asbcneref.Name = "asbcneref"
		Me.asbcneref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.asbcneref.Size = New System.Drawing.Size(85, 20)
		Me.asbcneref.TabIndex = 27
		Me.asbcneref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apac3cneref
		'
		Me.apac3cneref.AcceptsReturn = True
		Me.apac3cneref.BackColor = System.Drawing.SystemColors.Window
		Me.apac3cneref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac3cneref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac3cneref.Location = New System.Drawing.Point(90, 212)
		Me.apac3cneref.MaxLength = 0
		Me.apac3cneref.Name = "apac3cneref"
		Me.apac3cneref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac3cneref.Size = New System.Drawing.Size(85, 20)
		Me.apac3cneref.TabIndex = 26
		Me.apac3cneref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apac12cneref
		'
		Me.apac12cneref.AcceptsReturn = True
		Me.apac12cneref.BackColor = System.Drawing.SystemColors.Window
		Me.apac12cneref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac12cneref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac12cneref.Location = New System.Drawing.Point(90, 190)
		Me.apac12cneref.MaxLength = 0
		Me.apac12cneref.Name = "apac12cneref"
		Me.apac12cneref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac12cneref.Size = New System.Drawing.Size(85, 20)
		Me.apac12cneref.TabIndex = 25
		Me.apac12cneref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'agbcneref
		'
		Me.agbcneref.AcceptsReturn = True
		Me.agbcneref.BackColor = System.Drawing.SystemColors.Window
		Me.agbcneref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.agbcneref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.agbcneref.Location = New System.Drawing.Point(90, 168)
		Me.agbcneref.MaxLength = 0
		Me.agbcneref.Name = "agbcneref"
		Me.agbcneref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.agbcneref.Size = New System.Drawing.Size(85, 20)
		Me.agbcneref.TabIndex = 24
		Me.agbcneref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ashcneref
		'
		Me.ashcneref.AcceptsReturn = True
		Me.ashcneref.BackColor = System.Drawing.SystemColors.Window
		Me.ashcneref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ashcneref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ashcneref.Location = New System.Drawing.Point(90, 256)
		Me.ashcneref.MaxLength = 0
		Me.ashcneref.Name = "ashcneref"
		Me.ashcneref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ashcneref.Size = New System.Drawing.Size(85, 20)
		Me.ashcneref.TabIndex = 23
		Me.ashcneref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ashintercoref
		'
		Me.ashintercoref.AcceptsReturn = True
		Me.ashintercoref.BackColor = System.Drawing.SystemColors.Window
		Me.ashintercoref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ashintercoref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ashintercoref.Location = New System.Drawing.Point(267, 256)
		Me.ashintercoref.MaxLength = 0
		Me.ashintercoref.Name = "ashintercoref"
		Me.ashintercoref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ashintercoref.Size = New System.Drawing.Size(85, 20)
		Me.ashintercoref.TabIndex = 22
		Me.ashintercoref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ashsyndref
		'
		Me.ashsyndref.AcceptsReturn = True
		Me.ashsyndref.BackColor = System.Drawing.SystemColors.Window
		Me.ashsyndref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ashsyndref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ashsyndref.Location = New System.Drawing.Point(178, 256)
		Me.ashsyndref.MaxLength = 0
		Me.ashsyndref.Name = "ashsyndref"
		Me.ashsyndref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ashsyndref.Size = New System.Drawing.Size(85, 20)
		Me.ashsyndref.TabIndex = 21
		Me.ashsyndref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'agbsyndref
		'
		Me.agbsyndref.AcceptsReturn = True
		Me.agbsyndref.BackColor = System.Drawing.SystemColors.Window
		Me.agbsyndref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.agbsyndref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.agbsyndref.Location = New System.Drawing.Point(178, 168)
		Me.agbsyndref.MaxLength = 0
		Me.agbsyndref.Name = "agbsyndref"
		Me.agbsyndref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.agbsyndref.Size = New System.Drawing.Size(85, 20)
		Me.agbsyndref.TabIndex = 20
		Me.agbsyndref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apac12syndref
		'
		Me.apac12syndref.AcceptsReturn = True
		Me.apac12syndref.BackColor = System.Drawing.SystemColors.Window
		Me.apac12syndref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac12syndref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac12syndref.Location = New System.Drawing.Point(178, 190)
		Me.apac12syndref.MaxLength = 0
		Me.apac12syndref.Name = "apac12syndref"
		Me.apac12syndref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac12syndref.Size = New System.Drawing.Size(85, 20)
		Me.apac12syndref.TabIndex = 19
		Me.apac12syndref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'apac3syndref
		'
		Me.apac3syndref.AcceptsReturn = True
		Me.apac3syndref.BackColor = System.Drawing.SystemColors.Window
		Me.apac3syndref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.apac3syndref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.apac3syndref.Location = New System.Drawing.Point(178, 212)
		Me.apac3syndref.MaxLength = 0
		Me.apac3syndref.Name = "apac3syndref"
		Me.apac3syndref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.apac3syndref.Size = New System.Drawing.Size(85, 20)
		Me.apac3syndref.TabIndex = 18
		Me.apac3syndref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'asbsyndref
		'
		Me.asbsyndref.AcceptsReturn = True
		Me.asbsyndref.BackColor = System.Drawing.SystemColors.Window
		Me.asbsyndref.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.asbsyndref.ForeColor = System.Drawing.SystemColors.WindowText
		Me.asbsyndref.Location = New System.Drawing.Point(178, 234)
		Me.asbsyndref.MaxLength = 0
		Me.asbsyndref.Name = "asbsyndref"
		Me.asbsyndref.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.asbsyndref.Size = New System.Drawing.Size(85, 20)
		Me.asbsyndref.TabIndex = 17
		Me.asbsyndref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txrefthsynd
		'
		Me.txrefthsynd.AcceptsReturn = True
		Me.txrefthsynd.BackColor = System.Drawing.SystemColors.Window
		Me.txrefthsynd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txrefthsynd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txrefthsynd.Location = New System.Drawing.Point(178, 146)
		Me.txrefthsynd.MaxLength = 0
		Me.txrefthsynd.Name = "txrefthsynd"
		Me.txrefthsynd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txrefthsynd.Size = New System.Drawing.Size(85, 20)
		Me.txrefthsynd.TabIndex = 16
		Me.txrefthsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		Me.txcom.TabIndex = 9
		Me.txcom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		Me.txsynd.TabIndex = 8
		Me.txsynd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		Me.txgrp.TabIndex = 7
		Me.txgrp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		Me.txtse.TabIndex = 6
		Me.txtse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		'
		'APAC3dept
		'
		Me.APAC3dept.AcceptsReturn = True
		Me.APAC3dept.BackColor = System.Drawing.SystemColors.Window
		Me.APAC3dept.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.APAC3dept.ForeColor = System.Drawing.SystemColors.WindowText
		Me.APAC3dept.Location = New System.Drawing.Point(681, 447)
		Me.APAC3dept.MaxLength = 0
		Me.APAC3dept.Name = "APAC3dept"
		Me.APAC3dept.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.APAC3dept.Size = New System.Drawing.Size(99, 20)
		Me.APAC3dept.TabIndex = 3
		Me.APAC3dept.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
		Me._Label2_1.TabIndex = 72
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
		Me._Label1_2.TabIndex = 63
		Me._Label1_2.Text = "GEMAPI"
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
		Me._Label1_6.TabIndex = 61
		Me._Label1_6.Text = "Syndicat"
		Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
		Me.lblccodir.TabIndex = 60
		Me.lblccodir.Text = "Direction"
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
		Me.lblccocom.TabIndex = 59
		Me.lblccocom.Text = "Commune"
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
		Me.lbltypgrp.TabIndex = 58
		Me.lbltypgrp.Text = "Inter-Co"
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
		Me.lbltyptrait.TabIndex = 57
		Me.lbltyptrait.Text = "Type de traitement"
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
		Me.lbllibcom.TabIndex = 56
		Me.lbllibcom.Text = "Libellé"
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
		Me._Label1_0.TabIndex = 55
		Me._Label1_0.Text = "Code IFP"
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
		Me._Label2_0.TabIndex = 54
		Me._Label2_0.Text = "Libellé"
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
		Me.lblLiccollec.TabIndex = 53
		Me.lblLiccollec.Text = "Libellé"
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
		Me._Label1_5.TabIndex = 51
		Me._Label1_5.Text = "Commune"
		Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
		Me._Label1_7.TabIndex = 50
		Me._Label1_7.Text = "Inter-Co"
		Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
		Me._Label1_9.TabIndex = 49
		Me._Label1_9.Text = "TSE *"
		Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'_Label1_29
		'
		Me._Label1_29.BackColor = System.Drawing.Color.Transparent
		Me._Label1_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.SetIndex(Me._Label1_29, CType(29, Short))
		Me._Label1_29.Location = New System.Drawing.Point(8, 304)
		Me._Label1_29.Name = "_Label1_29"
		Me._Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_29.Size = New System.Drawing.Size(625, 31)
		Me._Label1_29.TabIndex = 5
		Me._Label1_29.Text = "* Dont ""TSE Autres""     "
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
		Me.lblTitre.Text = "TAUX ET ABATTEMENTS DE REFERENCE POUR LA REFORME TH"
		Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'frmAbattementsTHReforme
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(797, 617)
		Me.Controls.Add(Me.libgemapi)
		Me.Controls.Add(Me.txgemapi)
		Me.Controls.Add(Me.txrefthgemap)
		Me.Controls.Add(Me.asbgemapiref)
		Me.Controls.Add(Me.apac3gemapiref)
		Me.Controls.Add(Me.apacgemapiref)
		Me.Controls.Add(Me.agbgemapiref)
		Me.Controls.Add(Me.ashgemapiref)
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
		Me.Controls.Add(Me.txrefthcne)
		Me.Controls.Add(Me.txrefthinterco)
		Me.Controls.Add(Me.agbintercoref)
		Me.Controls.Add(Me.apac12intercoref)
		Me.Controls.Add(Me.apac3intercoref)
		Me.Controls.Add(Me.asbintercoref)
		Me.Controls.Add(Me.asbcneref)
		Me.Controls.Add(Me.apac3cneref)
		Me.Controls.Add(Me.apac12cneref)
		Me.Controls.Add(Me.agbcneref)
		Me.Controls.Add(Me.ashcneref)
		Me.Controls.Add(Me.ashintercoref)
		Me.Controls.Add(Me.ashsyndref)
		Me.Controls.Add(Me.agbsyndref)
		Me.Controls.Add(Me.apac12syndref)
		Me.Controls.Add(Me.apac3syndref)
		Me.Controls.Add(Me.asbsyndref)
		Me.Controls.Add(Me.txrefthsynd)
		Me.Controls.Add(Me.ashtseref)
		Me.Controls.Add(Me.agbtseref)
		Me.Controls.Add(Me.apac12tseref)
		Me.Controls.Add(Me.apac3tseref)
		Me.Controls.Add(Me.asbtseref)
		Me.Controls.Add(Me.txrefthtse)
		Me.Controls.Add(Me.txcom)
		Me.Controls.Add(Me.txsynd)
		Me.Controls.Add(Me.txgrp)
		Me.Controls.Add(Me.txtse)
		Me.Controls.Add(Me.ASBdept)
		Me.Controls.Add(Me.APAC3dept)
		Me.Controls.Add(Me.APAC12dept)
		Me.Controls.Add(Me.AGBdept)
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
		Me.Name = "frmAbattementsTHReforme"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "frmAbattementsTHReforme"
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
