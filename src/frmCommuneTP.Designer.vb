<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCommuneTP
  Inherits System.Windows.Forms.Form

  'Form remplace la méthode Dispose pour nettoyer la liste des composants.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
    If Disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(Disposing)
  End Sub

  'Requise par le Concepteur Windows Form
  Private components As System.ComponentModel.IContainer

  Public ToolTip1 As System.Windows.Forms.ToolTip
  Public WithEvents txch23 As System.Windows.Forms.TextBox
  Public WithEvents txch24 As System.Windows.Forms.TextBox
  Public WithEvents mbtp07 As System.Windows.Forms.TextBox
  Public WithEvents mbtp19 As System.Windows.Forms.TextBox
  Public WithEvents mbtp05 As System.Windows.Forms.TextBox
  Public WithEvents mbtp17 As System.Windows.Forms.TextBox
  Public WithEvents mbtp18 As System.Windows.Forms.TextBox
  Public WithEvents mbtp06 As System.Windows.Forms.TextBox
  Public WithEvents mbtp20 As System.Windows.Forms.TextBox
  Public WithEvents mbtp08 As System.Windows.Forms.TextBox
  Public WithEvents mbtp12 As System.Windows.Forms.TextBox
  Public WithEvents mbtp24 As System.Windows.Forms.TextBox
  Public WithEvents mbtp10 As System.Windows.Forms.TextBox
  Public WithEvents mbtp22 As System.Windows.Forms.TextBox
  Public WithEvents mbtp04 As System.Windows.Forms.TextBox
  Public WithEvents mbtp02 As System.Windows.Forms.TextBox
  Public WithEvents mbtp16 As System.Windows.Forms.TextBox
  Public WithEvents mbtp14 As System.Windows.Forms.TextBox
  Public WithEvents mbtp21 As System.Windows.Forms.TextBox
  Public WithEvents mbtp09 As System.Windows.Forms.TextBox
  Public WithEvents mbtp15 As System.Windows.Forms.TextBox
  Public WithEvents mbtp03 As System.Windows.Forms.TextBox
  Public WithEvents txcnt0 As System.Windows.Forms.TextBox
  Public WithEvents txcns0 As System.Windows.Forms.TextBox
  Public WithEvents txcnu0 As System.Windows.Forms.TextBox
  Public WithEvents txcna0 As System.Windows.Forms.TextBox
  Public WithEvents txch2 As System.Windows.Forms.TextBox
  Public WithEvents txch1 As System.Windows.Forms.TextBox
  Public WithEvents mndpdf As System.Windows.Forms.TextBox
  Public WithEvents mnchpa As System.Windows.Forms.TextBox
  Public WithEvents mnchf1 As System.Windows.Forms.TextBox
  Public WithEvents txch0 As System.Windows.Forms.TextBox
  Public WithEvents mnchdf As System.Windows.Forms.TextBox
  Public WithEvents mnrgdf As System.Windows.Forms.TextBox
  Public WithEvents mnchd As System.Windows.Forms.TextBox
  Public WithEvents txcnz2 As System.Windows.Forms.TextBox
  Public WithEvents mnchf2 As System.Windows.Forms.TextBox
  Public WithEvents mbtp13 As System.Windows.Forms.TextBox
  Public WithEvents mbtp01 As System.Windows.Forms.TextBox
  Public WithEvents mbtp23 As System.Windows.Forms.TextBox
  Public WithEvents mbtp11 As System.Windows.Forms.TextBox
  Public WithEvents libcom As System.Windows.Forms.TextBox
  Public WithEvents ifp As System.Windows.Forms.TextBox
  Public WithEvents ccocom As System.Windows.Forms.TextBox
  Public WithEvents tycngr As System.Windows.Forms.TextBox
  Public WithEvents ctcngr As System.Windows.Forms.TextBox
  Public WithEvents citpcn As System.Windows.Forms.TextBox
  Public WithEvents ditp As System.Windows.Forms.TextBox
  Public WithEvents datpmj As System.Windows.Forms.TextBox
  Public WithEvents datpmr As System.Windows.Forms.TextBox
  Public WithEvents nrtp As System.Windows.Forms.TextBox
  Public WithEvents _Label2_23 As System.Windows.Forms.Label
  Public WithEvents _Label2_22 As System.Windows.Forms.Label
  Public WithEvents _Label2_21 As System.Windows.Forms.Label
  Public WithEvents _Label2_20 As System.Windows.Forms.Label
  Public WithEvents _Label2_19 As System.Windows.Forms.Label
  Public WithEvents _Label2_18 As System.Windows.Forms.Label
  Public WithEvents _Label2_17 As System.Windows.Forms.Label
  Public WithEvents _Label2_16 As System.Windows.Forms.Label
  Public WithEvents _Label2_15 As System.Windows.Forms.Label
  Public WithEvents _Label2_12 As System.Windows.Forms.Label
  Public WithEvents _Label2_11 As System.Windows.Forms.Label
  Public WithEvents _Label2_10 As System.Windows.Forms.Label
  Public WithEvents _Label2_9 As System.Windows.Forms.Label
  Public WithEvents _Label2_6 As System.Windows.Forms.Label
  Public WithEvents _Surface_16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Label2_14 As System.Windows.Forms.Label
  Public WithEvents _Label2_13 As System.Windows.Forms.Label
  Public WithEvents _Label2_8 As System.Windows.Forms.Label
  Public WithEvents _Label2_7 As System.Windows.Forms.Label
  Public WithEvents _Label2_5 As System.Windows.Forms.Label
  Public WithEvents _Surface_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Label2_64 As System.Windows.Forms.Label
  Public WithEvents _Label2_67 As System.Windows.Forms.Label
  Public WithEvents _Label2_51 As System.Windows.Forms.Label
  Public WithEvents _Label2_52 As System.Windows.Forms.Label
  Public WithEvents _Label2_53 As System.Windows.Forms.Label
  Public WithEvents _Label2_54 As System.Windows.Forms.Label
  Public WithEvents _Label2_57 As System.Windows.Forms.Label
  Public WithEvents _Label2_60 As System.Windows.Forms.Label
  Public WithEvents _Label2_61 As System.Windows.Forms.Label
  Public WithEvents _Label2_62 As System.Windows.Forms.Label
  Public WithEvents _Label2_63 As System.Windows.Forms.Label
  Public WithEvents _Label2_65 As System.Windows.Forms.Label
  Public WithEvents _Label2_66 As System.Windows.Forms.Label
  Public WithEvents _Label2_68 As System.Windows.Forms.Label
  Public WithEvents _Label2_69 As System.Windows.Forms.Label
  Public WithEvents _Label2_70 As System.Windows.Forms.Label
  Public WithEvents _Label2_71 As System.Windows.Forms.Label
  Public WithEvents _Label2_72 As System.Windows.Forms.Label
  Public WithEvents _Label2_75 As System.Windows.Forms.Label
  Public WithEvents _Label2_43 As System.Windows.Forms.Label
  Public WithEvents _Label2_46 As System.Windows.Forms.Label
  Public WithEvents _Label2_47 As System.Windows.Forms.Label
  Public WithEvents _Label2_4 As System.Windows.Forms.Label
  Public WithEvents _Label2_3 As System.Windows.Forms.Label
  Public WithEvents _Label2_2 As System.Windows.Forms.Label
  Public WithEvents _Label2_1 As System.Windows.Forms.Label
  Public WithEvents _Label2_0 As System.Windows.Forms.Label
  Public WithEvents _Label1_0 As System.Windows.Forms.Label
  Public WithEvents Label3 As System.Windows.Forms.Label
  Public WithEvents lbldmajo As System.Windows.Forms.Label
  Public WithEvents lbldmer As System.Windows.Forms.Label
  Public WithEvents lblnumrol As System.Windows.Forms.Label
  Public WithEvents lblTitre As System.Windows.Forms.Label
  Public WithEvents _Surface_9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
  Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
  Public WithEvents Surface As RectangleShapeArray
  Public WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
  'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
  'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
  'Ne la modifiez pas à l'aide de l'éditeur de code.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me._Label2_3 = New System.Windows.Forms.Label
    Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Me._Surface_16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
    Me.txch23 = New System.Windows.Forms.TextBox
    Me.txch24 = New System.Windows.Forms.TextBox
    Me.mbtp07 = New System.Windows.Forms.TextBox
    Me.mbtp19 = New System.Windows.Forms.TextBox
    Me.mbtp05 = New System.Windows.Forms.TextBox
    Me.mbtp17 = New System.Windows.Forms.TextBox
    Me.mbtp18 = New System.Windows.Forms.TextBox
    Me.mbtp06 = New System.Windows.Forms.TextBox
    Me.mbtp20 = New System.Windows.Forms.TextBox
    Me.mbtp08 = New System.Windows.Forms.TextBox
    Me.mbtp12 = New System.Windows.Forms.TextBox
    Me.mbtp24 = New System.Windows.Forms.TextBox
    Me.mbtp10 = New System.Windows.Forms.TextBox
    Me.mbtp22 = New System.Windows.Forms.TextBox
    Me.mbtp04 = New System.Windows.Forms.TextBox
    Me.mbtp02 = New System.Windows.Forms.TextBox
    Me.mbtp16 = New System.Windows.Forms.TextBox
    Me.mbtp14 = New System.Windows.Forms.TextBox
    Me.mbtp21 = New System.Windows.Forms.TextBox
    Me.mbtp09 = New System.Windows.Forms.TextBox
    Me.mbtp15 = New System.Windows.Forms.TextBox
    Me.mbtp03 = New System.Windows.Forms.TextBox
    Me.txcnt0 = New System.Windows.Forms.TextBox
    Me.txcns0 = New System.Windows.Forms.TextBox
    Me.txcnu0 = New System.Windows.Forms.TextBox
    Me.txcna0 = New System.Windows.Forms.TextBox
    Me.txch2 = New System.Windows.Forms.TextBox
    Me.txch1 = New System.Windows.Forms.TextBox
    Me.mndpdf = New System.Windows.Forms.TextBox
    Me.mnchpa = New System.Windows.Forms.TextBox
    Me.mnchf1 = New System.Windows.Forms.TextBox
    Me.txch0 = New System.Windows.Forms.TextBox
    Me.mnchdf = New System.Windows.Forms.TextBox
    Me.mnrgdf = New System.Windows.Forms.TextBox
    Me.mnchd = New System.Windows.Forms.TextBox
    Me.txcnz2 = New System.Windows.Forms.TextBox
    Me.mnchf2 = New System.Windows.Forms.TextBox
    Me.mbtp13 = New System.Windows.Forms.TextBox
    Me.mbtp01 = New System.Windows.Forms.TextBox
    Me.mbtp23 = New System.Windows.Forms.TextBox
    Me.mbtp11 = New System.Windows.Forms.TextBox
    Me.libcom = New System.Windows.Forms.TextBox
    Me.ifp = New System.Windows.Forms.TextBox
    Me.ccocom = New System.Windows.Forms.TextBox
    Me.tycngr = New System.Windows.Forms.TextBox
    Me.ctcngr = New System.Windows.Forms.TextBox
    Me.citpcn = New System.Windows.Forms.TextBox
    Me.ditp = New System.Windows.Forms.TextBox
    Me.datpmj = New System.Windows.Forms.TextBox
    Me.datpmr = New System.Windows.Forms.TextBox
    Me.nrtp = New System.Windows.Forms.TextBox
    Me._Label2_23 = New System.Windows.Forms.Label
    Me._Label2_22 = New System.Windows.Forms.Label
    Me._Label2_21 = New System.Windows.Forms.Label
    Me._Label2_20 = New System.Windows.Forms.Label
    Me._Label2_19 = New System.Windows.Forms.Label
    Me._Label2_18 = New System.Windows.Forms.Label
    Me._Label2_17 = New System.Windows.Forms.Label
    Me._Label2_16 = New System.Windows.Forms.Label
    Me._Label2_15 = New System.Windows.Forms.Label
    Me._Label2_12 = New System.Windows.Forms.Label
    Me._Label2_11 = New System.Windows.Forms.Label
    Me._Label2_10 = New System.Windows.Forms.Label
    Me._Label2_9 = New System.Windows.Forms.Label
    Me._Label2_6 = New System.Windows.Forms.Label
    Me._Label2_14 = New System.Windows.Forms.Label
    Me._Label2_13 = New System.Windows.Forms.Label
    Me._Label2_8 = New System.Windows.Forms.Label
    Me._Label2_7 = New System.Windows.Forms.Label
    Me._Label2_5 = New System.Windows.Forms.Label
    Me._Label2_64 = New System.Windows.Forms.Label
    Me._Label2_67 = New System.Windows.Forms.Label
    Me._Label2_51 = New System.Windows.Forms.Label
    Me._Label2_52 = New System.Windows.Forms.Label
    Me._Label2_53 = New System.Windows.Forms.Label
    Me._Label2_54 = New System.Windows.Forms.Label
    Me._Label2_57 = New System.Windows.Forms.Label
    Me._Label2_60 = New System.Windows.Forms.Label
    Me._Label2_61 = New System.Windows.Forms.Label
    Me._Label2_62 = New System.Windows.Forms.Label
    Me._Label2_63 = New System.Windows.Forms.Label
    Me._Label2_65 = New System.Windows.Forms.Label
    Me._Label2_66 = New System.Windows.Forms.Label
    Me._Label2_68 = New System.Windows.Forms.Label
    Me._Label2_69 = New System.Windows.Forms.Label
    Me._Label2_70 = New System.Windows.Forms.Label
    Me._Label2_71 = New System.Windows.Forms.Label
    Me._Label2_72 = New System.Windows.Forms.Label
    Me._Label2_75 = New System.Windows.Forms.Label
    Me._Label2_43 = New System.Windows.Forms.Label
    Me._Label2_46 = New System.Windows.Forms.Label
    Me._Label2_47 = New System.Windows.Forms.Label
    Me._Label2_4 = New System.Windows.Forms.Label
    Me._Label2_2 = New System.Windows.Forms.Label
    Me._Label2_1 = New System.Windows.Forms.Label
    Me._Label2_0 = New System.Windows.Forms.Label
    Me._Label1_0 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.lbldmajo = New System.Windows.Forms.Label
    Me.lbldmer = New System.Windows.Forms.Label
    Me.lblnumrol = New System.Windows.Forms.Label
    Me.lblTitre = New System.Windows.Forms.Label
    Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Label2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.Surface = New RectangleShapeArray(Me.components)
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    '_Label2_3
    '
    Me._Label2_3.BackColor = System.Drawing.Color.Transparent
    Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_3, CType(3, Short))
    Me._Label2_3.Location = New System.Drawing.Point(445, 66)
    Me._Label2_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_3.Name = "_Label2_3"
    Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_3.Size = New System.Drawing.Size(32, 17)
    Me._Label2_3.TabIndex = 19
    Me._Label2_3.Text = "IFP"
    Me.ToolTip1.SetToolTip(Me._Label2_3, "Intégration Fiscale Progressive")
    '
    'ShapeContainer1
    '
    Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
    Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
    Me.ShapeContainer1.Name = "ShapeContainer1"
    Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_16, Me._Surface_15, Me._Surface_12, Me._Surface_1, Me._Surface_9, Me._Surface_4, Me._Surface_6, Me._Surface_7, Me._Surface_8, Me._Surface_14, Me._Surface_10, Me._Surface_11, Me._Surface_3, Me._Surface_2, Me._Surface_5, Me._Surface_13, Me._Surface_0})
    Me.ShapeContainer1.Size = New System.Drawing.Size(1231, 884)
    Me.ShapeContainer1.TabIndex = 103
    Me.ShapeContainer1.TabStop = False
    '
    '_Surface_16
    '
    Me._Surface_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_16.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_16.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_16, CType(16, Short))
    Me._Surface_16.Location = New System.Drawing.Point(550, 104)
    Me._Surface_16.Name = "_Surface_16"
    Me._Surface_16.Size = New System.Drawing.Size(89, 136)
    '
    '_Surface_15
    '
    Me._Surface_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_15.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_15.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_15, CType(15, Short))
    Me._Surface_15.Location = New System.Drawing.Point(304, 104)
    Me._Surface_15.Name = "_Surface_15"
    Me._Surface_15.Size = New System.Drawing.Size(83, 136)
    '
    '_Surface_12
    '
    Me._Surface_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_12.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_12.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_12, CType(12, Short))
    Me._Surface_12.Location = New System.Drawing.Point(142, 104)
    Me._Surface_12.Name = "_Surface_12"
    Me._Surface_12.Size = New System.Drawing.Size(81, 136)
    '
    '_Surface_1
    '
    Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_1.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
    Me._Surface_1.Location = New System.Drawing.Point(2, 102)
    Me._Surface_1.Name = "_Surface_1"
    Me._Surface_1.Size = New System.Drawing.Size(637, 20)
    '
    '_Surface_9
    '
    Me._Surface_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_9.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_9.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_9, CType(9, Short))
    Me._Surface_9.Location = New System.Drawing.Point(2, 376)
    Me._Surface_9.Name = "_Surface_9"
    Me._Surface_9.Size = New System.Drawing.Size(227, 48)
    '
    '_Surface_4
    '
    Me._Surface_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_4.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_4.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_4, CType(4, Short))
    Me._Surface_4.Location = New System.Drawing.Point(232, 280)
    Me._Surface_4.Name = "_Surface_4"
    Me._Surface_4.Size = New System.Drawing.Size(405, 33)
    '
    '_Surface_6
    '
    Me._Surface_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_6.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_6.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_6, CType(6, Short))
    Me._Surface_6.Location = New System.Drawing.Point(504, 552)
    Me._Surface_6.Name = "_Surface_6"
    Me._Surface_6.Size = New System.Drawing.Size(405, 23)
    '
    '_Surface_7
    '
    Me._Surface_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_7.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_7.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_7, CType(7, Short))
    Me._Surface_7.Location = New System.Drawing.Point(232, 311)
    Me._Surface_7.Name = "_Surface_7"
    Me._Surface_7.Size = New System.Drawing.Size(405, 27)
    '
    '_Surface_8
    '
    Me._Surface_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_8.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_8.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_8, CType(8, Short))
    Me._Surface_8.Location = New System.Drawing.Point(232, 240)
    Me._Surface_8.Name = "_Surface_8"
    Me._Surface_8.Size = New System.Drawing.Size(405, 129)
    '
    '_Surface_14
    '
    Me._Surface_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_14.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_14.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_14.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_14, CType(14, Short))
    Me._Surface_14.Location = New System.Drawing.Point(2, 288)
    Me._Surface_14.Name = "_Surface_14"
    Me._Surface_14.Size = New System.Drawing.Size(227, 63)
    '
    '_Surface_10
    '
    Me._Surface_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_10.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_10.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_10.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_10, CType(10, Short))
    Me._Surface_10.Location = New System.Drawing.Point(2, 240)
    Me._Surface_10.Name = "_Surface_10"
    Me._Surface_10.Size = New System.Drawing.Size(227, 137)
    '
    '_Surface_11
    '
    Me._Surface_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_11.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_11.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_11.FillColor = System.Drawing.Color.Black
    Me._Surface_11.Location = New System.Drawing.Point(2, 240)
    Me._Surface_11.Name = "_Surface_11"
    Me._Surface_11.Size = New System.Drawing.Size(637, 185)
    '
    '_Surface_3
    '
    Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_3.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
    Me._Surface_3.Location = New System.Drawing.Point(2, 176)
    Me._Surface_3.Name = "_Surface_3"
    Me._Surface_3.Size = New System.Drawing.Size(637, 20)
    '
    '_Surface_2
    '
    Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_2.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
    Me._Surface_2.Location = New System.Drawing.Point(468, 102)
    Me._Surface_2.Name = "_Surface_2"
    Me._Surface_2.Size = New System.Drawing.Size(82, 139)
    '
    '_Surface_5
    '
    Me._Surface_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_5.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_5.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_5, CType(5, Short))
    Me._Surface_5.Location = New System.Drawing.Point(2, 104)
    Me._Surface_5.Name = "_Surface_5"
    Me._Surface_5.Size = New System.Drawing.Size(637, 139)
    '
    '_Surface_13
    '
    Me._Surface_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_13.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_13.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_13.FillColor = System.Drawing.Color.Black
    Me.Surface.SetIndex(Me._Surface_13, CType(13, Short))
    Me._Surface_13.Location = New System.Drawing.Point(2, 88)
    Me._Surface_13.Name = "_Surface_13"
    Me._Surface_13.Size = New System.Drawing.Size(637, 15)
    '
    '_Surface_0
    '
    Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
    Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
    Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
    Me._Surface_0.FillColor = System.Drawing.Color.Black
    Me._Surface_0.Location = New System.Drawing.Point(2, 19)
    Me._Surface_0.Name = "_Surface_0"
    Me._Surface_0.Size = New System.Drawing.Size(637, 406)
    '
    'txch23
    '
    Me.txch23.AcceptsReturn = True
    Me.txch23.BackColor = System.Drawing.SystemColors.Window
    Me.txch23.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txch23.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txch23.Location = New System.Drawing.Point(192, 495)
    Me.txch23.Margin = New System.Windows.Forms.Padding(4)
    Me.txch23.MaxLength = 0
    Me.txch23.Name = "txch23"
    Me.txch23.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txch23.Size = New System.Drawing.Size(103, 22)
    Me.txch23.TabIndex = 101
    Me.txch23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txch24
    '
    Me.txch24.AcceptsReturn = True
    Me.txch24.BackColor = System.Drawing.SystemColors.Window
    Me.txch24.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txch24.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txch24.Location = New System.Drawing.Point(192, 468)
    Me.txch24.Margin = New System.Windows.Forms.Padding(4)
    Me.txch24.MaxLength = 0
    Me.txch24.Name = "txch24"
    Me.txch24.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txch24.Size = New System.Drawing.Size(103, 22)
    Me.txch24.TabIndex = 99
    Me.txch24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp07
    '
    Me.mbtp07.AcceptsReturn = True
    Me.mbtp07.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp07.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp07.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp07.Location = New System.Drawing.Point(517, 183)
    Me.mbtp07.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp07.MaxLength = 0
    Me.mbtp07.Name = "mbtp07"
    Me.mbtp07.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp07.Size = New System.Drawing.Size(103, 22)
    Me.mbtp07.TabIndex = 86
    Me.mbtp07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp19
    '
    Me.mbtp19.AcceptsReturn = True
    Me.mbtp19.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp19.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp19.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp19.Location = New System.Drawing.Point(517, 159)
    Me.mbtp19.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp19.MaxLength = 0
    Me.mbtp19.Name = "mbtp19"
    Me.mbtp19.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp19.Size = New System.Drawing.Size(103, 22)
    Me.mbtp19.TabIndex = 85
    Me.mbtp19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp05
    '
    Me.mbtp05.AcceptsReturn = True
    Me.mbtp05.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp05.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp05.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp05.Location = New System.Drawing.Point(408, 183)
    Me.mbtp05.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp05.MaxLength = 0
    Me.mbtp05.Name = "mbtp05"
    Me.mbtp05.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp05.Size = New System.Drawing.Size(103, 22)
    Me.mbtp05.TabIndex = 84
    Me.mbtp05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp17
    '
    Me.mbtp17.AcceptsReturn = True
    Me.mbtp17.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp17.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp17.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp17.Location = New System.Drawing.Point(408, 159)
    Me.mbtp17.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp17.MaxLength = 0
    Me.mbtp17.Name = "mbtp17"
    Me.mbtp17.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp17.Size = New System.Drawing.Size(103, 22)
    Me.mbtp17.TabIndex = 83
    Me.mbtp17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp18
    '
    Me.mbtp18.AcceptsReturn = True
    Me.mbtp18.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp18.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp18.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp18.Location = New System.Drawing.Point(408, 242)
    Me.mbtp18.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp18.MaxLength = 0
    Me.mbtp18.Name = "mbtp18"
    Me.mbtp18.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp18.Size = New System.Drawing.Size(103, 22)
    Me.mbtp18.TabIndex = 82
    Me.mbtp18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp06
    '
    Me.mbtp06.AcceptsReturn = True
    Me.mbtp06.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp06.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp06.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp06.Location = New System.Drawing.Point(408, 268)
    Me.mbtp06.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp06.MaxLength = 0
    Me.mbtp06.Name = "mbtp06"
    Me.mbtp06.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp06.Size = New System.Drawing.Size(103, 22)
    Me.mbtp06.TabIndex = 81
    Me.mbtp06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp20
    '
    Me.mbtp20.AcceptsReturn = True
    Me.mbtp20.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp20.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp20.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp20.Location = New System.Drawing.Point(517, 242)
    Me.mbtp20.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp20.MaxLength = 0
    Me.mbtp20.Name = "mbtp20"
    Me.mbtp20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp20.Size = New System.Drawing.Size(103, 22)
    Me.mbtp20.TabIndex = 80
    Me.mbtp20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp08
    '
    Me.mbtp08.AcceptsReturn = True
    Me.mbtp08.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp08.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp08.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp08.Location = New System.Drawing.Point(517, 268)
    Me.mbtp08.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp08.MaxLength = 0
    Me.mbtp08.Name = "mbtp08"
    Me.mbtp08.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp08.Size = New System.Drawing.Size(103, 22)
    Me.mbtp08.TabIndex = 79
    Me.mbtp08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp12
    '
    Me.mbtp12.AcceptsReturn = True
    Me.mbtp12.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp12.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp12.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp12.Location = New System.Drawing.Point(737, 268)
    Me.mbtp12.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp12.MaxLength = 0
    Me.mbtp12.Name = "mbtp12"
    Me.mbtp12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp12.Size = New System.Drawing.Size(103, 22)
    Me.mbtp12.TabIndex = 78
    Me.mbtp12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp24
    '
    Me.mbtp24.AcceptsReturn = True
    Me.mbtp24.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp24.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp24.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp24.Location = New System.Drawing.Point(737, 242)
    Me.mbtp24.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp24.MaxLength = 0
    Me.mbtp24.Name = "mbtp24"
    Me.mbtp24.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp24.Size = New System.Drawing.Size(103, 22)
    Me.mbtp24.TabIndex = 77
    Me.mbtp24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp10
    '
    Me.mbtp10.AcceptsReturn = True
    Me.mbtp10.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp10.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp10.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp10.Location = New System.Drawing.Point(627, 268)
    Me.mbtp10.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp10.MaxLength = 0
    Me.mbtp10.Name = "mbtp10"
    Me.mbtp10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp10.Size = New System.Drawing.Size(103, 22)
    Me.mbtp10.TabIndex = 76
    Me.mbtp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp22
    '
    Me.mbtp22.AcceptsReturn = True
    Me.mbtp22.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp22.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp22.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp22.Location = New System.Drawing.Point(627, 242)
    Me.mbtp22.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp22.MaxLength = 0
    Me.mbtp22.Name = "mbtp22"
    Me.mbtp22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp22.Size = New System.Drawing.Size(103, 22)
    Me.mbtp22.TabIndex = 75
    Me.mbtp22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp04
    '
    Me.mbtp04.AcceptsReturn = True
    Me.mbtp04.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp04.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp04.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp04.Location = New System.Drawing.Point(299, 268)
    Me.mbtp04.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp04.MaxLength = 0
    Me.mbtp04.Name = "mbtp04"
    Me.mbtp04.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp04.Size = New System.Drawing.Size(103, 22)
    Me.mbtp04.TabIndex = 72
    Me.mbtp04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp02
    '
    Me.mbtp02.AcceptsReturn = True
    Me.mbtp02.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp02.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp02.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp02.Location = New System.Drawing.Point(192, 268)
    Me.mbtp02.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp02.MaxLength = 0
    Me.mbtp02.Name = "mbtp02"
    Me.mbtp02.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp02.Size = New System.Drawing.Size(103, 22)
    Me.mbtp02.TabIndex = 71
    Me.mbtp02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp16
    '
    Me.mbtp16.AcceptsReturn = True
    Me.mbtp16.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp16.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp16.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp16.Location = New System.Drawing.Point(299, 242)
    Me.mbtp16.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp16.MaxLength = 0
    Me.mbtp16.Name = "mbtp16"
    Me.mbtp16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp16.Size = New System.Drawing.Size(103, 22)
    Me.mbtp16.TabIndex = 70
    Me.mbtp16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp14
    '
    Me.mbtp14.AcceptsReturn = True
    Me.mbtp14.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp14.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp14.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp14.Location = New System.Drawing.Point(192, 242)
    Me.mbtp14.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp14.MaxLength = 0
    Me.mbtp14.Name = "mbtp14"
    Me.mbtp14.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp14.Size = New System.Drawing.Size(103, 22)
    Me.mbtp14.TabIndex = 69
    Me.mbtp14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp21
    '
    Me.mbtp21.AcceptsReturn = True
    Me.mbtp21.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp21.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp21.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp21.Location = New System.Drawing.Point(627, 159)
    Me.mbtp21.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp21.MaxLength = 0
    Me.mbtp21.Name = "mbtp21"
    Me.mbtp21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp21.Size = New System.Drawing.Size(103, 22)
    Me.mbtp21.TabIndex = 68
    Me.mbtp21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp09
    '
    Me.mbtp09.AcceptsReturn = True
    Me.mbtp09.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp09.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp09.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp09.Location = New System.Drawing.Point(627, 183)
    Me.mbtp09.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp09.MaxLength = 0
    Me.mbtp09.Name = "mbtp09"
    Me.mbtp09.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp09.Size = New System.Drawing.Size(103, 22)
    Me.mbtp09.TabIndex = 67
    Me.mbtp09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp15
    '
    Me.mbtp15.AcceptsReturn = True
    Me.mbtp15.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp15.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp15.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp15.Location = New System.Drawing.Point(299, 159)
    Me.mbtp15.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp15.MaxLength = 0
    Me.mbtp15.Name = "mbtp15"
    Me.mbtp15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp15.Size = New System.Drawing.Size(103, 22)
    Me.mbtp15.TabIndex = 66
    Me.mbtp15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp03
    '
    Me.mbtp03.AcceptsReturn = True
    Me.mbtp03.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp03.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp03.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp03.Location = New System.Drawing.Point(299, 183)
    Me.mbtp03.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp03.MaxLength = 0
    Me.mbtp03.Name = "mbtp03"
    Me.mbtp03.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp03.Size = New System.Drawing.Size(103, 22)
    Me.mbtp03.TabIndex = 65
    Me.mbtp03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txcnt0
    '
    Me.txcnt0.AcceptsReturn = True
    Me.txcnt0.BackColor = System.Drawing.SystemColors.Window
    Me.txcnt0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txcnt0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txcnt0.Location = New System.Drawing.Point(192, 300)
    Me.txcnt0.Margin = New System.Windows.Forms.Padding(4)
    Me.txcnt0.MaxLength = 0
    Me.txcnt0.Name = "txcnt0"
    Me.txcnt0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txcnt0.Size = New System.Drawing.Size(103, 22)
    Me.txcnt0.TabIndex = 42
    Me.txcnt0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txcns0
    '
    Me.txcns0.AcceptsReturn = True
    Me.txcns0.BackColor = System.Drawing.SystemColors.Window
    Me.txcns0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txcns0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txcns0.Location = New System.Drawing.Point(192, 326)
    Me.txcns0.Margin = New System.Windows.Forms.Padding(4)
    Me.txcns0.MaxLength = 0
    Me.txcns0.Name = "txcns0"
    Me.txcns0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txcns0.Size = New System.Drawing.Size(103, 22)
    Me.txcns0.TabIndex = 41
    Me.txcns0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txcnu0
    '
    Me.txcnu0.AcceptsReturn = True
    Me.txcnu0.BackColor = System.Drawing.SystemColors.Window
    Me.txcnu0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txcnu0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txcnu0.Location = New System.Drawing.Point(192, 356)
    Me.txcnu0.Margin = New System.Windows.Forms.Padding(4)
    Me.txcnu0.MaxLength = 0
    Me.txcnu0.Name = "txcnu0"
    Me.txcnu0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txcnu0.Size = New System.Drawing.Size(103, 22)
    Me.txcnu0.TabIndex = 40
    Me.txcnu0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txcna0
    '
    Me.txcna0.AcceptsReturn = True
    Me.txcna0.BackColor = System.Drawing.SystemColors.Window
    Me.txcna0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txcna0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txcna0.Location = New System.Drawing.Point(192, 380)
    Me.txcna0.Margin = New System.Windows.Forms.Padding(4)
    Me.txcna0.MaxLength = 0
    Me.txcna0.Name = "txcna0"
    Me.txcna0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txcna0.Size = New System.Drawing.Size(103, 22)
    Me.txcna0.TabIndex = 39
    Me.txcna0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txch2
    '
    Me.txch2.AcceptsReturn = True
    Me.txch2.BackColor = System.Drawing.SystemColors.Window
    Me.txch2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txch2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txch2.Location = New System.Drawing.Point(192, 434)
    Me.txch2.Margin = New System.Windows.Forms.Padding(4)
    Me.txch2.MaxLength = 0
    Me.txch2.Name = "txch2"
    Me.txch2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txch2.Size = New System.Drawing.Size(103, 22)
    Me.txch2.TabIndex = 38
    Me.txch2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txch1
    '
    Me.txch1.AcceptsReturn = True
    Me.txch1.BackColor = System.Drawing.SystemColors.Window
    Me.txch1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txch1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txch1.Location = New System.Drawing.Point(737, 298)
    Me.txch1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.txch1.MaximumSize = New System.Drawing.Size(133, 22)
    Me.txch1.MaxLength = 0
    Me.txch1.Name = "txch1"
    Me.txch1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txch1.Size = New System.Drawing.Size(103, 22)
    Me.txch1.TabIndex = 37
    Me.txch1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mndpdf
    '
    Me.mndpdf.AcceptsReturn = True
    Me.mndpdf.BackColor = System.Drawing.SystemColors.Window
    Me.mndpdf.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mndpdf.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mndpdf.Location = New System.Drawing.Point(737, 321)
    Me.mndpdf.Margin = New System.Windows.Forms.Padding(4)
    Me.mndpdf.MaximumSize = New System.Drawing.Size(133, 22)
    Me.mndpdf.MaxLength = 0
    Me.mndpdf.Name = "mndpdf"
    Me.mndpdf.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mndpdf.Size = New System.Drawing.Size(103, 22)
    Me.mndpdf.TabIndex = 36
    Me.mndpdf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mnchpa
    '
    Me.mnchpa.AcceptsReturn = True
    Me.mnchpa.BackColor = System.Drawing.SystemColors.Window
    Me.mnchpa.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mnchpa.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mnchpa.Location = New System.Drawing.Point(1079, 788)
    Me.mnchpa.Margin = New System.Windows.Forms.Padding(4)
    Me.mnchpa.MaxLength = 0
    Me.mnchpa.Name = "mnchpa"
    Me.mnchpa.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mnchpa.Size = New System.Drawing.Size(103, 22)
    Me.mnchpa.TabIndex = 35
    Me.mnchpa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.mnchpa.Visible = False
    '
    'mnchf1
    '
    Me.mnchf1.AcceptsReturn = True
    Me.mnchf1.BackColor = System.Drawing.SystemColors.Window
    Me.mnchf1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mnchf1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mnchf1.Location = New System.Drawing.Point(1079, 812)
    Me.mnchf1.Margin = New System.Windows.Forms.Padding(4)
    Me.mnchf1.MaxLength = 0
    Me.mnchf1.Name = "mnchf1"
    Me.mnchf1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mnchf1.Size = New System.Drawing.Size(103, 22)
    Me.mnchf1.TabIndex = 34
    Me.mnchf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.mnchf1.Visible = False
    '
    'txch0
    '
    Me.txch0.AcceptsReturn = True
    Me.txch0.BackColor = System.Drawing.SystemColors.Window
    Me.txch0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txch0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txch0.Location = New System.Drawing.Point(737, 423)
    Me.txch0.Margin = New System.Windows.Forms.Padding(4)
    Me.txch0.MaxLength = 0
    Me.txch0.Name = "txch0"
    Me.txch0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txch0.Size = New System.Drawing.Size(103, 22)
    Me.txch0.TabIndex = 33
    Me.txch0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mnchdf
    '
    Me.mnchdf.AcceptsReturn = True
    Me.mnchdf.BackColor = System.Drawing.SystemColors.Window
    Me.mnchdf.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mnchdf.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mnchdf.Location = New System.Drawing.Point(736, 350)
    Me.mnchdf.Margin = New System.Windows.Forms.Padding(4)
    Me.mnchdf.MaxLength = 0
    Me.mnchdf.Name = "mnchdf"
    Me.mnchdf.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mnchdf.Size = New System.Drawing.Size(103, 22)
    Me.mnchdf.TabIndex = 32
    Me.mnchdf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mnrgdf
    '
    Me.mnrgdf.AcceptsReturn = True
    Me.mnrgdf.BackColor = System.Drawing.SystemColors.Window
    Me.mnrgdf.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mnrgdf.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mnrgdf.Location = New System.Drawing.Point(1099, 679)
    Me.mnrgdf.Margin = New System.Windows.Forms.Padding(4)
    Me.mnrgdf.MaxLength = 0
    Me.mnrgdf.Name = "mnrgdf"
    Me.mnrgdf.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mnrgdf.Size = New System.Drawing.Size(103, 22)
    Me.mnrgdf.TabIndex = 31
    Me.mnrgdf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.mnrgdf.Visible = False
    '
    'mnchd
    '
    Me.mnchd.AcceptsReturn = True
    Me.mnchd.BackColor = System.Drawing.SystemColors.Window
    Me.mnchd.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mnchd.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mnchd.Location = New System.Drawing.Point(737, 386)
    Me.mnchd.Margin = New System.Windows.Forms.Padding(4)
    Me.mnchd.MaxLength = 0
    Me.mnchd.Name = "mnchd"
    Me.mnchd.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mnchd.Size = New System.Drawing.Size(103, 22)
    Me.mnchd.TabIndex = 30
    Me.mnchd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'txcnz2
    '
    Me.txcnz2.AcceptsReturn = True
    Me.txcnz2.BackColor = System.Drawing.SystemColors.Window
    Me.txcnz2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txcnz2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txcnz2.Location = New System.Drawing.Point(192, 405)
    Me.txcnz2.Margin = New System.Windows.Forms.Padding(4)
    Me.txcnz2.MaxLength = 0
    Me.txcnz2.Name = "txcnz2"
    Me.txcnz2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txcnz2.Size = New System.Drawing.Size(103, 22)
    Me.txcnz2.TabIndex = 29
    Me.txcnz2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mnchf2
    '
    Me.mnchf2.AcceptsReturn = True
    Me.mnchf2.BackColor = System.Drawing.SystemColors.Window
    Me.mnchf2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mnchf2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mnchf2.Location = New System.Drawing.Point(1079, 738)
    Me.mnchf2.Margin = New System.Windows.Forms.Padding(4)
    Me.mnchf2.MaxLength = 0
    Me.mnchf2.Name = "mnchf2"
    Me.mnchf2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mnchf2.Size = New System.Drawing.Size(103, 22)
    Me.mnchf2.TabIndex = 28
    Me.mnchf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    Me.mnchf2.Visible = False
    '
    'mbtp13
    '
    Me.mbtp13.AcceptsReturn = True
    Me.mbtp13.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp13.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp13.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp13.Location = New System.Drawing.Point(192, 159)
    Me.mbtp13.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp13.MaxLength = 0
    Me.mbtp13.Name = "mbtp13"
    Me.mbtp13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp13.Size = New System.Drawing.Size(103, 22)
    Me.mbtp13.TabIndex = 24
    Me.mbtp13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp01
    '
    Me.mbtp01.AcceptsReturn = True
    Me.mbtp01.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp01.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp01.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp01.Location = New System.Drawing.Point(192, 183)
    Me.mbtp01.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp01.MaxLength = 0
    Me.mbtp01.Name = "mbtp01"
    Me.mbtp01.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp01.Size = New System.Drawing.Size(103, 22)
    Me.mbtp01.TabIndex = 23
    Me.mbtp01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp23
    '
    Me.mbtp23.AcceptsReturn = True
    Me.mbtp23.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp23.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp23.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp23.Location = New System.Drawing.Point(737, 159)
    Me.mbtp23.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp23.MaxLength = 0
    Me.mbtp23.Name = "mbtp23"
    Me.mbtp23.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp23.Size = New System.Drawing.Size(103, 22)
    Me.mbtp23.TabIndex = 22
    Me.mbtp23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'mbtp11
    '
    Me.mbtp11.AcceptsReturn = True
    Me.mbtp11.BackColor = System.Drawing.SystemColors.Window
    Me.mbtp11.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.mbtp11.ForeColor = System.Drawing.SystemColors.WindowText
    Me.mbtp11.Location = New System.Drawing.Point(737, 183)
    Me.mbtp11.Margin = New System.Windows.Forms.Padding(4)
    Me.mbtp11.MaxLength = 0
    Me.mbtp11.Name = "mbtp11"
    Me.mbtp11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.mbtp11.Size = New System.Drawing.Size(103, 22)
    Me.mbtp11.TabIndex = 21
    Me.mbtp11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'libcom
    '
    Me.libcom.AcceptsReturn = True
    Me.libcom.BackColor = System.Drawing.SystemColors.Window
    Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
    Me.libcom.Location = New System.Drawing.Point(491, 81)
    Me.libcom.Margin = New System.Windows.Forms.Padding(4)
    Me.libcom.MaxLength = 0
    Me.libcom.Name = "libcom"
    Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.libcom.Size = New System.Drawing.Size(331, 22)
    Me.libcom.TabIndex = 10
    '
    'ifp
    '
    Me.ifp.AcceptsReturn = True
    Me.ifp.BackColor = System.Drawing.SystemColors.Window
    Me.ifp.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.ifp.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ifp.Location = New System.Drawing.Point(428, 81)
    Me.ifp.Margin = New System.Windows.Forms.Padding(4)
    Me.ifp.MaxLength = 0
    Me.ifp.Name = "ifp"
    Me.ifp.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ifp.Size = New System.Drawing.Size(51, 22)
    Me.ifp.TabIndex = 9
    '
    'ccocom
    '
    Me.ccocom.AcceptsReturn = True
    Me.ccocom.BackColor = System.Drawing.SystemColors.Window
    Me.ccocom.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.ccocom.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ccocom.Location = New System.Drawing.Point(323, 81)
    Me.ccocom.Margin = New System.Windows.Forms.Padding(4)
    Me.ccocom.MaxLength = 0
    Me.ccocom.Name = "ccocom"
    Me.ccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ccocom.Size = New System.Drawing.Size(61, 22)
    Me.ccocom.TabIndex = 8
    '
    'tycngr
    '
    Me.tycngr.AcceptsReturn = True
    Me.tycngr.BackColor = System.Drawing.SystemColors.Window
    Me.tycngr.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.tycngr.ForeColor = System.Drawing.SystemColors.WindowText
    Me.tycngr.Location = New System.Drawing.Point(96, 81)
    Me.tycngr.Margin = New System.Windows.Forms.Padding(4)
    Me.tycngr.MaxLength = 0
    Me.tycngr.Name = "tycngr"
    Me.tycngr.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.tycngr.Size = New System.Drawing.Size(221, 22)
    Me.tycngr.TabIndex = 7
    '
    'ctcngr
    '
    Me.ctcngr.AcceptsReturn = True
    Me.ctcngr.BackColor = System.Drawing.SystemColors.Window
    Me.ctcngr.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.ctcngr.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ctcngr.Location = New System.Drawing.Point(12, 81)
    Me.ctcngr.Margin = New System.Windows.Forms.Padding(4)
    Me.ctcngr.MaxLength = 0
    Me.ctcngr.Name = "ctcngr"
    Me.ctcngr.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ctcngr.Size = New System.Drawing.Size(61, 22)
    Me.ctcngr.TabIndex = 6
    '
    'citpcn
    '
    Me.citpcn.AcceptsReturn = True
    Me.citpcn.BackColor = System.Drawing.SystemColors.Window
    Me.citpcn.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.citpcn.ForeColor = System.Drawing.SystemColors.WindowText
    Me.citpcn.Location = New System.Drawing.Point(688, 42)
    Me.citpcn.Margin = New System.Windows.Forms.Padding(4)
    Me.citpcn.MaxLength = 0
    Me.citpcn.Name = "citpcn"
    Me.citpcn.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.citpcn.Size = New System.Drawing.Size(131, 22)
    Me.citpcn.TabIndex = 5
    '
    'ditp
    '
    Me.ditp.AcceptsReturn = True
    Me.ditp.BackColor = System.Drawing.SystemColors.Window
    Me.ditp.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.ditp.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ditp.Location = New System.Drawing.Point(25, 38)
    Me.ditp.Margin = New System.Windows.Forms.Padding(4)
    Me.ditp.MaxLength = 0
    Me.ditp.Name = "ditp"
    Me.ditp.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ditp.Size = New System.Drawing.Size(40, 22)
    Me.ditp.TabIndex = 4
    Me.ditp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'datpmj
    '
    Me.datpmj.AcceptsReturn = True
    Me.datpmj.BackColor = System.Drawing.SystemColors.Window
    Me.datpmj.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.datpmj.ForeColor = System.Drawing.SystemColors.WindowText
    Me.datpmj.Location = New System.Drawing.Point(496, 39)
    Me.datpmj.Margin = New System.Windows.Forms.Padding(4)
    Me.datpmj.MaxLength = 0
    Me.datpmj.Name = "datpmj"
    Me.datpmj.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.datpmj.Size = New System.Drawing.Size(97, 22)
    Me.datpmj.TabIndex = 3
    '
    'datpmr
    '
    Me.datpmr.AcceptsReturn = True
    Me.datpmr.BackColor = System.Drawing.SystemColors.Window
    Me.datpmr.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.datpmr.ForeColor = System.Drawing.SystemColors.WindowText
    Me.datpmr.Location = New System.Drawing.Point(277, 39)
    Me.datpmr.Margin = New System.Windows.Forms.Padding(4)
    Me.datpmr.MaxLength = 0
    Me.datpmr.Name = "datpmr"
    Me.datpmr.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.datpmr.Size = New System.Drawing.Size(97, 22)
    Me.datpmr.TabIndex = 2
    '
    'nrtp
    '
    Me.nrtp.AcceptsReturn = True
    Me.nrtp.BackColor = System.Drawing.SystemColors.Window
    Me.nrtp.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.nrtp.ForeColor = System.Drawing.SystemColors.WindowText
    Me.nrtp.Location = New System.Drawing.Point(144, 39)
    Me.nrtp.Margin = New System.Windows.Forms.Padding(4)
    Me.nrtp.MaxLength = 0
    Me.nrtp.Name = "nrtp"
    Me.nrtp.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.nrtp.Size = New System.Drawing.Size(53, 22)
    Me.nrtp.TabIndex = 1
    Me.nrtp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    '_Label2_23
    '
    Me._Label2_23.BackColor = System.Drawing.Color.Transparent
    Me._Label2_23.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_23.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_23, CType(23, Short))
    Me._Label2_23.Location = New System.Drawing.Point(64, 497)
    Me._Label2_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_23.Name = "_Label2_23"
    Me._Label2_23.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_23.Size = New System.Drawing.Size(129, 17)
    Me._Label2_23.TabIndex = 102
    Me._Label2_23.Text = "TASARIF / TSC SGPSO"
    '
    '_Label2_22
    '
    Me._Label2_22.BackColor = System.Drawing.Color.Transparent
    Me._Label2_22.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_22.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_22, CType(22, Short))
    Me._Label2_22.Location = New System.Drawing.Point(64, 473)
    Me._Label2_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_22.Name = "_Label2_22"
    Me._Label2_22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_22.Size = New System.Drawing.Size(100, 17)
    Me._Label2_22.TabIndex = 100
    Me._Label2_22.Text = "Taxe GEMAPI"
    '
    '_Label2_21
    '
    Me._Label2_21.BackColor = System.Drawing.Color.Transparent
    Me._Label2_21.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_21.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_21, CType(21, Short))
    Me._Label2_21.Location = New System.Drawing.Point(747, 220)
    Me._Label2_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_21.Name = "_Label2_21"
    Me._Label2_21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_21.Size = New System.Drawing.Size(80, 17)
    Me._Label2_21.TabIndex = 98
    Me._Label2_21.Text = "> 500 000"
    '
    '_Label2_20
    '
    Me._Label2_20.BackColor = System.Drawing.Color.Transparent
    Me._Label2_20.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_20.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_20, CType(20, Short))
    Me._Label2_20.Location = New System.Drawing.Point(640, 220)
    Me._Label2_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_20.Name = "_Label2_20"
    Me._Label2_20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_20.Size = New System.Drawing.Size(84, 17)
    Me._Label2_20.TabIndex = 97
    Me._Label2_20.Text = "<= 500 000"
    '
    '_Label2_19
    '
    Me._Label2_19.BackColor = System.Drawing.Color.Transparent
    Me._Label2_19.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_19.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_19, CType(19, Short))
    Me._Label2_19.Location = New System.Drawing.Point(533, 220)
    Me._Label2_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_19.Name = "_Label2_19"
    Me._Label2_19.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_19.Size = New System.Drawing.Size(80, 17)
    Me._Label2_19.TabIndex = 96
    Me._Label2_19.Text = "<= 250 000"
    '
    '_Label2_18
    '
    Me._Label2_18.BackColor = System.Drawing.Color.Transparent
    Me._Label2_18.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_18.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_18, CType(18, Short))
    Me._Label2_18.Location = New System.Drawing.Point(416, 220)
    Me._Label2_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_18.Name = "_Label2_18"
    Me._Label2_18.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_18.Size = New System.Drawing.Size(80, 17)
    Me._Label2_18.TabIndex = 95
    Me._Label2_18.Text = "<= 100 000"
    '
    '_Label2_17
    '
    Me._Label2_17.BackColor = System.Drawing.Color.Transparent
    Me._Label2_17.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_17.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_17, CType(17, Short))
    Me._Label2_17.Location = New System.Drawing.Point(309, 220)
    Me._Label2_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_17.Name = "_Label2_17"
    Me._Label2_17.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_17.Size = New System.Drawing.Size(76, 17)
    Me._Label2_17.TabIndex = 94
    Me._Label2_17.Text = "<= 32 600"
    '
    '_Label2_16
    '
    Me._Label2_16.BackColor = System.Drawing.Color.Transparent
    Me._Label2_16.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_16.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_16, CType(16, Short))
    Me._Label2_16.Location = New System.Drawing.Point(203, 220)
    Me._Label2_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_16.Name = "_Label2_16"
    Me._Label2_16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_16.Size = New System.Drawing.Size(76, 17)
    Me._Label2_16.TabIndex = 93
    Me._Label2_16.Text = "<= 10 000"
    '
    '_Label2_15
    '
    Me._Label2_15.BackColor = System.Drawing.Color.Transparent
    Me._Label2_15.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_15.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_15, CType(15, Short))
    Me._Label2_15.Location = New System.Drawing.Point(747, 130)
    Me._Label2_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_15.Name = "_Label2_15"
    Me._Label2_15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_15.Size = New System.Drawing.Size(77, 17)
    Me._Label2_15.TabIndex = 92
    Me._Label2_15.Text = "> 500 000"
    '
    '_Label2_12
    '
    Me._Label2_12.BackColor = System.Drawing.Color.Transparent
    Me._Label2_12.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_12, CType(12, Short))
    Me._Label2_12.Location = New System.Drawing.Point(640, 130)
    Me._Label2_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_12.Name = "_Label2_12"
    Me._Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_12.Size = New System.Drawing.Size(84, 17)
    Me._Label2_12.TabIndex = 91
    Me._Label2_12.Text = "<= 500 000"
    '
    '_Label2_11
    '
    Me._Label2_11.BackColor = System.Drawing.Color.Transparent
    Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_11, CType(11, Short))
    Me._Label2_11.Location = New System.Drawing.Point(533, 130)
    Me._Label2_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_11.Name = "_Label2_11"
    Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_11.Size = New System.Drawing.Size(84, 17)
    Me._Label2_11.TabIndex = 90
    Me._Label2_11.Text = "<= 250 000"
    '
    '_Label2_10
    '
    Me._Label2_10.BackColor = System.Drawing.Color.Transparent
    Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_10, CType(10, Short))
    Me._Label2_10.Location = New System.Drawing.Point(416, 130)
    Me._Label2_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_10.Name = "_Label2_10"
    Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_10.Size = New System.Drawing.Size(83, 17)
    Me._Label2_10.TabIndex = 89
    Me._Label2_10.Text = "<= 100 000"
    '
    '_Label2_9
    '
    Me._Label2_9.BackColor = System.Drawing.Color.Transparent
    Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_9, CType(9, Short))
    Me._Label2_9.Location = New System.Drawing.Point(309, 130)
    Me._Label2_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_9.Name = "_Label2_9"
    Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_9.Size = New System.Drawing.Size(77, 17)
    Me._Label2_9.TabIndex = 88
    Me._Label2_9.Text = "<= 32 600"
    '
    '_Label2_6
    '
    Me._Label2_6.BackColor = System.Drawing.Color.Transparent
    Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_6, CType(6, Short))
    Me._Label2_6.Location = New System.Drawing.Point(203, 130)
    Me._Label2_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_6.Name = "_Label2_6"
    Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_6.Size = New System.Drawing.Size(83, 17)
    Me._Label2_6.TabIndex = 87
    Me._Label2_6.Text = "<= 10 000"
    '
    '_Label2_14
    '
    Me._Label2_14.BackColor = System.Drawing.Color.Transparent
    Me._Label2_14.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_14.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_14, CType(14, Short))
    Me._Label2_14.Location = New System.Drawing.Point(11, 315)
    Me._Label2_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_14.Name = "_Label2_14"
    Me._Label2_14.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_14.Size = New System.Drawing.Size(51, 17)
    Me._Label2_14.TabIndex = 74
    Me._Label2_14.Text = "TAUX"
    '
    '_Label2_13
    '
    Me._Label2_13.BackColor = System.Drawing.Color.Transparent
    Me._Label2_13.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_13.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_13, CType(13, Short))
    Me._Label2_13.Location = New System.Drawing.Point(5, 273)
    Me._Label2_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_13.Name = "_Label2_13"
    Me._Label2_13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_13.Size = New System.Drawing.Size(105, 17)
    Me._Label2_13.TabIndex = 73
    Me._Label2_13.Text = "EPCI hors ZAE"
    '
    '_Label2_8
    '
    Me._Label2_8.BackColor = System.Drawing.Color.Transparent
    Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_8, CType(8, Short))
    Me._Label2_8.Location = New System.Drawing.Point(5, 246)
    Me._Label2_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_8.Name = "_Label2_8"
    Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_8.Size = New System.Drawing.Size(160, 17)
    Me._Label2_8.TabIndex = 64
    Me._Label2_8.Text = "Commune / EPCI à FPU"
    '
    '_Label2_7
    '
    Me._Label2_7.BackColor = System.Drawing.Color.Transparent
    Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_7, CType(7, Short))
    Me._Label2_7.Location = New System.Drawing.Point(11, 220)
    Me._Label2_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_7.Name = "_Label2_7"
    Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_7.Size = New System.Drawing.Size(179, 16)
    Me._Label2_7.TabIndex = 63
    Me._Label2_7.Text = "Temps partiel       CA"
    '
    '_Label2_5
    '
    Me._Label2_5.AutoSize = True
    Me._Label2_5.BackColor = System.Drawing.Color.Transparent
    Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_5, CType(5, Short))
    Me._Label2_5.Location = New System.Drawing.Point(11, 130)
    Me._Label2_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_5.MaximumSize = New System.Drawing.Size(149, 17)
    Me._Label2_5.Name = "_Label2_5"
    Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_5.Size = New System.Drawing.Size(142, 17)
    Me._Label2_5.TabIndex = 62
    Me._Label2_5.Text = "Temps complet     CA"
    '
    '_Label2_64
    '
    Me._Label2_64.AutoSize = True
    Me._Label2_64.BackColor = System.Drawing.Color.Transparent
    Me._Label2_64.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_64.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_64, CType(64, Short))
    Me._Label2_64.Location = New System.Drawing.Point(907, 812)
    Me._Label2_64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_64.Name = "_Label2_64"
    Me._Label2_64.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_64.Size = New System.Drawing.Size(125, 17)
    Me._Label2_64.TabIndex = 61
    Me._Label2_64.Text = "Formation artisans"
    Me._Label2_64.Visible = False
    '
    '_Label2_67
    '
    Me._Label2_67.BackColor = System.Drawing.Color.Transparent
    Me._Label2_67.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_67.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_67, CType(67, Short))
    Me._Label2_67.Location = New System.Drawing.Point(320, 354)
    Me._Label2_67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_67.Name = "_Label2_67"
    Me._Label2_67.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_67.Size = New System.Drawing.Size(55, 17)
    Me._Label2_67.TabIndex = 60
    Me._Label2_67.Text = "APCMA"
    '
    '_Label2_51
    '
    Me._Label2_51.BackColor = System.Drawing.Color.Transparent
    Me._Label2_51.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_51.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_51, CType(51, Short))
    Me._Label2_51.Location = New System.Drawing.Point(85, 303)
    Me._Label2_51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_51.Name = "_Label2_51"
    Me._Label2_51.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_51.Size = New System.Drawing.Size(76, 17)
    Me._Label2_51.TabIndex = 59
    Me._Label2_51.Text = "Commune"
    '
    '_Label2_52
    '
    Me._Label2_52.AutoSize = True
    Me._Label2_52.BackColor = System.Drawing.Color.Transparent
    Me._Label2_52.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_52.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_52, CType(52, Short))
    Me._Label2_52.Location = New System.Drawing.Point(85, 329)
    Me._Label2_52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_52.MaximumSize = New System.Drawing.Size(74, 17)
    Me._Label2_52.Name = "_Label2_52"
    Me._Label2_52.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_52.Size = New System.Drawing.Size(69, 17)
    Me._Label2_52.TabIndex = 58
    Me._Label2_52.Text = "Syndicats"
    '
    '_Label2_53
    '
    Me._Label2_53.BackColor = System.Drawing.Color.Transparent
    Me._Label2_53.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_53.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_53, CType(53, Short))
    Me._Label2_53.Location = New System.Drawing.Point(21, 356)
    Me._Label2_53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_53.Name = "_Label2_53"
    Me._Label2_53.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_53.Size = New System.Drawing.Size(140, 17)
    Me._Label2_53.TabIndex = 57
    Me._Label2_53.Text = "EPCI : Taux unique"
    '
    '_Label2_54
    '
    Me._Label2_54.BackColor = System.Drawing.Color.Transparent
    Me._Label2_54.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_54.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_54, CType(54, Short))
    Me._Label2_54.Location = New System.Drawing.Point(53, 380)
    Me._Label2_54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_54.Name = "_Label2_54"
    Me._Label2_54.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_54.Size = New System.Drawing.Size(131, 17)
    Me._Label2_54.TabIndex = 56
    Me._Label2_54.Text = "  Taux additionnel"
    '
    '_Label2_57
    '
    Me._Label2_57.BackColor = System.Drawing.Color.Transparent
    Me._Label2_57.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_57.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_57, CType(57, Short))
    Me._Label2_57.Location = New System.Drawing.Point(64, 443)
    Me._Label2_57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_57.Name = "_Label2_57"
    Me._Label2_57.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_57.Size = New System.Drawing.Size(40, 17)
    Me._Label2_57.TabIndex = 55
    Me._Label2_57.Text = "TSE"
    '
    '_Label2_60
    '
    Me._Label2_60.BackColor = System.Drawing.Color.Transparent
    Me._Label2_60.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_60.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_60, CType(60, Short))
    Me._Label2_60.Location = New System.Drawing.Point(320, 305)
    Me._Label2_60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_60.Name = "_Label2_60"
    Me._Label2_60.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_60.Size = New System.Drawing.Size(241, 17)
    Me._Label2_60.TabIndex = 54
    Me._Label2_60.Text = "Chambre de métiers et de l'artisanat"
    '
    '_Label2_61
    '
    Me._Label2_61.BackColor = System.Drawing.Color.Transparent
    Me._Label2_61.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_61.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_61, CType(61, Short))
    Me._Label2_61.Location = New System.Drawing.Point(599, 305)
    Me._Label2_61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_61.Name = "_Label2_61"
    Me._Label2_61.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_61.Size = New System.Drawing.Size(116, 17)
    Me._Label2_61.TabIndex = 53
    Me._Label2_61.Text = "Droit additionnel"
    '
    '_Label2_62
    '
    Me._Label2_62.BackColor = System.Drawing.Color.Transparent
    Me._Label2_62.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_62.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_62, CType(62, Short))
    Me._Label2_62.Location = New System.Drawing.Point(599, 325)
    Me._Label2_62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_62.Name = "_Label2_62"
    Me._Label2_62.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_62.Size = New System.Drawing.Size(68, 17)
    Me._Label2_62.TabIndex = 52
    Me._Label2_62.Text = "Droit fixe"
    '
    '_Label2_63
    '
    Me._Label2_63.AutoSize = True
    Me._Label2_63.BackColor = System.Drawing.Color.Transparent
    Me._Label2_63.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_63.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_63, CType(63, Short))
    Me._Label2_63.Location = New System.Drawing.Point(907, 788)
    Me._Label2_63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_63.Name = "_Label2_63"
    Me._Label2_63.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_63.Size = New System.Drawing.Size(126, 17)
    Me._Label2_63.TabIndex = 51
    Me._Label2_63.Text = "Promotion artisans"
    Me._Label2_63.Visible = False
    '
    '_Label2_65
    '
    Me._Label2_65.BackColor = System.Drawing.Color.Transparent
    Me._Label2_65.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_65.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_65, CType(65, Short))
    Me._Label2_65.Location = New System.Drawing.Point(320, 428)
    Me._Label2_65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_65.Name = "_Label2_65"
    Me._Label2_65.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_65.Size = New System.Drawing.Size(361, 17)
    Me._Label2_65.TabIndex = 50
    Me._Label2_65.Text = "Taxe pour frais de chambre de commerce et d'industrie"
    '
    '_Label2_66
    '
    Me._Label2_66.AutoSize = True
    Me._Label2_66.BackColor = System.Drawing.Color.Transparent
    Me._Label2_66.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_66.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_66, CType(66, Short))
    Me._Label2_66.Location = New System.Drawing.Point(663, 789)
    Me._Label2_66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_66.Name = "_Label2_66"
    Me._Label2_66.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_66.Size = New System.Drawing.Size(289, 17)
    Me._Label2_66.TabIndex = 49
    Me._Label2_66.Text = "Contributions versées à d'autres organismes"
    Me._Label2_66.Visible = False
    '
    '_Label2_68
    '
    Me._Label2_68.BackColor = System.Drawing.Color.Transparent
    Me._Label2_68.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_68.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_68, CType(68, Short))
    Me._Label2_68.Location = New System.Drawing.Point(599, 356)
    Me._Label2_68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_68.Name = "_Label2_68"
    Me._Label2_68.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_68.Size = New System.Drawing.Size(68, 17)
    Me._Label2_68.TabIndex = 48
    Me._Label2_68.Text = "Droit fixe"
    '
    '_Label2_69
    '
    Me._Label2_69.AutoSize = True
    Me._Label2_69.BackColor = System.Drawing.Color.Transparent
    Me._Label2_69.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_69.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_69, CType(69, Short))
    Me._Label2_69.Location = New System.Drawing.Point(683, 689)
    Me._Label2_69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_69.Name = "_Label2_69"
    Me._Label2_69.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_69.Size = New System.Drawing.Size(237, 17)
    Me._Label2_69.TabIndex = 47
    Me._Label2_69.Text = "Chambre régionale métiers/artisanat"
    Me._Label2_69.Visible = False
    '
    '_Label2_70
    '
    Me._Label2_70.AutoSize = True
    Me._Label2_70.BackColor = System.Drawing.Color.Transparent
    Me._Label2_70.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_70.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_70, CType(70, Short))
    Me._Label2_70.Location = New System.Drawing.Point(960, 689)
    Me._Label2_70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_70.Name = "_Label2_70"
    Me._Label2_70.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_70.Size = New System.Drawing.Size(63, 17)
    Me._Label2_70.TabIndex = 46
    Me._Label2_70.Text = "Droit fixe"
    Me._Label2_70.Visible = False
    '
    '_Label2_71
    '
    Me._Label2_71.BackColor = System.Drawing.Color.Transparent
    Me._Label2_71.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_71.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_71, CType(71, Short))
    Me._Label2_71.Location = New System.Drawing.Point(320, 393)
    Me._Label2_71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_71.Name = "_Label2_71"
    Me._Label2_71.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_71.Size = New System.Drawing.Size(116, 17)
    Me._Label2_71.TabIndex = 45
    Me._Label2_71.Text = "Total droits fixes"
    '
    '_Label2_72
    '
    Me._Label2_72.BackColor = System.Drawing.Color.Transparent
    Me._Label2_72.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_72.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_72, CType(72, Short))
    Me._Label2_72.Location = New System.Drawing.Point(53, 405)
    Me._Label2_72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_72.Name = "_Label2_72"
    Me._Label2_72.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_72.Size = New System.Drawing.Size(116, 17)
    Me._Label2_72.TabIndex = 44
    Me._Label2_72.Text = "  Régime éolien"
    '
    '_Label2_75
    '
    Me._Label2_75.AutoSize = True
    Me._Label2_75.BackColor = System.Drawing.Color.Transparent
    Me._Label2_75.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_75.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_75, CType(75, Short))
    Me._Label2_75.Location = New System.Drawing.Point(661, 738)
    Me._Label2_75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_75.Name = "_Label2_75"
    Me._Label2_75.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_75.Size = New System.Drawing.Size(225, 17)
    Me._Label2_75.TabIndex = 43
    Me._Label2_75.Text = "Droit additionnel  par ressortissant"
    Me._Label2_75.Visible = False
    '
    '_Label2_43
    '
    Me._Label2_43.AutoSize = True
    Me._Label2_43.BackColor = System.Drawing.Color.Transparent
    Me._Label2_43.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_43.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_43, CType(43, Short))
    Me._Label2_43.Location = New System.Drawing.Point(15, 110)
    Me._Label2_43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_43.MaximumSize = New System.Drawing.Size(148, 17)
    Me._Label2_43.Name = "_Label2_43"
    Me._Label2_43.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_43.Size = New System.Drawing.Size(137, 17)
    Me._Label2_43.TabIndex = 27
    Me._Label2_43.Text = "BASE MINIMUM CFE"
    '
    '_Label2_46
    '
    Me._Label2_46.BackColor = System.Drawing.Color.Transparent
    Me._Label2_46.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_46.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_46, CType(46, Short))
    Me._Label2_46.Location = New System.Drawing.Point(5, 159)
    Me._Label2_46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_46.Name = "_Label2_46"
    Me._Label2_46.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_46.Size = New System.Drawing.Size(160, 17)
    Me._Label2_46.TabIndex = 26
    Me._Label2_46.Text = "Commune / EPCI à FPU"
    '
    '_Label2_47
    '
    Me._Label2_47.BackColor = System.Drawing.Color.Transparent
    Me._Label2_47.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_47.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_47, CType(47, Short))
    Me._Label2_47.Location = New System.Drawing.Point(5, 183)
    Me._Label2_47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_47.Name = "_Label2_47"
    Me._Label2_47.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_47.Size = New System.Drawing.Size(105, 17)
    Me._Label2_47.TabIndex = 25
    Me._Label2_47.Text = "EPCI hors ZAE"
    '
    '_Label2_4
    '
    Me._Label2_4.BackColor = System.Drawing.Color.Transparent
    Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_4, CType(4, Short))
    Me._Label2_4.Location = New System.Drawing.Point(491, 66)
    Me._Label2_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_4.Name = "_Label2_4"
    Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_4.Size = New System.Drawing.Size(119, 17)
    Me._Label2_4.TabIndex = 20
    Me._Label2_4.Text = "Libellé commune"
    '
    '_Label2_2
    '
    Me._Label2_2.BackColor = System.Drawing.Color.Transparent
    Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_2, CType(2, Short))
    Me._Label2_2.Location = New System.Drawing.Point(320, 66)
    Me._Label2_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_2.Name = "_Label2_2"
    Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_2.Size = New System.Drawing.Size(111, 17)
    Me._Label2_2.TabIndex = 18
    Me._Label2_2.Text = "Code commune"
    '
    '_Label2_1
    '
    Me._Label2_1.BackColor = System.Drawing.Color.Transparent
    Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_1, CType(1, Short))
    Me._Label2_1.Location = New System.Drawing.Point(164, 68)
    Me._Label2_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_1.Name = "_Label2_1"
    Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_1.Size = New System.Drawing.Size(79, 17)
    Me._Label2_1.TabIndex = 17
    Me._Label2_1.Text = "Type EPCI"
    '
    '_Label2_0
    '
    Me._Label2_0.BackColor = System.Drawing.Color.Transparent
    Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.SetIndex(Me._Label2_0, CType(0, Short))
    Me._Label2_0.Location = New System.Drawing.Point(11, 66)
    Me._Label2_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label2_0.Name = "_Label2_0"
    Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label2_0.Size = New System.Drawing.Size(75, 17)
    Me._Label2_0.TabIndex = 16
    Me._Label2_0.Text = "Code EPCI"
    '
    '_Label1_0
    '
    Me._Label1_0.BackColor = System.Drawing.Color.Transparent
    Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
    Me._Label1_0.Location = New System.Drawing.Point(685, 25)
    Me._Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me._Label1_0.Name = "_Label1_0"
    Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._Label1_0.Size = New System.Drawing.Size(128, 17)
    Me._Label1_0.TabIndex = 15
    Me._Label1_0.Text = "Commune différée"
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(27, 26)
    Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(59, 17)
    Me.Label3.TabIndex = 14
    Me.Label3.Text = "Année"
    '
    'lbldmajo
    '
    Me.lbldmajo.BackColor = System.Drawing.Color.Transparent
    Me.lbldmajo.Cursor = System.Windows.Forms.Cursors.Default
    Me.lbldmajo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbldmajo.Location = New System.Drawing.Point(490, 25)
    Me.lbldmajo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lbldmajo.Name = "lbldmajo"
    Me.lbldmajo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbldmajo.Size = New System.Drawing.Size(139, 17)
    Me.lbldmajo.TabIndex = 13
    Me.lbldmajo.Text = "Date de majoration"
    '
    'lbldmer
    '
    Me.lbldmer.BackColor = System.Drawing.Color.Transparent
    Me.lbldmer.Cursor = System.Windows.Forms.Cursors.Default
    Me.lbldmer.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lbldmer.Location = New System.Drawing.Point(265, 25)
    Me.lbldmer.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lbldmer.Name = "lbldmer"
    Me.lbldmer.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lbldmer.Size = New System.Drawing.Size(170, 18)
    Me.lbldmer.TabIndex = 12
    Me.lbldmer.Text = "Date de recouvrement"
    '
    'lblnumrol
    '
    Me.lblnumrol.BackColor = System.Drawing.Color.Transparent
    Me.lblnumrol.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblnumrol.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblnumrol.Location = New System.Drawing.Point(131, 25)
    Me.lblnumrol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblnumrol.Name = "lblnumrol"
    Me.lblnumrol.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblnumrol.Size = New System.Drawing.Size(110, 17)
    Me.lblnumrol.TabIndex = 11
    Me.lblnumrol.Text = "Rôle CFE-IFER"
    '
    'lblTitre
    '
    Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblTitre.Location = New System.Drawing.Point(3, 1)
    Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblTitre.Name = "lblTitre"
    Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblTitre.Size = New System.Drawing.Size(849, 23)
    Me.lblTitre.TabIndex = 0
    Me.lblTitre.Text = "COMMUNE IFP"
    Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'frmCommuneTP
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(1231, 884)
    Me.Controls.Add(Me.txch23)
    Me.Controls.Add(Me.txch24)
    Me.Controls.Add(Me.mbtp07)
    Me.Controls.Add(Me.mbtp19)
    Me.Controls.Add(Me.mbtp05)
    Me.Controls.Add(Me.mbtp17)
    Me.Controls.Add(Me.mbtp18)
    Me.Controls.Add(Me.mbtp06)
    Me.Controls.Add(Me.mbtp20)
    Me.Controls.Add(Me.mbtp08)
    Me.Controls.Add(Me.mbtp12)
    Me.Controls.Add(Me.mbtp24)
    Me.Controls.Add(Me.mbtp10)
    Me.Controls.Add(Me.mbtp22)
    Me.Controls.Add(Me.mbtp04)
    Me.Controls.Add(Me.mbtp02)
    Me.Controls.Add(Me.mbtp16)
    Me.Controls.Add(Me.mbtp14)
    Me.Controls.Add(Me.mbtp21)
    Me.Controls.Add(Me.mbtp09)
    Me.Controls.Add(Me.mbtp15)
    Me.Controls.Add(Me.mbtp03)
    Me.Controls.Add(Me.txcnt0)
    Me.Controls.Add(Me.txcns0)
    Me.Controls.Add(Me.txcnu0)
    Me.Controls.Add(Me.txcna0)
    Me.Controls.Add(Me.txch2)
    Me.Controls.Add(Me.txch1)
    Me.Controls.Add(Me.mndpdf)
    Me.Controls.Add(Me.mnchpa)
    Me.Controls.Add(Me.mnchf1)
    Me.Controls.Add(Me.txch0)
    Me.Controls.Add(Me.mnchdf)
    Me.Controls.Add(Me.mnrgdf)
    Me.Controls.Add(Me.mnchd)
    Me.Controls.Add(Me.txcnz2)
    Me.Controls.Add(Me.mnchf2)
    Me.Controls.Add(Me.mbtp13)
    Me.Controls.Add(Me.mbtp01)
    Me.Controls.Add(Me.mbtp23)
    Me.Controls.Add(Me.mbtp11)
    Me.Controls.Add(Me.libcom)
    Me.Controls.Add(Me.ifp)
    Me.Controls.Add(Me.ccocom)
    Me.Controls.Add(Me.tycngr)
    Me.Controls.Add(Me.ctcngr)
    Me.Controls.Add(Me.citpcn)
    Me.Controls.Add(Me.ditp)
    Me.Controls.Add(Me.datpmj)
    Me.Controls.Add(Me.datpmr)
    Me.Controls.Add(Me.nrtp)
    Me.Controls.Add(Me._Label2_23)
    Me.Controls.Add(Me._Label2_22)
    Me.Controls.Add(Me._Label2_21)
    Me.Controls.Add(Me._Label2_20)
    Me.Controls.Add(Me._Label2_19)
    Me.Controls.Add(Me._Label2_18)
    Me.Controls.Add(Me._Label2_17)
    Me.Controls.Add(Me._Label2_16)
    Me.Controls.Add(Me._Label2_15)
    Me.Controls.Add(Me._Label2_12)
    Me.Controls.Add(Me._Label2_11)
    Me.Controls.Add(Me._Label2_10)
    Me.Controls.Add(Me._Label2_9)
    Me.Controls.Add(Me._Label2_6)
    Me.Controls.Add(Me._Label2_14)
    Me.Controls.Add(Me._Label2_13)
    Me.Controls.Add(Me._Label2_8)
    Me.Controls.Add(Me._Label2_7)
    Me.Controls.Add(Me._Label2_5)
    Me.Controls.Add(Me._Label2_64)
    Me.Controls.Add(Me._Label2_67)
    Me.Controls.Add(Me._Label2_51)
    Me.Controls.Add(Me._Label2_52)
    Me.Controls.Add(Me._Label2_53)
    Me.Controls.Add(Me._Label2_54)
    Me.Controls.Add(Me._Label2_57)
    Me.Controls.Add(Me._Label2_60)
    Me.Controls.Add(Me._Label2_61)
    Me.Controls.Add(Me._Label2_62)
    Me.Controls.Add(Me._Label2_63)
    Me.Controls.Add(Me._Label2_65)
    Me.Controls.Add(Me._Label2_66)
    Me.Controls.Add(Me._Label2_68)
    Me.Controls.Add(Me._Label2_69)
    Me.Controls.Add(Me._Label2_70)
    Me.Controls.Add(Me._Label2_71)
    Me.Controls.Add(Me._Label2_72)
    Me.Controls.Add(Me._Label2_75)
    Me.Controls.Add(Me._Label2_43)
    Me.Controls.Add(Me._Label2_46)
    Me.Controls.Add(Me._Label2_47)
    Me.Controls.Add(Me._Label2_4)
    Me.Controls.Add(Me._Label2_3)
    Me.Controls.Add(Me._Label2_2)
    Me.Controls.Add(Me._Label2_1)
    Me.Controls.Add(Me._Label2_0)
    Me.Controls.Add(Me._Label1_0)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.lbldmajo)
    Me.Controls.Add(Me.lbldmer)
    Me.Controls.Add(Me.lblnumrol)
    Me.Controls.Add(Me.lblTitre)
    Me.Controls.Add(Me.ShapeContainer1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.Name = "frmCommuneTP"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
    Me.Text = "Form1"
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Public WithEvents _Surface_11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
  Public WithEvents _Surface_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
