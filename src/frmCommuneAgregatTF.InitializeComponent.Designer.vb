Partial Friend Class frmCommuneAgregatTF
    Inherits System.Windows.Forms.Form
#Region "Code généré par le Concepteur Windows Form "
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.totlissageh = New System.Windows.Forms.TextBox
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me._Label1_41 = New System.Windows.Forms.Label
        Me._Label1_37 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me._Surface_1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me._Surface_2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.stotlissageg = New System.Windows.Forms.TextBox
        Me.stotlissageh = New System.Windows.Forms.TextBox
        Me.stotlissageom = New System.Windows.Forms.TextBox
        Me.stotlissagegp = New System.Windows.Forms.TextBox
        Me.stotlissagef = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.stotlissagec = New System.Windows.Forms.TextBox
        Me.totlissageom = New System.Windows.Forms.TextBox
        Me.stotlissages = New System.Windows.Forms.TextBox
        Me.stotlissagei = New System.Windows.Forms.TextBox
        Me.stotlissaged = New System.Windows.Forms.TextBox
        Me.totlissagec = New System.Windows.Forms.TextBox
        Me.totlissages = New System.Windows.Forms.TextBox
        Me.totlissagei = New System.Windows.Forms.TextBox
        Me.totlissaged = New System.Windows.Forms.TextBox
        Me.totlissagegp = New System.Windows.Forms.TextBox
        Me.totlissagef = New System.Windows.Forms.TextBox
        Me.totlissageg = New System.Windows.Forms.TextBox
        Me.totBORE = New System.Windows.Forms.TextBox
        Me.totCORE = New System.Windows.Forms.TextBox
        Me.totbbh = New System.Windows.Forms.TextBox
        Me.totcbh = New System.Windows.Forms.TextBox
        Me.totbbg = New System.Windows.Forms.TextBox
        Me.totcbg = New System.Windows.Forms.TextBox
        Me.totbng = New System.Windows.Forms.TextBox
        Me.totcng = New System.Windows.Forms.TextBox
        Me.totcoteomi = New System.Windows.Forms.TextBox
        Me.toptaxteomi = New System.Windows.Forms.TextBox
        Me.totbntatfpnb = New System.Windows.Forms.TextBox
        Me.totcntatfpnb = New System.Windows.Forms.TextBox
        Me.cmd_UNBati = New System.Windows.Forms.Button
        Me.totcotisun = New System.Windows.Forms.TextBox
        Me.totBBF = New System.Windows.Forms.TextBox
        Me.totCBF = New System.Windows.Forms.TextBox
        Me.totBNF = New System.Windows.Forms.TextBox
        Me.totCNF = New System.Windows.Forms.TextBox
        Me.ccpper = New System.Windows.Forms.TextBox
        Me.totDFCAAA = New System.Windows.Forms.TextBox
        Me.totCNCAAA = New System.Windows.Forms.TextBox
        Me.totCNCA = New System.Windows.Forms.TextBox
        Me.totBNCAAA = New System.Windows.Forms.TextBox
        Me.totBNCA = New System.Windows.Forms.TextBox
        Me.totCORD = New System.Windows.Forms.TextBox
        Me.totBORD = New System.Windows.Forms.TextBox
        Me.totCORC = New System.Windows.Forms.TextBox
        Me.totBORC = New System.Windows.Forms.TextBox
        Me.totCORB = New System.Windows.Forms.TextBox
        Me.totBORB = New System.Windows.Forms.TextBox
        Me.totCOP = New System.Windows.Forms.TextBox
        Me.totBOP = New System.Windows.Forms.TextBox
        Me.totCORA = New System.Windows.Forms.TextBox
        Me.totBORA = New System.Windows.Forms.TextBox
        Me.totcntsegp = New System.Windows.Forms.TextBox
        Me.totnbtsegp = New System.Windows.Forms.TextBox
        Me.totCNE = New System.Windows.Forms.TextBox
        Me.totBNE = New System.Windows.Forms.TextBox
        Me.totCND = New System.Windows.Forms.TextBox
        Me.totBND = New System.Windows.Forms.TextBox
        Me.totCNI = New System.Windows.Forms.TextBox
        Me.totBNI = New System.Windows.Forms.TextBox
        Me.totCNS = New System.Windows.Forms.TextBox
        Me.totBNS = New System.Windows.Forms.TextBox
        Me.totCNC = New System.Windows.Forms.TextBox
        Me.totBNC = New System.Windows.Forms.TextBox
        Me.totcbtsegp = New System.Windows.Forms.TextBox
        Me.totbbtsegp = New System.Windows.Forms.TextBox
        Me.totCBE = New System.Windows.Forms.TextBox
        Me.totBBE = New System.Windows.Forms.TextBox
        Me.totCBD = New System.Windows.Forms.TextBox
        Me.totBBD = New System.Windows.Forms.TextBox
        Me.totCBI = New System.Windows.Forms.TextBox
        Me.totBBI = New System.Windows.Forms.TextBox
        Me.totCBS = New System.Windows.Forms.TextBox
        Me.totBBS = New System.Windows.Forms.TextBox
        Me.totCBC = New System.Windows.Forms.TextBox
        Me.totBBC = New System.Windows.Forms.TextBox
        Me.ccocom = New System.Windows.Forms.TextBox
        Me.libcom = New System.Windows.Forms.TextBox
        Me.serierole = New System.Windows.Forms.TextBox
        Me.frmUN = New System.Windows.Forms.Panel
        Me.totbunc = New System.Windows.Forms.TextBox
        Me.totcunbc = New System.Windows.Forms.TextBox
        Me.totbunbs = New System.Windows.Forms.TextBox
        Me.totcunbs = New System.Windows.Forms.TextBox
        Me.totbunbi = New System.Windows.Forms.TextBox
        Me.totcunbi = New System.Windows.Forms.TextBox
        Me.totbunbd = New System.Windows.Forms.TextBox
        Me.totcunbd = New System.Windows.Forms.TextBox
        Me.totbunbr = New System.Windows.Forms.TextBox
        Me.totcunbr = New System.Windows.Forms.TextBox
        Me.totcunbf = New System.Windows.Forms.TextBox
        Me.totbunbf = New System.Windows.Forms.TextBox
        Me._Label1_39 = New System.Windows.Forms.Label
        Me._Label1_38 = New System.Windows.Forms.Label
        Me._Label1_73 = New System.Windows.Forms.Label
        Me._Label1_40 = New System.Windows.Forms.Label
        Me.totDegECF = New System.Windows.Forms.TextBox
        Me.totDegJAET = New System.Windows.Forms.TextBox
        Me.totDegJACL = New System.Windows.Forms.TextBox
        Me.totNV = New System.Windows.Forms.TextBox
        Me.cotistotal = New System.Windows.Forms.TextBox
        Me.totFrais = New System.Windows.Forms.TextBox
        Me.totMER = New System.Windows.Forms.TextBox
        Me._Label1_15 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Label1_44 = New System.Windows.Forms.Label
        Me._Label1_33 = New System.Windows.Forms.Label
        Me._Label1_30 = New System.Windows.Forms.Label
        Me._Label1_28 = New System.Windows.Forms.Label
        Me._Label1_31 = New System.Windows.Forms.Label
        Me._Label1_32 = New System.Windows.Forms.Label
        Me.lbl_toptaxteomi = New System.Windows.Forms.Label
        Me._Label1_42 = New System.Windows.Forms.Label
        Me._Label1_35 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label1_26 = New System.Windows.Forms.Label
        Me._Label1_24 = New System.Windows.Forms.Label
        Me._Label1_21 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_20 = New System.Windows.Forms.Label
        Me.lblTitre = New System.Windows.Forms.Label
        Me.lblccocom = New System.Windows.Forms.Label
        Me.lbllibcom = New System.Windows.Forms.Label
        Me.lblnumrol = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_25 = New System.Windows.Forms.Label
        Me._Label1_23 = New System.Windows.Forms.Label
        Me._Label1_22 = New System.Windows.Forms.Label
        Me._Label1_19 = New System.Windows.Forms.Label
        Me._Label1_18 = New System.Windows.Forms.Label
        Me._Label1_17 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_34 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Surface = New RectangleShapeArray(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.frmUN.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'totlissageh
        '
        Me.totlissageh.AcceptsReturn = True
        Me.totlissageh.BackColor = System.Drawing.SystemColors.Window
        Me.totlissageh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissageh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissageh.Location = New System.Drawing.Point(765, 143)
        Me.totlissageh.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissageh.MaxLength = 0
        Me.totlissageh.Name = "totlissageh"
        Me.totlissageh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissageh.Size = New System.Drawing.Size(84, 22)
        Me.totlissageh.TabIndex = 135
        Me.totlissageh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.totlissageh, "Dont lissage")
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_0, CType(0, Short))
        Me._Label1_0.Location = New System.Drawing.Point(491, 68)
        Me._Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(91, 24)
        Me._Label1_0.TabIndex = 82
        Me._Label1_0.Text = "TSE *"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_0, "Taxe Spéciale d'Equipement")
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_9, CType(9, Short))
        Me._Label1_9.Location = New System.Drawing.Point(907, 647)
        Me._Label1_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(102, 130)
        Me._Label1_9.TabIndex = 11
        Me._Label1_9.Text = "TSE a *"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_9, "Taxe Spéciale d'Equipement")
        Me._Label1_9.Visible = False
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_10, CType(10, Short))
        Me._Label1_10.Location = New System.Drawing.Point(581, 68)
        Me._Label1_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(91, 24)
        Me._Label1_10.TabIndex = 10
        Me._Label1_10.Text = "TSE autres *"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_10, "TSE Grand Paris ou EPFL Martinique, appliquée uniquement sur les communes d'IDF e" & _
                "t sur  certaines de Martinique et de Guadeloupe")
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_12, CType(12, Short))
        Me._Label1_12.Location = New System.Drawing.Point(763, 68)
        Me._Label1_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(91, 24)
        Me._Label1_12.TabIndex = 121
        Me._Label1_12.Text = "TASA *"
        Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_12, "TASA : Taxe additionnelle spéciale annuelle")
        '
        '_Label1_41
        '
        Me._Label1_41.BackColor = System.Drawing.Color.Transparent
        Me._Label1_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_41, CType(41, Short))
        Me._Label1_41.Location = New System.Drawing.Point(571, 226)
        Me._Label1_41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_41.Name = "_Label1_41"
        Me._Label1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_41.Size = New System.Drawing.Size(91, 113)
        Me._Label1_41.TabIndex = 107
        Me._Label1_41.Text = "TATFPNB *"
        Me._Label1_41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_41, "TATFPNB = Taxe Additionnelle à la Taxe Foncière sur les Propriétés non Bâties")
        '
        '_Label1_37
        '
        Me._Label1_37.BackColor = System.Drawing.Color.Transparent
        Me._Label1_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_37, CType(37, Short))
        Me._Label1_37.Location = New System.Drawing.Point(752, 226)
        Me._Label1_37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_37.Name = "_Label1_37"
        Me._Label1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_37.Size = New System.Drawing.Size(102, 113)
        Me._Label1_37.TabIndex = 3
        Me._Label1_37.Text = "C A A A *"
        Me._Label1_37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me._Label1_37, "CAAA = Caisse d'Assurance des Accidents Agricoles (Moselle, Haut et Bas Rhin)")
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me._Surface_1, Me._Surface_0, Me._Surface_3, Me._Surface_2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1084, 809)
        Me.ShapeContainer1.TabIndex = 148
        Me.ShapeContainer1.TabStop = False
        '
        '_Surface_1
        '
        Me._Surface_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_1.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_1.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_1, CType(1, Short))
        Me._Surface_1.Location = New System.Drawing.Point(1, 298)
        Me._Surface_1.Name = "_Surface_1"
        Me._Surface_1.Size = New System.Drawing.Size(317, 89)
        '
        '_Surface_0
        '
        Me._Surface_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_0.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_0.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_0.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_0, CType(0, Short))
        Me._Surface_0.Location = New System.Drawing.Point(1, 20)
        Me._Surface_0.Name = "_Surface_0"
        Me._Surface_0.Size = New System.Drawing.Size(640, 32)
        '
        '_Surface_3
        '
        Me._Surface_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_3.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_3.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_3, CType(3, Short))
        Me._Surface_3.Location = New System.Drawing.Point(1, 276)
        Me._Surface_3.Name = "_Surface_3"
        Me._Surface_3.Size = New System.Drawing.Size(640, 111)
        '
        '_Surface_2
        '
        Me._Surface_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me._Surface_2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me._Surface_2.BorderColor = System.Drawing.SystemColors.WindowText
        Me._Surface_2.FillColor = System.Drawing.Color.Black
        Me.Surface.SetIndex(Me._Surface_2, CType(2, Short))
        Me._Surface_2.Location = New System.Drawing.Point(1, 55)
        Me._Surface_2.Name = "_Surface_2"
        Me._Surface_2.Size = New System.Drawing.Size(640, 222)
        '
        'stotlissageg
        '
        Me.stotlissageg.AcceptsReturn = True
        Me.stotlissageg.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissageg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissageg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissageg.Location = New System.Drawing.Point(576, 571)
        Me.stotlissageg.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissageg.MaxLength = 0
        Me.stotlissageg.Name = "stotlissageg"
        Me.stotlissageg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissageg.Size = New System.Drawing.Size(44, 22)
        Me.stotlissageg.TabIndex = 147
        Me.stotlissageg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissageg.Visible = False
        '
        'stotlissageh
        '
        Me.stotlissageh.AcceptsReturn = True
        Me.stotlissageh.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissageh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissageh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissageh.Location = New System.Drawing.Point(469, 571)
        Me.stotlissageh.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissageh.MaxLength = 0
        Me.stotlissageh.Name = "stotlissageh"
        Me.stotlissageh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissageh.Size = New System.Drawing.Size(44, 22)
        Me.stotlissageh.TabIndex = 146
        Me.stotlissageh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissageh.Visible = False
        '
        'stotlissageom
        '
        Me.stotlissageom.AcceptsReturn = True
        Me.stotlissageom.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissageom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissageom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissageom.Location = New System.Drawing.Point(523, 571)
        Me.stotlissageom.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissageom.MaxLength = 0
        Me.stotlissageom.Name = "stotlissageom"
        Me.stotlissageom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissageom.Size = New System.Drawing.Size(44, 22)
        Me.stotlissageom.TabIndex = 145
        Me.stotlissageom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissageom.Visible = False
        '
        'stotlissagegp
        '
        Me.stotlissagegp.AcceptsReturn = True
        Me.stotlissagegp.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissagegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissagegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissagegp.Location = New System.Drawing.Point(363, 571)
        Me.stotlissagegp.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissagegp.MaxLength = 0
        Me.stotlissagegp.Name = "stotlissagegp"
        Me.stotlissagegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissagegp.Size = New System.Drawing.Size(44, 22)
        Me.stotlissagegp.TabIndex = 143
        Me.stotlissagegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissagegp.Visible = False
        '
        'stotlissagef
        '
        Me.stotlissagef.AcceptsReturn = True
        Me.stotlissagef.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissagef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissagef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissagef.Location = New System.Drawing.Point(416, 571)
        Me.stotlissagef.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissagef.MaxLength = 0
        Me.stotlissagef.Name = "stotlissagef"
        Me.stotlissagef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissagef.Size = New System.Drawing.Size(44, 22)
        Me.stotlissagef.TabIndex = 142
        Me.stotlissagef.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissagef.Visible = False
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(309, 571)
        Me.Text14.Margin = New System.Windows.Forms.Padding(4)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(44, 22)
        Me.Text14.TabIndex = 141
        Me.Text14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Text14.Visible = False
        '
        'stotlissagec
        '
        Me.stotlissagec.AcceptsReturn = True
        Me.stotlissagec.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissagec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissagec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissagec.Location = New System.Drawing.Point(100, 571)
        Me.stotlissagec.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissagec.MaxLength = 0
        Me.stotlissagec.Name = "stotlissagec"
        Me.stotlissagec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissagec.Size = New System.Drawing.Size(44, 22)
        Me.stotlissagec.TabIndex = 140
        Me.stotlissagec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissagec.Visible = False
        '
        'totlissageom
        '
        Me.totlissageom.AcceptsReturn = True
        Me.totlissageom.BackColor = System.Drawing.SystemColors.Window
        Me.totlissageom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissageom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissageom.Location = New System.Drawing.Point(160, 229)
        Me.totlissageom.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissageom.MaximumSize = New System.Drawing.Size(110, 20)
        Me.totlissageom.MaxLength = 0
        Me.totlissageom.Name = "totlissageom"
        Me.totlissageom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissageom.Size = New System.Drawing.Size(88, 22)
        Me.totlissageom.TabIndex = 139
        Me.totlissageom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'stotlissages
        '
        Me.stotlissages.AcceptsReturn = True
        Me.stotlissages.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissages.Location = New System.Drawing.Point(149, 571)
        Me.stotlissages.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissages.MaxLength = 0
        Me.stotlissages.Name = "stotlissages"
        Me.stotlissages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissages.Size = New System.Drawing.Size(44, 22)
        Me.stotlissages.TabIndex = 138
        Me.stotlissages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissages.Visible = False
        '
        'stotlissagei
        '
        Me.stotlissagei.AcceptsReturn = True
        Me.stotlissagei.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissagei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissagei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissagei.Location = New System.Drawing.Point(203, 571)
        Me.stotlissagei.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissagei.MaxLength = 0
        Me.stotlissagei.Name = "stotlissagei"
        Me.stotlissagei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissagei.Size = New System.Drawing.Size(44, 22)
        Me.stotlissagei.TabIndex = 137
        Me.stotlissagei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissagei.Visible = False
        '
        'stotlissaged
        '
        Me.stotlissaged.AcceptsReturn = True
        Me.stotlissaged.BackColor = System.Drawing.SystemColors.Window
        Me.stotlissaged.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.stotlissaged.ForeColor = System.Drawing.SystemColors.WindowText
        Me.stotlissaged.Location = New System.Drawing.Point(256, 571)
        Me.stotlissaged.Margin = New System.Windows.Forms.Padding(4)
        Me.stotlissaged.MaxLength = 0
        Me.stotlissaged.Name = "stotlissaged"
        Me.stotlissaged.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stotlissaged.Size = New System.Drawing.Size(44, 22)
        Me.stotlissaged.TabIndex = 136
        Me.stotlissaged.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.stotlissaged.Visible = False
        '
        'totlissagec
        '
        Me.totlissagec.AcceptsReturn = True
        Me.totlissagec.BackColor = System.Drawing.SystemColors.Window
        Me.totlissagec.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissagec.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissagec.Location = New System.Drawing.Point(129, 143)
        Me.totlissagec.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissagec.MaxLength = 0
        Me.totlissagec.Name = "totlissagec"
        Me.totlissagec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissagec.Size = New System.Drawing.Size(84, 22)
        Me.totlissagec.TabIndex = 134
        Me.totlissagec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totlissages
        '
        Me.totlissages.AcceptsReturn = True
        Me.totlissages.BackColor = System.Drawing.SystemColors.Window
        Me.totlissages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissages.Location = New System.Drawing.Point(221, 143)
        Me.totlissages.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissages.MaxLength = 0
        Me.totlissages.Name = "totlissages"
        Me.totlissages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissages.Size = New System.Drawing.Size(84, 22)
        Me.totlissages.TabIndex = 133
        Me.totlissages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totlissagei
        '
        Me.totlissagei.AcceptsReturn = True
        Me.totlissagei.BackColor = System.Drawing.SystemColors.Window
        Me.totlissagei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissagei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissagei.Location = New System.Drawing.Point(312, 143)
        Me.totlissagei.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissagei.MaxLength = 0
        Me.totlissagei.Name = "totlissagei"
        Me.totlissagei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissagei.Size = New System.Drawing.Size(84, 22)
        Me.totlissagei.TabIndex = 132
        Me.totlissagei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totlissaged
        '
        Me.totlissaged.AcceptsReturn = True
        Me.totlissaged.BackColor = System.Drawing.SystemColors.Window
        Me.totlissaged.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissaged.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissaged.Location = New System.Drawing.Point(871, 181)
        Me.totlissaged.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissaged.MaxLength = 0
        Me.totlissaged.Name = "totlissaged"
        Me.totlissaged.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissaged.Size = New System.Drawing.Size(88, 22)
        Me.totlissaged.TabIndex = 131
        Me.totlissaged.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totlissaged.Visible = False
        '
        'totlissagegp
        '
        Me.totlissagegp.AcceptsReturn = True
        Me.totlissagegp.BackColor = System.Drawing.SystemColors.Window
        Me.totlissagegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissagegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissagegp.Location = New System.Drawing.Point(583, 143)
        Me.totlissagegp.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissagegp.MaxLength = 0
        Me.totlissagegp.Name = "totlissagegp"
        Me.totlissagegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissagegp.Size = New System.Drawing.Size(84, 22)
        Me.totlissagegp.TabIndex = 130
        Me.totlissagegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totlissagef
        '
        Me.totlissagef.AcceptsReturn = True
        Me.totlissagef.BackColor = System.Drawing.SystemColors.Window
        Me.totlissagef.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissagef.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissagef.Location = New System.Drawing.Point(492, 142)
        Me.totlissagef.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissagef.MaxLength = 0
        Me.totlissagef.Name = "totlissagef"
        Me.totlissagef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissagef.Size = New System.Drawing.Size(84, 22)
        Me.totlissagef.TabIndex = 129
        Me.totlissagef.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totlissageg
        '
        Me.totlissageg.AcceptsReturn = True
        Me.totlissageg.BackColor = System.Drawing.SystemColors.Window
        Me.totlissageg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totlissageg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totlissageg.Location = New System.Drawing.Point(673, 143)
        Me.totlissageg.Margin = New System.Windows.Forms.Padding(4)
        Me.totlissageg.MaxLength = 0
        Me.totlissageg.Name = "totlissageg"
        Me.totlissageg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totlissageg.Size = New System.Drawing.Size(84, 22)
        Me.totlissageg.TabIndex = 128
        Me.totlissageg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBORE
        '
        Me.totBORE.AcceptsReturn = True
        Me.totBORE.BackColor = System.Drawing.SystemColors.Window
        Me.totBORE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBORE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBORE.Location = New System.Drawing.Point(479, 282)
        Me.totBORE.Margin = New System.Windows.Forms.Padding(4)
        Me.totBORE.MaxLength = 0
        Me.totBORE.Name = "totBORE"
        Me.totBORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBORE.Size = New System.Drawing.Size(88, 22)
        Me.totBORE.TabIndex = 126
        Me.totBORE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCORE
        '
        Me.totCORE.AcceptsReturn = True
        Me.totCORE.BackColor = System.Drawing.SystemColors.Window
        Me.totCORE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCORE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCORE.Location = New System.Drawing.Point(479, 306)
        Me.totCORE.Margin = New System.Windows.Forms.Padding(4)
        Me.totCORE.MaxLength = 0
        Me.totCORE.Name = "totCORE"
        Me.totCORE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCORE.Size = New System.Drawing.Size(88, 22)
        Me.totCORE.TabIndex = 125
        Me.totCORE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totbbh
        '
        Me.totbbh.AcceptsReturn = True
        Me.totbbh.BackColor = System.Drawing.SystemColors.Window
        Me.totbbh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbbh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbbh.Location = New System.Drawing.Point(765, 94)
        Me.totbbh.Margin = New System.Windows.Forms.Padding(4)
        Me.totbbh.MaxLength = 0
        Me.totbbh.Name = "totbbh"
        Me.totbbh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbbh.Size = New System.Drawing.Size(84, 22)
        Me.totbbh.TabIndex = 123
        Me.totbbh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcbh
        '
        Me.totcbh.AcceptsReturn = True
        Me.totcbh.BackColor = System.Drawing.SystemColors.Window
        Me.totcbh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcbh.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcbh.Location = New System.Drawing.Point(765, 118)
        Me.totcbh.Margin = New System.Windows.Forms.Padding(4)
        Me.totcbh.MaxLength = 0
        Me.totcbh.Name = "totcbh"
        Me.totcbh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcbh.Size = New System.Drawing.Size(84, 22)
        Me.totcbh.TabIndex = 122
        Me.totcbh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totbbg
        '
        Me.totbbg.AcceptsReturn = True
        Me.totbbg.BackColor = System.Drawing.SystemColors.Window
        Me.totbbg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbbg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbbg.Location = New System.Drawing.Point(673, 94)
        Me.totbbg.Margin = New System.Windows.Forms.Padding(4)
        Me.totbbg.MaxLength = 0
        Me.totbbg.Name = "totbbg"
        Me.totbbg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbbg.Size = New System.Drawing.Size(84, 22)
        Me.totbbg.TabIndex = 119
        Me.totbbg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcbg
        '
        Me.totcbg.AcceptsReturn = True
        Me.totcbg.BackColor = System.Drawing.SystemColors.Window
        Me.totcbg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcbg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcbg.Location = New System.Drawing.Point(673, 118)
        Me.totcbg.Margin = New System.Windows.Forms.Padding(4)
        Me.totcbg.MaxLength = 0
        Me.totcbg.Name = "totcbg"
        Me.totcbg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcbg.Size = New System.Drawing.Size(84, 22)
        Me.totcbg.TabIndex = 118
        Me.totcbg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totbng
        '
        Me.totbng.AcceptsReturn = True
        Me.totbng.BackColor = System.Drawing.SystemColors.Window
        Me.totbng.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbng.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbng.Location = New System.Drawing.Point(673, 176)
        Me.totbng.Margin = New System.Windows.Forms.Padding(4)
        Me.totbng.MaxLength = 0
        Me.totbng.Name = "totbng"
        Me.totbng.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbng.Size = New System.Drawing.Size(84, 22)
        Me.totbng.TabIndex = 117
        Me.totbng.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcng
        '
        Me.totcng.AcceptsReturn = True
        Me.totcng.BackColor = System.Drawing.SystemColors.Window
        Me.totcng.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcng.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcng.Location = New System.Drawing.Point(673, 201)
        Me.totcng.Margin = New System.Windows.Forms.Padding(4)
        Me.totcng.MaximumSize = New System.Drawing.Size(110, 20)
        Me.totcng.MaxLength = 0
        Me.totcng.Name = "totcng"
        Me.totcng.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcng.Size = New System.Drawing.Size(84, 22)
        Me.totcng.TabIndex = 116
        Me.totcng.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcoteomi
        '
        Me.totcoteomi.AcceptsReturn = True
        Me.totcoteomi.BackColor = System.Drawing.SystemColors.Window
        Me.totcoteomi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcoteomi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcoteomi.Location = New System.Drawing.Point(141, 342)
        Me.totcoteomi.Margin = New System.Windows.Forms.Padding(4)
        Me.totcoteomi.MaximumSize = New System.Drawing.Size(112, 24)
        Me.totcoteomi.MaxLength = 0
        Me.totcoteomi.Name = "totcoteomi"
        Me.totcoteomi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcoteomi.Size = New System.Drawing.Size(112, 22)
        Me.totcoteomi.TabIndex = 114
        Me.totcoteomi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'toptaxteomi
        '
        Me.toptaxteomi.AcceptsReturn = True
        Me.toptaxteomi.BackColor = System.Drawing.SystemColors.Window
        Me.toptaxteomi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.toptaxteomi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.toptaxteomi.Location = New System.Drawing.Point(960, 482)
        Me.toptaxteomi.Margin = New System.Windows.Forms.Padding(4)
        Me.toptaxteomi.MaxLength = 0
        Me.toptaxteomi.Name = "toptaxteomi"
        Me.toptaxteomi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.toptaxteomi.Size = New System.Drawing.Size(96, 22)
        Me.toptaxteomi.TabIndex = 110
        Me.toptaxteomi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totbntatfpnb
        '
        Me.totbntatfpnb.AcceptsReturn = True
        Me.totbntatfpnb.BackColor = System.Drawing.SystemColors.Window
        Me.totbntatfpnb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbntatfpnb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbntatfpnb.Location = New System.Drawing.Point(573, 282)
        Me.totbntatfpnb.Margin = New System.Windows.Forms.Padding(4)
        Me.totbntatfpnb.MaxLength = 0
        Me.totbntatfpnb.Name = "totbntatfpnb"
        Me.totbntatfpnb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbntatfpnb.Size = New System.Drawing.Size(87, 22)
        Me.totbntatfpnb.TabIndex = 109
        Me.totbntatfpnb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcntatfpnb
        '
        Me.totcntatfpnb.AcceptsReturn = True
        Me.totcntatfpnb.BackColor = System.Drawing.SystemColors.Window
        Me.totcntatfpnb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcntatfpnb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcntatfpnb.Location = New System.Drawing.Point(573, 306)
        Me.totcntatfpnb.Margin = New System.Windows.Forms.Padding(4)
        Me.totcntatfpnb.MaxLength = 0
        Me.totcntatfpnb.Name = "totcntatfpnb"
        Me.totcntatfpnb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcntatfpnb.Size = New System.Drawing.Size(87, 22)
        Me.totcntatfpnb.TabIndex = 108
        Me.totcntatfpnb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmd_UNBati
        '
        Me.cmd_UNBati.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.cmd_UNBati.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_UNBati.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_UNBati.Location = New System.Drawing.Point(917, 512)
        Me.cmd_UNBati.Margin = New System.Windows.Forms.Padding(4)
        Me.cmd_UNBati.Name = "cmd_UNBati"
        Me.cmd_UNBati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_UNBati.Size = New System.Drawing.Size(100, 110)
        Me.cmd_UNBati.TabIndex = 89
        Me.cmd_UNBati.Text = "Afficher bases UN"
        Me.cmd_UNBati.UseVisualStyleBackColor = False
        Me.cmd_UNBati.Visible = False
        '
        'totcotisun
        '
        Me.totcotisun.AcceptsReturn = True
        Me.totcotisun.BackColor = System.Drawing.SystemColors.Window
        Me.totcotisun.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcotisun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcotisun.Location = New System.Drawing.Point(905, 625)
        Me.totcotisun.Margin = New System.Windows.Forms.Padding(4)
        Me.totcotisun.MaxLength = 0
        Me.totcotisun.Name = "totcotisun"
        Me.totcotisun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcotisun.Size = New System.Drawing.Size(112, 22)
        Me.totcotisun.TabIndex = 87
        Me.totcotisun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totcotisun.Visible = False
        '
        'totBBF
        '
        Me.totBBF.AcceptsReturn = True
        Me.totBBF.BackColor = System.Drawing.SystemColors.Window
        Me.totBBF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBBF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBBF.Location = New System.Drawing.Point(492, 94)
        Me.totBBF.Margin = New System.Windows.Forms.Padding(4)
        Me.totBBF.MaxLength = 0
        Me.totBBF.Name = "totBBF"
        Me.totBBF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBBF.Size = New System.Drawing.Size(84, 22)
        Me.totBBF.TabIndex = 86
        Me.totBBF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCBF
        '
        Me.totCBF.AcceptsReturn = True
        Me.totCBF.BackColor = System.Drawing.SystemColors.Window
        Me.totCBF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCBF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCBF.Location = New System.Drawing.Point(492, 118)
        Me.totCBF.Margin = New System.Windows.Forms.Padding(4)
        Me.totCBF.MaxLength = 0
        Me.totCBF.Name = "totCBF"
        Me.totCBF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCBF.Size = New System.Drawing.Size(84, 22)
        Me.totCBF.TabIndex = 85
        Me.totCBF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBNF
        '
        Me.totBNF.AcceptsReturn = True
        Me.totBNF.BackColor = System.Drawing.SystemColors.Window
        Me.totBNF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBNF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBNF.Location = New System.Drawing.Point(492, 176)
        Me.totBNF.Margin = New System.Windows.Forms.Padding(4)
        Me.totBNF.MaxLength = 0
        Me.totBNF.Name = "totBNF"
        Me.totBNF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBNF.Size = New System.Drawing.Size(84, 22)
        Me.totBNF.TabIndex = 84
        Me.totBNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCNF
        '
        Me.totCNF.AcceptsReturn = True
        Me.totCNF.BackColor = System.Drawing.SystemColors.Window
        Me.totCNF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCNF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCNF.Location = New System.Drawing.Point(492, 201)
        Me.totCNF.Margin = New System.Windows.Forms.Padding(4)
        Me.totCNF.MaximumSize = New System.Drawing.Size(110, 20)
        Me.totCNF.MaxLength = 0
        Me.totCNF.Name = "totCNF"
        Me.totCNF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCNF.Size = New System.Drawing.Size(84, 22)
        Me.totCNF.TabIndex = 83
        Me.totCNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccpper
        '
        Me.ccpper.AcceptsReturn = True
        Me.ccpper.BackColor = System.Drawing.SystemColors.Window
        Me.ccpper.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccpper.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccpper.Location = New System.Drawing.Point(783, 32)
        Me.ccpper.Margin = New System.Windows.Forms.Padding(4)
        Me.ccpper.MaxLength = 0
        Me.ccpper.Name = "ccpper"
        Me.ccpper.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccpper.Size = New System.Drawing.Size(35, 22)
        Me.ccpper.TabIndex = 80
        Me.ccpper.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totDFCAAA
        '
        Me.totDFCAAA.AcceptsReturn = True
        Me.totDFCAAA.BackColor = System.Drawing.SystemColors.Window
        Me.totDFCAAA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totDFCAAA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totDFCAAA.Location = New System.Drawing.Point(784, 246)
        Me.totDFCAAA.Margin = New System.Windows.Forms.Padding(4)
        Me.totDFCAAA.MaxLength = 0
        Me.totDFCAAA.Name = "totDFCAAA"
        Me.totDFCAAA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totDFCAAA.Size = New System.Drawing.Size(64, 22)
        Me.totDFCAAA.TabIndex = 75
        Me.totDFCAAA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCNCAAA
        '
        Me.totCNCAAA.AcceptsReturn = True
        Me.totCNCAAA.BackColor = System.Drawing.SystemColors.Window
        Me.totCNCAAA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCNCAAA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCNCAAA.Location = New System.Drawing.Point(760, 306)
        Me.totCNCAAA.Margin = New System.Windows.Forms.Padding(4)
        Me.totCNCAAA.MaxLength = 0
        Me.totCNCAAA.Name = "totCNCAAA"
        Me.totCNCAAA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCNCAAA.Size = New System.Drawing.Size(88, 22)
        Me.totCNCAAA.TabIndex = 73
        Me.totCNCAAA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCNCA
        '
        Me.totCNCA.AcceptsReturn = True
        Me.totCNCA.BackColor = System.Drawing.SystemColors.Window
        Me.totCNCA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCNCA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCNCA.Location = New System.Drawing.Point(663, 306)
        Me.totCNCA.Margin = New System.Windows.Forms.Padding(4)
        Me.totCNCA.MaxLength = 0
        Me.totCNCA.Name = "totCNCA"
        Me.totCNCA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCNCA.Size = New System.Drawing.Size(87, 22)
        Me.totCNCA.TabIndex = 72
        Me.totCNCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBNCAAA
        '
        Me.totBNCAAA.AcceptsReturn = True
        Me.totBNCAAA.BackColor = System.Drawing.SystemColors.Window
        Me.totBNCAAA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBNCAAA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBNCAAA.Location = New System.Drawing.Point(760, 282)
        Me.totBNCAAA.Margin = New System.Windows.Forms.Padding(4)
        Me.totBNCAAA.MaxLength = 0
        Me.totBNCAAA.Name = "totBNCAAA"
        Me.totBNCAAA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBNCAAA.Size = New System.Drawing.Size(88, 22)
        Me.totBNCAAA.TabIndex = 57
        Me.totBNCAAA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBNCA
        '
        Me.totBNCA.AcceptsReturn = True
        Me.totBNCA.BackColor = System.Drawing.SystemColors.Window
        Me.totBNCA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBNCA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBNCA.Location = New System.Drawing.Point(663, 282)
        Me.totBNCA.Margin = New System.Windows.Forms.Padding(4)
        Me.totBNCA.MaxLength = 0
        Me.totBNCA.Name = "totBNCA"
        Me.totBNCA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBNCA.Size = New System.Drawing.Size(87, 22)
        Me.totBNCA.TabIndex = 56
        Me.totBNCA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCORD
        '
        Me.totCORD.AcceptsReturn = True
        Me.totCORD.BackColor = System.Drawing.SystemColors.Window
        Me.totCORD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCORD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCORD.Location = New System.Drawing.Point(385, 306)
        Me.totCORD.Margin = New System.Windows.Forms.Padding(4)
        Me.totCORD.MaxLength = 0
        Me.totCORD.Name = "totCORD"
        Me.totCORD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCORD.Size = New System.Drawing.Size(88, 22)
        Me.totCORD.TabIndex = 55
        Me.totCORD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBORD
        '
        Me.totBORD.AcceptsReturn = True
        Me.totBORD.BackColor = System.Drawing.SystemColors.Window
        Me.totBORD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBORD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBORD.Location = New System.Drawing.Point(385, 282)
        Me.totBORD.Margin = New System.Windows.Forms.Padding(4)
        Me.totBORD.MaxLength = 0
        Me.totBORD.Name = "totBORD"
        Me.totBORD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBORD.Size = New System.Drawing.Size(88, 22)
        Me.totBORD.TabIndex = 54
        Me.totBORD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCORC
        '
        Me.totCORC.AcceptsReturn = True
        Me.totCORC.BackColor = System.Drawing.SystemColors.Window
        Me.totCORC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCORC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCORC.Location = New System.Drawing.Point(289, 306)
        Me.totCORC.Margin = New System.Windows.Forms.Padding(4)
        Me.totCORC.MaxLength = 0
        Me.totCORC.Name = "totCORC"
        Me.totCORC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCORC.Size = New System.Drawing.Size(88, 22)
        Me.totCORC.TabIndex = 53
        Me.totCORC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBORC
        '
        Me.totBORC.AcceptsReturn = True
        Me.totBORC.BackColor = System.Drawing.SystemColors.Window
        Me.totBORC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBORC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBORC.Location = New System.Drawing.Point(289, 282)
        Me.totBORC.Margin = New System.Windows.Forms.Padding(4)
        Me.totBORC.MaxLength = 0
        Me.totBORC.Name = "totBORC"
        Me.totBORC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBORC.Size = New System.Drawing.Size(88, 22)
        Me.totBORC.TabIndex = 52
        Me.totBORC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCORB
        '
        Me.totCORB.AcceptsReturn = True
        Me.totCORB.BackColor = System.Drawing.SystemColors.Window
        Me.totCORB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCORB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCORB.Location = New System.Drawing.Point(196, 306)
        Me.totCORB.Margin = New System.Windows.Forms.Padding(4)
        Me.totCORB.MaxLength = 0
        Me.totCORB.Name = "totCORB"
        Me.totCORB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCORB.Size = New System.Drawing.Size(88, 22)
        Me.totCORB.TabIndex = 51
        Me.totCORB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBORB
        '
        Me.totBORB.AcceptsReturn = True
        Me.totBORB.BackColor = System.Drawing.SystemColors.Window
        Me.totBORB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBORB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBORB.Location = New System.Drawing.Point(196, 282)
        Me.totBORB.Margin = New System.Windows.Forms.Padding(4)
        Me.totBORB.MaxLength = 0
        Me.totBORB.Name = "totBORB"
        Me.totBORB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBORB.Size = New System.Drawing.Size(88, 22)
        Me.totBORB.TabIndex = 50
        Me.totBORB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCOP
        '
        Me.totCOP.AcceptsReturn = True
        Me.totCOP.BackColor = System.Drawing.SystemColors.Window
        Me.totCOP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCOP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCOP.Location = New System.Drawing.Point(5, 306)
        Me.totCOP.Margin = New System.Windows.Forms.Padding(4)
        Me.totCOP.MaxLength = 0
        Me.totCOP.Name = "totCOP"
        Me.totCOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCOP.Size = New System.Drawing.Size(88, 22)
        Me.totCOP.TabIndex = 49
        Me.totCOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBOP
        '
        Me.totBOP.AcceptsReturn = True
        Me.totBOP.BackColor = System.Drawing.SystemColors.Window
        Me.totBOP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBOP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBOP.Location = New System.Drawing.Point(5, 282)
        Me.totBOP.Margin = New System.Windows.Forms.Padding(4)
        Me.totBOP.MaxLength = 0
        Me.totBOP.Name = "totBOP"
        Me.totBOP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBOP.Size = New System.Drawing.Size(88, 22)
        Me.totBOP.TabIndex = 48
        Me.totBOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCORA
        '
        Me.totCORA.AcceptsReturn = True
        Me.totCORA.BackColor = System.Drawing.SystemColors.Window
        Me.totCORA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCORA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCORA.Location = New System.Drawing.Point(100, 306)
        Me.totCORA.Margin = New System.Windows.Forms.Padding(4)
        Me.totCORA.MaxLength = 0
        Me.totCORA.Name = "totCORA"
        Me.totCORA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCORA.Size = New System.Drawing.Size(88, 22)
        Me.totCORA.TabIndex = 47
        Me.totCORA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBORA
        '
        Me.totBORA.AcceptsReturn = True
        Me.totBORA.BackColor = System.Drawing.SystemColors.Window
        Me.totBORA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBORA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBORA.Location = New System.Drawing.Point(100, 282)
        Me.totBORA.Margin = New System.Windows.Forms.Padding(4)
        Me.totBORA.MaxLength = 0
        Me.totBORA.Name = "totBORA"
        Me.totBORA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBORA.Size = New System.Drawing.Size(88, 22)
        Me.totBORA.TabIndex = 46
        Me.totBORA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcntsegp
        '
        Me.totcntsegp.AcceptsReturn = True
        Me.totcntsegp.BackColor = System.Drawing.SystemColors.Window
        Me.totcntsegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcntsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcntsegp.Location = New System.Drawing.Point(583, 201)
        Me.totcntsegp.Margin = New System.Windows.Forms.Padding(4)
        Me.totcntsegp.MaximumSize = New System.Drawing.Size(110, 20)
        Me.totcntsegp.MaxLength = 0
        Me.totcntsegp.Name = "totcntsegp"
        Me.totcntsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcntsegp.Size = New System.Drawing.Size(84, 22)
        Me.totcntsegp.TabIndex = 45
        Me.totcntsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totnbtsegp
        '
        Me.totnbtsegp.AcceptsReturn = True
        Me.totnbtsegp.BackColor = System.Drawing.SystemColors.Window
        Me.totnbtsegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totnbtsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totnbtsegp.Location = New System.Drawing.Point(583, 176)
        Me.totnbtsegp.Margin = New System.Windows.Forms.Padding(4)
        Me.totnbtsegp.MaxLength = 0
        Me.totnbtsegp.Name = "totnbtsegp"
        Me.totnbtsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totnbtsegp.Size = New System.Drawing.Size(84, 22)
        Me.totnbtsegp.TabIndex = 44
        Me.totnbtsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCNE
        '
        Me.totCNE.AcceptsReturn = True
        Me.totCNE.BackColor = System.Drawing.SystemColors.Window
        Me.totCNE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCNE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCNE.Location = New System.Drawing.Point(909, 751)
        Me.totCNE.Margin = New System.Windows.Forms.Padding(4)
        Me.totCNE.MaxLength = 0
        Me.totCNE.Name = "totCNE"
        Me.totCNE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCNE.Size = New System.Drawing.Size(96, 22)
        Me.totCNE.TabIndex = 43
        Me.totCNE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totCNE.Visible = False
        '
        'totBNE
        '
        Me.totBNE.AcceptsReturn = True
        Me.totBNE.BackColor = System.Drawing.SystemColors.Window
        Me.totBNE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBNE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBNE.Location = New System.Drawing.Point(909, 726)
        Me.totBNE.Margin = New System.Windows.Forms.Padding(4)
        Me.totBNE.MaxLength = 0
        Me.totBNE.Name = "totBNE"
        Me.totBNE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBNE.Size = New System.Drawing.Size(96, 22)
        Me.totBNE.TabIndex = 42
        Me.totBNE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totBNE.Visible = False
        '
        'totCND
        '
        Me.totCND.AcceptsReturn = True
        Me.totCND.BackColor = System.Drawing.SystemColors.Window
        Me.totCND.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCND.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCND.Location = New System.Drawing.Point(871, 240)
        Me.totCND.Margin = New System.Windows.Forms.Padding(4)
        Me.totCND.MaxLength = 0
        Me.totCND.Name = "totCND"
        Me.totCND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCND.Size = New System.Drawing.Size(88, 22)
        Me.totCND.TabIndex = 41
        Me.totCND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totCND.Visible = False
        '
        'totBND
        '
        Me.totBND.AcceptsReturn = True
        Me.totBND.BackColor = System.Drawing.SystemColors.Window
        Me.totBND.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBND.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBND.Location = New System.Drawing.Point(871, 215)
        Me.totBND.Margin = New System.Windows.Forms.Padding(4)
        Me.totBND.MaxLength = 0
        Me.totBND.Name = "totBND"
        Me.totBND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBND.Size = New System.Drawing.Size(88, 22)
        Me.totBND.TabIndex = 40
        Me.totBND.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totBND.Visible = False
        '
        'totCNI
        '
        Me.totCNI.AcceptsReturn = True
        Me.totCNI.BackColor = System.Drawing.SystemColors.Window
        Me.totCNI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCNI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCNI.Location = New System.Drawing.Point(312, 201)
        Me.totCNI.Margin = New System.Windows.Forms.Padding(4)
        Me.totCNI.MaximumSize = New System.Drawing.Size(110, 20)
        Me.totCNI.MaxLength = 0
        Me.totCNI.Name = "totCNI"
        Me.totCNI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCNI.Size = New System.Drawing.Size(84, 22)
        Me.totCNI.TabIndex = 39
        Me.totCNI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBNI
        '
        Me.totBNI.AcceptsReturn = True
        Me.totBNI.BackColor = System.Drawing.SystemColors.Window
        Me.totBNI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBNI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBNI.Location = New System.Drawing.Point(312, 176)
        Me.totBNI.Margin = New System.Windows.Forms.Padding(4)
        Me.totBNI.MaxLength = 0
        Me.totBNI.Name = "totBNI"
        Me.totBNI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBNI.Size = New System.Drawing.Size(84, 22)
        Me.totBNI.TabIndex = 38
        Me.totBNI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCNS
        '
        Me.totCNS.AcceptsReturn = True
        Me.totCNS.BackColor = System.Drawing.SystemColors.Window
        Me.totCNS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCNS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCNS.Location = New System.Drawing.Point(221, 201)
        Me.totCNS.Margin = New System.Windows.Forms.Padding(4)
        Me.totCNS.MaximumSize = New System.Drawing.Size(110, 20)
        Me.totCNS.MaxLength = 0
        Me.totCNS.Name = "totCNS"
        Me.totCNS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCNS.Size = New System.Drawing.Size(84, 22)
        Me.totCNS.TabIndex = 37
        Me.totCNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBNS
        '
        Me.totBNS.AcceptsReturn = True
        Me.totBNS.BackColor = System.Drawing.SystemColors.Window
        Me.totBNS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBNS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBNS.Location = New System.Drawing.Point(221, 176)
        Me.totBNS.Margin = New System.Windows.Forms.Padding(4)
        Me.totBNS.MaxLength = 0
        Me.totBNS.Name = "totBNS"
        Me.totBNS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBNS.Size = New System.Drawing.Size(84, 22)
        Me.totBNS.TabIndex = 36
        Me.totBNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCNC
        '
        Me.totCNC.AcceptsReturn = True
        Me.totCNC.BackColor = System.Drawing.SystemColors.Window
        Me.totCNC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCNC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCNC.Location = New System.Drawing.Point(129, 201)
        Me.totCNC.Margin = New System.Windows.Forms.Padding(4)
        Me.totCNC.MaximumSize = New System.Drawing.Size(170, 20)
        Me.totCNC.MaxLength = 0
        Me.totCNC.Name = "totCNC"
        Me.totCNC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCNC.Size = New System.Drawing.Size(84, 22)
        Me.totCNC.TabIndex = 35
        Me.totCNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBNC
        '
        Me.totBNC.AcceptsReturn = True
        Me.totBNC.BackColor = System.Drawing.SystemColors.Window
        Me.totBNC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBNC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBNC.Location = New System.Drawing.Point(129, 176)
        Me.totBNC.Margin = New System.Windows.Forms.Padding(4)
        Me.totBNC.MaxLength = 0
        Me.totBNC.Name = "totBNC"
        Me.totBNC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBNC.Size = New System.Drawing.Size(84, 22)
        Me.totBNC.TabIndex = 34
        Me.totBNC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totcbtsegp
        '
        Me.totcbtsegp.AcceptsReturn = True
        Me.totcbtsegp.BackColor = System.Drawing.SystemColors.Window
        Me.totcbtsegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcbtsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcbtsegp.Location = New System.Drawing.Point(583, 118)
        Me.totcbtsegp.Margin = New System.Windows.Forms.Padding(4)
        Me.totcbtsegp.MaxLength = 0
        Me.totcbtsegp.Name = "totcbtsegp"
        Me.totcbtsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcbtsegp.Size = New System.Drawing.Size(84, 22)
        Me.totcbtsegp.TabIndex = 33
        Me.totcbtsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totbbtsegp
        '
        Me.totbbtsegp.AcceptsReturn = True
        Me.totbbtsegp.BackColor = System.Drawing.SystemColors.Window
        Me.totbbtsegp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbbtsegp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbbtsegp.Location = New System.Drawing.Point(583, 94)
        Me.totbbtsegp.Margin = New System.Windows.Forms.Padding(4)
        Me.totbbtsegp.MaxLength = 0
        Me.totbbtsegp.Name = "totbbtsegp"
        Me.totbbtsegp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbbtsegp.Size = New System.Drawing.Size(84, 22)
        Me.totbbtsegp.TabIndex = 32
        Me.totbbtsegp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCBE
        '
        Me.totCBE.AcceptsReturn = True
        Me.totCBE.BackColor = System.Drawing.SystemColors.Window
        Me.totCBE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCBE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCBE.Location = New System.Drawing.Point(909, 698)
        Me.totCBE.Margin = New System.Windows.Forms.Padding(4)
        Me.totCBE.MaxLength = 0
        Me.totCBE.Name = "totCBE"
        Me.totCBE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCBE.Size = New System.Drawing.Size(96, 22)
        Me.totCBE.TabIndex = 31
        Me.totCBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totCBE.Visible = False
        '
        'totBBE
        '
        Me.totBBE.AcceptsReturn = True
        Me.totBBE.BackColor = System.Drawing.SystemColors.Window
        Me.totBBE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBBE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBBE.Location = New System.Drawing.Point(909, 673)
        Me.totBBE.Margin = New System.Windows.Forms.Padding(4)
        Me.totBBE.MaxLength = 0
        Me.totBBE.Name = "totBBE"
        Me.totBBE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBBE.Size = New System.Drawing.Size(96, 22)
        Me.totBBE.TabIndex = 30
        Me.totBBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totBBE.Visible = False
        '
        'totCBD
        '
        Me.totCBD.AcceptsReturn = True
        Me.totCBD.BackColor = System.Drawing.SystemColors.Window
        Me.totCBD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCBD.Location = New System.Drawing.Point(871, 158)
        Me.totCBD.Margin = New System.Windows.Forms.Padding(4)
        Me.totCBD.MaxLength = 0
        Me.totCBD.Name = "totCBD"
        Me.totCBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCBD.Size = New System.Drawing.Size(88, 22)
        Me.totCBD.TabIndex = 29
        Me.totCBD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totCBD.Visible = False
        '
        'totBBD
        '
        Me.totBBD.AcceptsReturn = True
        Me.totBBD.BackColor = System.Drawing.SystemColors.Window
        Me.totBBD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBBD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBBD.Location = New System.Drawing.Point(871, 133)
        Me.totBBD.Margin = New System.Windows.Forms.Padding(4)
        Me.totBBD.MaxLength = 0
        Me.totBBD.Name = "totBBD"
        Me.totBBD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBBD.Size = New System.Drawing.Size(88, 22)
        Me.totBBD.TabIndex = 28
        Me.totBBD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totBBD.Visible = False
        '
        'totCBI
        '
        Me.totCBI.AcceptsReturn = True
        Me.totCBI.BackColor = System.Drawing.SystemColors.Window
        Me.totCBI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCBI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCBI.Location = New System.Drawing.Point(312, 118)
        Me.totCBI.Margin = New System.Windows.Forms.Padding(4)
        Me.totCBI.MaxLength = 0
        Me.totCBI.Name = "totCBI"
        Me.totCBI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCBI.Size = New System.Drawing.Size(84, 22)
        Me.totCBI.TabIndex = 27
        Me.totCBI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBBI
        '
        Me.totBBI.AcceptsReturn = True
        Me.totBBI.BackColor = System.Drawing.SystemColors.Window
        Me.totBBI.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBBI.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBBI.Location = New System.Drawing.Point(312, 94)
        Me.totBBI.Margin = New System.Windows.Forms.Padding(4)
        Me.totBBI.MaxLength = 0
        Me.totBBI.Name = "totBBI"
        Me.totBBI.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBBI.Size = New System.Drawing.Size(84, 22)
        Me.totBBI.TabIndex = 26
        Me.totBBI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCBS
        '
        Me.totCBS.AcceptsReturn = True
        Me.totCBS.BackColor = System.Drawing.SystemColors.Window
        Me.totCBS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCBS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCBS.Location = New System.Drawing.Point(221, 118)
        Me.totCBS.Margin = New System.Windows.Forms.Padding(4)
        Me.totCBS.MaxLength = 0
        Me.totCBS.Name = "totCBS"
        Me.totCBS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCBS.Size = New System.Drawing.Size(84, 22)
        Me.totCBS.TabIndex = 25
        Me.totCBS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBBS
        '
        Me.totBBS.AcceptsReturn = True
        Me.totBBS.BackColor = System.Drawing.SystemColors.Window
        Me.totBBS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBBS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBBS.Location = New System.Drawing.Point(221, 94)
        Me.totBBS.Margin = New System.Windows.Forms.Padding(4)
        Me.totBBS.MaxLength = 0
        Me.totBBS.Name = "totBBS"
        Me.totBBS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBBS.Size = New System.Drawing.Size(84, 22)
        Me.totBBS.TabIndex = 24
        Me.totBBS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totCBC
        '
        Me.totCBC.AcceptsReturn = True
        Me.totCBC.BackColor = System.Drawing.SystemColors.Window
        Me.totCBC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totCBC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totCBC.Location = New System.Drawing.Point(129, 118)
        Me.totCBC.Margin = New System.Windows.Forms.Padding(4)
        Me.totCBC.MaxLength = 0
        Me.totCBC.Name = "totCBC"
        Me.totCBC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totCBC.Size = New System.Drawing.Size(84, 22)
        Me.totCBC.TabIndex = 23
        Me.totCBC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totBBC
        '
        Me.totBBC.AcceptsReturn = True
        Me.totBBC.BackColor = System.Drawing.SystemColors.Window
        Me.totBBC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totBBC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totBBC.Location = New System.Drawing.Point(129, 94)
        Me.totBBC.Margin = New System.Windows.Forms.Padding(4)
        Me.totBBC.MaxLength = 0
        Me.totBBC.Name = "totBBC"
        Me.totBBC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totBBC.Size = New System.Drawing.Size(84, 22)
        Me.totBBC.TabIndex = 22
        Me.totBBC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ccocom
        '
        Me.ccocom.AcceptsReturn = True
        Me.ccocom.BackColor = System.Drawing.SystemColors.Window
        Me.ccocom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccocom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccocom.Location = New System.Drawing.Point(84, 32)
        Me.ccocom.Margin = New System.Windows.Forms.Padding(4)
        Me.ccocom.MaxLength = 0
        Me.ccocom.Name = "ccocom"
        Me.ccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccocom.Size = New System.Drawing.Size(68, 22)
        Me.ccocom.TabIndex = 2
        Me.ccocom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'libcom
        '
        Me.libcom.AcceptsReturn = True
        Me.libcom.BackColor = System.Drawing.SystemColors.Window
        Me.libcom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.libcom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.libcom.Location = New System.Drawing.Point(215, 32)
        Me.libcom.Margin = New System.Windows.Forms.Padding(4)
        Me.libcom.MaxLength = 0
        Me.libcom.Name = "libcom"
        Me.libcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.libcom.Size = New System.Drawing.Size(347, 22)
        Me.libcom.TabIndex = 1
        '
        'serierole
        '
        Me.serierole.AcceptsReturn = True
        Me.serierole.BackColor = System.Drawing.SystemColors.Window
        Me.serierole.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.serierole.ForeColor = System.Drawing.SystemColors.WindowText
        Me.serierole.Location = New System.Drawing.Point(676, 32)
        Me.serierole.Margin = New System.Windows.Forms.Padding(4)
        Me.serierole.MaxLength = 0
        Me.serierole.Name = "serierole"
        Me.serierole.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.serierole.Size = New System.Drawing.Size(33, 22)
        Me.serierole.TabIndex = 0
        Me.serierole.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'frmUN
        '
        Me.frmUN.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.frmUN.Controls.Add(Me.totbunc)
        Me.frmUN.Controls.Add(Me.totcunbc)
        Me.frmUN.Controls.Add(Me.totbunbs)
        Me.frmUN.Controls.Add(Me.totcunbs)
        Me.frmUN.Controls.Add(Me.totbunbi)
        Me.frmUN.Controls.Add(Me.totcunbi)
        Me.frmUN.Controls.Add(Me.totbunbd)
        Me.frmUN.Controls.Add(Me.totcunbd)
        Me.frmUN.Controls.Add(Me.totbunbr)
        Me.frmUN.Controls.Add(Me.totcunbr)
        Me.frmUN.Controls.Add(Me.totcunbf)
        Me.frmUN.Controls.Add(Me.totbunbf)
        Me.frmUN.Controls.Add(Me._Label1_39)
        Me.frmUN.Controls.Add(Me._Label1_38)
        Me.frmUN.Controls.Add(Me._Label1_73)
        Me.frmUN.Controls.Add(Me._Label1_40)
        Me.frmUN.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmUN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmUN.Location = New System.Drawing.Point(117, 660)
        Me.frmUN.Margin = New System.Windows.Forms.Padding(4)
        Me.frmUN.Name = "frmUN"
        Me.frmUN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmUN.Size = New System.Drawing.Size(747, 106)
        Me.frmUN.TabIndex = 90
        Me.frmUN.Text = "Frame1"
        Me.frmUN.Visible = False
        '
        'totbunc
        '
        Me.totbunc.AcceptsReturn = True
        Me.totbunc.BackColor = System.Drawing.SystemColors.Window
        Me.totbunc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbunc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbunc.Location = New System.Drawing.Point(139, 2)
        Me.totbunc.Margin = New System.Windows.Forms.Padding(4)
        Me.totbunc.MaxLength = 0
        Me.totbunc.Name = "totbunc"
        Me.totbunc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbunc.Size = New System.Drawing.Size(96, 22)
        Me.totbunc.TabIndex = 103
        Me.totbunc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totbunc.Visible = False
        '
        'totcunbc
        '
        Me.totcunbc.AcceptsReturn = True
        Me.totcunbc.BackColor = System.Drawing.SystemColors.Window
        Me.totcunbc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcunbc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcunbc.Location = New System.Drawing.Point(139, 27)
        Me.totcunbc.Margin = New System.Windows.Forms.Padding(4)
        Me.totcunbc.MaxLength = 0
        Me.totcunbc.Name = "totcunbc"
        Me.totcunbc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcunbc.Size = New System.Drawing.Size(96, 22)
        Me.totcunbc.TabIndex = 102
        Me.totcunbc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totcunbc.Visible = False
        '
        'totbunbs
        '
        Me.totbunbs.AcceptsReturn = True
        Me.totbunbs.BackColor = System.Drawing.SystemColors.Window
        Me.totbunbs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbunbs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbunbs.Location = New System.Drawing.Point(240, 2)
        Me.totbunbs.Margin = New System.Windows.Forms.Padding(4)
        Me.totbunbs.MaxLength = 0
        Me.totbunbs.Name = "totbunbs"
        Me.totbunbs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbunbs.Size = New System.Drawing.Size(96, 22)
        Me.totbunbs.TabIndex = 101
        Me.totbunbs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totbunbs.Visible = False
        '
        'totcunbs
        '
        Me.totcunbs.AcceptsReturn = True
        Me.totcunbs.BackColor = System.Drawing.SystemColors.Window
        Me.totcunbs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcunbs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcunbs.Location = New System.Drawing.Point(240, 27)
        Me.totcunbs.Margin = New System.Windows.Forms.Padding(4)
        Me.totcunbs.MaxLength = 0
        Me.totcunbs.Name = "totcunbs"
        Me.totcunbs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcunbs.Size = New System.Drawing.Size(96, 22)
        Me.totcunbs.TabIndex = 100
        Me.totcunbs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totcunbs.Visible = False
        '
        'totbunbi
        '
        Me.totbunbi.AcceptsReturn = True
        Me.totbunbi.BackColor = System.Drawing.SystemColors.Window
        Me.totbunbi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbunbi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbunbi.Location = New System.Drawing.Point(341, 2)
        Me.totbunbi.Margin = New System.Windows.Forms.Padding(4)
        Me.totbunbi.MaxLength = 0
        Me.totbunbi.Name = "totbunbi"
        Me.totbunbi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbunbi.Size = New System.Drawing.Size(96, 22)
        Me.totbunbi.TabIndex = 99
        Me.totbunbi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totbunbi.Visible = False
        '
        'totcunbi
        '
        Me.totcunbi.AcceptsReturn = True
        Me.totcunbi.BackColor = System.Drawing.SystemColors.Window
        Me.totcunbi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcunbi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcunbi.Location = New System.Drawing.Point(341, 27)
        Me.totcunbi.Margin = New System.Windows.Forms.Padding(4)
        Me.totcunbi.MaxLength = 0
        Me.totcunbi.Name = "totcunbi"
        Me.totcunbi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcunbi.Size = New System.Drawing.Size(96, 22)
        Me.totcunbi.TabIndex = 98
        Me.totcunbi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totcunbi.Visible = False
        '
        'totbunbd
        '
        Me.totbunbd.AcceptsReturn = True
        Me.totbunbd.BackColor = System.Drawing.SystemColors.Window
        Me.totbunbd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbunbd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbunbd.Location = New System.Drawing.Point(444, 2)
        Me.totbunbd.Margin = New System.Windows.Forms.Padding(4)
        Me.totbunbd.MaxLength = 0
        Me.totbunbd.Name = "totbunbd"
        Me.totbunbd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbunbd.Size = New System.Drawing.Size(96, 22)
        Me.totbunbd.TabIndex = 97
        Me.totbunbd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totbunbd.Visible = False
        '
        'totcunbd
        '
        Me.totcunbd.AcceptsReturn = True
        Me.totcunbd.BackColor = System.Drawing.SystemColors.Window
        Me.totcunbd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcunbd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcunbd.Location = New System.Drawing.Point(444, 27)
        Me.totcunbd.Margin = New System.Windows.Forms.Padding(4)
        Me.totcunbd.MaxLength = 0
        Me.totcunbd.Name = "totcunbd"
        Me.totcunbd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcunbd.Size = New System.Drawing.Size(96, 22)
        Me.totcunbd.TabIndex = 96
        Me.totcunbd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totcunbd.Visible = False
        '
        'totbunbr
        '
        Me.totbunbr.AcceptsReturn = True
        Me.totbunbr.BackColor = System.Drawing.SystemColors.Window
        Me.totbunbr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbunbr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbunbr.Location = New System.Drawing.Point(645, 2)
        Me.totbunbr.Margin = New System.Windows.Forms.Padding(4)
        Me.totbunbr.MaxLength = 0
        Me.totbunbr.Name = "totbunbr"
        Me.totbunbr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbunbr.Size = New System.Drawing.Size(96, 22)
        Me.totbunbr.TabIndex = 95
        Me.totbunbr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totbunbr.Visible = False
        '
        'totcunbr
        '
        Me.totcunbr.AcceptsReturn = True
        Me.totcunbr.BackColor = System.Drawing.SystemColors.Window
        Me.totcunbr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcunbr.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcunbr.Location = New System.Drawing.Point(645, 27)
        Me.totcunbr.Margin = New System.Windows.Forms.Padding(4)
        Me.totcunbr.MaxLength = 0
        Me.totcunbr.Name = "totcunbr"
        Me.totcunbr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcunbr.Size = New System.Drawing.Size(96, 22)
        Me.totcunbr.TabIndex = 94
        Me.totcunbr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totcunbr.Visible = False
        '
        'totcunbf
        '
        Me.totcunbf.AcceptsReturn = True
        Me.totcunbf.BackColor = System.Drawing.SystemColors.Window
        Me.totcunbf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totcunbf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totcunbf.Location = New System.Drawing.Point(544, 27)
        Me.totcunbf.Margin = New System.Windows.Forms.Padding(4)
        Me.totcunbf.MaxLength = 0
        Me.totcunbf.Name = "totcunbf"
        Me.totcunbf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totcunbf.Size = New System.Drawing.Size(96, 22)
        Me.totcunbf.TabIndex = 93
        Me.totcunbf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totcunbf.Visible = False
        '
        'totbunbf
        '
        Me.totbunbf.AcceptsReturn = True
        Me.totbunbf.BackColor = System.Drawing.SystemColors.Window
        Me.totbunbf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totbunbf.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totbunbf.Location = New System.Drawing.Point(544, 2)
        Me.totbunbf.Margin = New System.Windows.Forms.Padding(4)
        Me.totbunbf.MaxLength = 0
        Me.totbunbf.Name = "totbunbf"
        Me.totbunbf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totbunbf.Size = New System.Drawing.Size(96, 22)
        Me.totbunbf.TabIndex = 92
        Me.totbunbf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.totbunbf.Visible = False
        '
        '_Label1_39
        '
        Me._Label1_39.BackColor = System.Drawing.Color.Transparent
        Me._Label1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_39, CType(39, Short))
        Me._Label1_39.Location = New System.Drawing.Point(84, 6)
        Me._Label1_39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_39.Name = "_Label1_39"
        Me._Label1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_39.Size = New System.Drawing.Size(47, 16)
        Me._Label1_39.TabIndex = 105
        Me._Label1_39.Text = "Bases"
        Me._Label1_39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_39.Visible = False
        '
        '_Label1_38
        '
        Me._Label1_38.BackColor = System.Drawing.Color.Transparent
        Me._Label1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_38, CType(38, Short))
        Me._Label1_38.Location = New System.Drawing.Point(47, 30)
        Me._Label1_38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_38.Name = "_Label1_38"
        Me._Label1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_38.Size = New System.Drawing.Size(84, 16)
        Me._Label1_38.TabIndex = 104
        Me._Label1_38.Text = "Cotisations"
        Me._Label1_38.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label1_38.Visible = False
        '
        '_Label1_73
        '
        Me._Label1_73.BackColor = System.Drawing.Color.Transparent
        Me._Label1_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_73, CType(73, Short))
        Me._Label1_73.Location = New System.Drawing.Point(384, 374)
        Me._Label1_73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_73.Name = "_Label1_73"
        Me._Label1_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_73.Size = New System.Drawing.Size(305, 16)
        Me._Label1_73.TabIndex = 91
        Me._Label1_73.Text = "Total des crédits de taxe "
        '
        '_Label1_40
        '
        Me._Label1_40.BackColor = System.Drawing.Color.Transparent
        Me._Label1_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_40, CType(40, Short))
        Me._Label1_40.Location = New System.Drawing.Point(0, 0)
        Me._Label1_40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_40.Name = "_Label1_40"
        Me._Label1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_40.Size = New System.Drawing.Size(747, 54)
        Me._Label1_40.TabIndex = 106
        Me._Label1_40.Text = "Bâti UN"
        Me._Label1_40.Visible = False
        '
        'totDegECF
        '
        Me.totDegECF.AcceptsReturn = True
        Me.totDegECF.BackColor = System.Drawing.SystemColors.Window
        Me.totDegECF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totDegECF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totDegECF.Location = New System.Drawing.Point(259, 373)
        Me.totDegECF.Margin = New System.Windows.Forms.Padding(4)
        Me.totDegECF.MaxLength = 0
        Me.totDegECF.Name = "totDegECF"
        Me.totDegECF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totDegECF.Size = New System.Drawing.Size(112, 22)
        Me.totDegECF.TabIndex = 60
        Me.totDegECF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totDegJAET
        '
        Me.totDegJAET.AcceptsReturn = True
        Me.totDegJAET.BackColor = System.Drawing.SystemColors.Window
        Me.totDegJAET.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totDegJAET.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totDegJAET.Location = New System.Drawing.Point(259, 399)
        Me.totDegJAET.Margin = New System.Windows.Forms.Padding(4)
        Me.totDegJAET.MaxLength = 0
        Me.totDegJAET.Name = "totDegJAET"
        Me.totDegJAET.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totDegJAET.Size = New System.Drawing.Size(112, 22)
        Me.totDegJAET.TabIndex = 61
        Me.totDegJAET.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totDegJACL
        '
        Me.totDegJACL.AcceptsReturn = True
        Me.totDegJACL.BackColor = System.Drawing.SystemColors.Window
        Me.totDegJACL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totDegJACL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totDegJACL.Location = New System.Drawing.Point(259, 425)
        Me.totDegJACL.Margin = New System.Windows.Forms.Padding(4)
        Me.totDegJACL.MaxLength = 0
        Me.totDegJACL.Name = "totDegJACL"
        Me.totDegJACL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totDegJACL.Size = New System.Drawing.Size(112, 22)
        Me.totDegJACL.TabIndex = 62
        Me.totDegJACL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totNV
        '
        Me.totNV.AcceptsReturn = True
        Me.totNV.BackColor = System.Drawing.SystemColors.Window
        Me.totNV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totNV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totNV.Location = New System.Drawing.Point(259, 450)
        Me.totNV.Margin = New System.Windows.Forms.Padding(4)
        Me.totNV.MaximumSize = New System.Drawing.Size(170, 20)
        Me.totNV.MaxLength = 0
        Me.totNV.Name = "totNV"
        Me.totNV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totNV.Size = New System.Drawing.Size(110, 22)
        Me.totNV.TabIndex = 63
        Me.totNV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cotistotal
        '
        Me.cotistotal.AcceptsReturn = True
        Me.cotistotal.BackColor = System.Drawing.SystemColors.Window
        Me.cotistotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cotistotal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cotistotal.Location = New System.Drawing.Point(681, 373)
        Me.cotistotal.Margin = New System.Windows.Forms.Padding(4)
        Me.cotistotal.MaxLength = 0
        Me.cotistotal.Name = "cotistotal"
        Me.cotistotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cotistotal.Size = New System.Drawing.Size(112, 22)
        Me.cotistotal.TabIndex = 68
        Me.cotistotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totFrais
        '
        Me.totFrais.AcceptsReturn = True
        Me.totFrais.BackColor = System.Drawing.SystemColors.Window
        Me.totFrais.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totFrais.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totFrais.Location = New System.Drawing.Point(681, 425)
        Me.totFrais.Margin = New System.Windows.Forms.Padding(4)
        Me.totFrais.MaxLength = 0
        Me.totFrais.Name = "totFrais"
        Me.totFrais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totFrais.Size = New System.Drawing.Size(112, 22)
        Me.totFrais.TabIndex = 69
        Me.totFrais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totMER
        '
        Me.totMER.AcceptsReturn = True
        Me.totMER.BackColor = System.Drawing.SystemColors.Window
        Me.totMER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.totMER.ForeColor = System.Drawing.SystemColors.WindowText
        Me.totMER.Location = New System.Drawing.Point(681, 450)
        Me.totMER.Margin = New System.Windows.Forms.Padding(4)
        Me.totMER.MaximumSize = New System.Drawing.Size(170, 20)
        Me.totMER.MaxLength = 0
        Me.totMER.Name = "totMER"
        Me.totMER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.totMER.Size = New System.Drawing.Size(110, 22)
        Me.totMER.TabIndex = 70
        Me.totMER.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_15, CType(15, Short))
        Me._Label1_15.Location = New System.Drawing.Point(32, 571)
        Me._Label1_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(69, 16)
        Me._Label1_15.TabIndex = 144
        Me._Label1_15.Text = "Signes"
        Me._Label1_15.Visible = False
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_14, CType(14, Short))
        Me._Label1_14.Location = New System.Drawing.Point(32, 144)
        Me._Label1_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(95, 16)
        Me._Label1_14.TabIndex = 127
        Me._Label1_14.Text = "Dont lissage"
        Me._Label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_13, CType(13, Short))
        Me._Label1_13.Location = New System.Drawing.Point(475, 254)
        Me._Label1_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(95, 26)
        Me._Label1_13.TabIndex = 124
        Me._Label1_13.Text = "RE"
        Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_11, CType(11, Short))
        Me._Label1_11.Location = New System.Drawing.Point(672, 68)
        Me._Label1_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(91, 24)
        Me._Label1_11.TabIndex = 120
        Me._Label1_11.Text = "GEMAPI"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_44
        '
        Me._Label1_44.BackColor = System.Drawing.Color.Transparent
        Me._Label1_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_44, CType(44, Short))
        Me._Label1_44.Location = New System.Drawing.Point(1, 340)
        Me._Label1_44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_44.Name = "_Label1_44"
        Me._Label1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_44.Size = New System.Drawing.Size(853, 28)
        Me._Label1_44.TabIndex = 113
        Me._Label1_44.Text = "TEOMI"
        '
        '_Label1_33
        '
        Me._Label1_33.BackColor = System.Drawing.Color.Transparent
        Me._Label1_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_33, CType(33, Short))
        Me._Label1_33.Location = New System.Drawing.Point(380, 254)
        Me._Label1_33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_33.Name = "_Label1_33"
        Me._Label1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_33.Size = New System.Drawing.Size(95, 26)
        Me._Label1_33.TabIndex = 5
        Me._Label1_33.Text = "RD"
        Me._Label1_33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_30
        '
        Me._Label1_30.BackColor = System.Drawing.Color.Transparent
        Me._Label1_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_30, CType(30, Short))
        Me._Label1_30.Location = New System.Drawing.Point(1, 254)
        Me._Label1_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_30.Name = "_Label1_30"
        Me._Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_30.Size = New System.Drawing.Size(95, 26)
        Me._Label1_30.TabIndex = 115
        Me._Label1_30.Text = "P"
        Me._Label1_30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_28
        '
        Me._Label1_28.BackColor = System.Drawing.Color.Transparent
        Me._Label1_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_28, CType(28, Short))
        Me._Label1_28.Location = New System.Drawing.Point(96, 254)
        Me._Label1_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_28.Name = "_Label1_28"
        Me._Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_28.Size = New System.Drawing.Size(95, 26)
        Me._Label1_28.TabIndex = 8
        Me._Label1_28.Text = "RA "
        Me._Label1_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_31
        '
        Me._Label1_31.BackColor = System.Drawing.Color.Transparent
        Me._Label1_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_31, CType(31, Short))
        Me._Label1_31.Location = New System.Drawing.Point(191, 254)
        Me._Label1_31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_31.Name = "_Label1_31"
        Me._Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_31.Size = New System.Drawing.Size(95, 26)
        Me._Label1_31.TabIndex = 7
        Me._Label1_31.Text = "RB"
        Me._Label1_31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_32
        '
        Me._Label1_32.BackColor = System.Drawing.Color.Transparent
        Me._Label1_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_32, CType(32, Short))
        Me._Label1_32.Location = New System.Drawing.Point(285, 254)
        Me._Label1_32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_32.Name = "_Label1_32"
        Me._Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_32.Size = New System.Drawing.Size(95, 26)
        Me._Label1_32.TabIndex = 6
        Me._Label1_32.Text = "RC"
        Me._Label1_32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_toptaxteomi
        '
        Me.lbl_toptaxteomi.BackColor = System.Drawing.Color.Transparent
        Me.lbl_toptaxteomi.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_toptaxteomi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_toptaxteomi.Location = New System.Drawing.Point(267, 345)
        Me.lbl_toptaxteomi.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbl_toptaxteomi.Name = "lbl_toptaxteomi"
        Me.lbl_toptaxteomi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_toptaxteomi.Size = New System.Drawing.Size(316, 16)
        Me.lbl_toptaxteomi.TabIndex = 112
        Me.lbl_toptaxteomi.Text = "Délibération TEOMI"
        '
        '_Label1_42
        '
        Me._Label1_42.BackColor = System.Drawing.Color.Transparent
        Me._Label1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_42, CType(42, Short))
        Me._Label1_42.Location = New System.Drawing.Point(917, 453)
        Me._Label1_42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_42.Name = "_Label1_42"
        Me._Label1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_42.Size = New System.Drawing.Size(176, 16)
        Me._Label1_42.TabIndex = 111
        Me._Label1_42.Text = "Top taxation TEOMI"
        Me._Label1_42.Visible = False
        '
        '_Label1_35
        '
        Me._Label1_35.BackColor = System.Drawing.Color.Transparent
        Me._Label1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_35, CType(35, Short))
        Me._Label1_35.Location = New System.Drawing.Point(747, 630)
        Me._Label1_35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_35.Name = "_Label1_35"
        Me._Label1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_35.Size = New System.Drawing.Size(144, 16)
        Me._Label1_35.TabIndex = 88
        Me._Label1_35.Text = "Tot Cotisations UN"
        Me._Label1_35.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(739, 34)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(43, 16)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Très"
        '
        '_Label1_26
        '
        Me._Label1_26.BackColor = System.Drawing.Color.Transparent
        Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_26, CType(26, Short))
        Me._Label1_26.Location = New System.Drawing.Point(39, 204)
        Me._Label1_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_26.Name = "_Label1_26"
        Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_26.Size = New System.Drawing.Size(84, 16)
        Me._Label1_26.TabIndex = 79
        Me._Label1_26.Text = "Cotisations"
        Me._Label1_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_24
        '
        Me._Label1_24.BackColor = System.Drawing.Color.Transparent
        Me._Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_24, CType(24, Short))
        Me._Label1_24.Location = New System.Drawing.Point(76, 180)
        Me._Label1_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_24.Name = "_Label1_24"
        Me._Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_24.Size = New System.Drawing.Size(47, 16)
        Me._Label1_24.TabIndex = 78
        Me._Label1_24.Text = "Bases"
        Me._Label1_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.Transparent
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_21, CType(21, Short))
        Me._Label1_21.Location = New System.Drawing.Point(39, 121)
        Me._Label1_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(84, 16)
        Me._Label1_21.TabIndex = 77
        Me._Label1_21.Text = "Cotisations"
        Me._Label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_2, CType(2, Short))
        Me._Label1_2.Location = New System.Drawing.Point(76, 97)
        Me._Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(47, 16)
        Me._Label1_2.TabIndex = 76
        Me._Label1_2.Text = "Bases"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.Transparent
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_20, CType(20, Short))
        Me._Label1_20.Location = New System.Drawing.Point(753, 250)
        Me._Label1_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(41, 16)
        Me._Label1_20.TabIndex = 74
        Me._Label1_20.Text = "DF"
        '
        'lblTitre
        '
        Me.lblTitre.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTitre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitre.Location = New System.Drawing.Point(3, 0)
        Me.lblTitre.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitre.Size = New System.Drawing.Size(849, 23)
        Me.lblTitre.TabIndex = 21
        Me.lblTitre.Text = "Commune IFP Trésorerie"
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblccocom
        '
        Me.lblccocom.BackColor = System.Drawing.Color.Transparent
        Me.lblccocom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblccocom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblccocom.Location = New System.Drawing.Point(5, 34)
        Me.lblccocom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblccocom.Name = "lblccocom"
        Me.lblccocom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblccocom.Size = New System.Drawing.Size(73, 16)
        Me.lblccocom.TabIndex = 20
        Me.lblccocom.Text = "Commune"
        '
        'lbllibcom
        '
        Me.lbllibcom.BackColor = System.Drawing.Color.Transparent
        Me.lbllibcom.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllibcom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllibcom.Location = New System.Drawing.Point(159, 34)
        Me.lbllibcom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbllibcom.Name = "lbllibcom"
        Me.lbllibcom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllibcom.Size = New System.Drawing.Size(51, 16)
        Me.lbllibcom.TabIndex = 19
        Me.lbllibcom.Text = "Libellé"
        '
        'lblnumrol
        '
        Me.lblnumrol.BackColor = System.Drawing.Color.Transparent
        Me.lblnumrol.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblnumrol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblnumrol.Location = New System.Drawing.Point(597, 34)
        Me.lblnumrol.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblnumrol.Name = "lblnumrol"
        Me.lblnumrol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnumrol.Size = New System.Drawing.Size(87, 16)
        Me.lblnumrol.TabIndex = 18
        Me.lblnumrol.Text = "Code IFP"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_5, CType(5, Short))
        Me._Label1_5.Location = New System.Drawing.Point(128, 68)
        Me._Label1_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(91, 24)
        Me._Label1_5.TabIndex = 15
        Me._Label1_5.Text = "Commune"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_6, CType(6, Short))
        Me._Label1_6.Location = New System.Drawing.Point(219, 68)
        Me._Label1_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(91, 24)
        Me._Label1_6.TabIndex = 14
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
        Me._Label1_7.Location = New System.Drawing.Point(309, 68)
        Me._Label1_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(91, 24)
        Me._Label1_7.TabIndex = 13
        Me._Label1_7.Text = "Inter-Co"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_8, CType(8, Short))
        Me._Label1_8.Location = New System.Drawing.Point(869, 107)
        Me._Label1_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(91, 160)
        Me._Label1_8.TabIndex = 12
        Me._Label1_8.Text = "Départ"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label1_8.Visible = False
        '
        '_Label1_25
        '
        Me._Label1_25.BackColor = System.Drawing.Color.Transparent
        Me._Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_25, CType(25, Short))
        Me._Label1_25.Location = New System.Drawing.Point(444, 454)
        Me._Label1_25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_25.Name = "_Label1_25"
        Me._Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_25.Size = New System.Drawing.Size(69, 16)
        Me._Label1_25.TabIndex = 71
        Me._Label1_25.Text = "Tot MER"
        '
        '_Label1_23
        '
        Me._Label1_23.BackColor = System.Drawing.Color.Transparent
        Me._Label1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_23, CType(23, Short))
        Me._Label1_23.Location = New System.Drawing.Point(444, 431)
        Me._Label1_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_23.Name = "_Label1_23"
        Me._Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_23.Size = New System.Drawing.Size(68, 16)
        Me._Label1_23.TabIndex = 67
        Me._Label1_23.Text = "Tot Frais"
        '
        '_Label1_22
        '
        Me._Label1_22.BackColor = System.Drawing.Color.Transparent
        Me._Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_22, CType(22, Short))
        Me._Label1_22.Location = New System.Drawing.Point(444, 378)
        Me._Label1_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_22.Size = New System.Drawing.Size(168, 16)
        Me._Label1_22.TabIndex = 66
        Me._Label1_22.Text = "Tot Cotisations brutes"
        '
        '_Label1_19
        '
        Me._Label1_19.BackColor = System.Drawing.Color.Transparent
        Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_19, CType(19, Short))
        Me._Label1_19.Location = New System.Drawing.Point(13, 454)
        Me._Label1_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(56, 16)
        Me._Label1_19.TabIndex = 65
        Me._Label1_19.Text = "Tot NV"
        '
        '_Label1_18
        '
        Me._Label1_18.BackColor = System.Drawing.Color.Transparent
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_18, CType(18, Short))
        Me._Label1_18.Location = New System.Drawing.Point(13, 431)
        Me._Label1_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(112, 16)
        Me._Label1_18.TabIndex = 64
        Me._Label1_18.Text = "Tot Deg JA-CL"
        '
        '_Label1_17
        '
        Me._Label1_17.BackColor = System.Drawing.Color.Transparent
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_17, CType(17, Short))
        Me._Label1_17.Location = New System.Drawing.Point(13, 405)
        Me._Label1_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(123, 16)
        Me._Label1_17.TabIndex = 59
        Me._Label1_17.Text = "Tot Deg JA-Etat"
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_16, CType(16, Short))
        Me._Label1_16.Location = New System.Drawing.Point(13, 379)
        Me._Label1_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(91, 16)
        Me._Label1_16.TabIndex = 58
        Me._Label1_16.Text = "Tot Deg HP"
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.Transparent
        Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_1, CType(1, Short))
        Me._Label1_1.Location = New System.Drawing.Point(1, 226)
        Me._Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(569, 54)
        Me._Label1_1.TabIndex = 9
        Me._Label1_1.Text = "TEOM, dont lissage"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_4, CType(4, Short))
        Me._Label1_4.Location = New System.Drawing.Point(1, 174)
        Me._Label1_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(127, 55)
        Me._Label1_4.TabIndex = 16
        Me._Label1_4.Text = "Non bâti"
        '
        '_Label1_34
        '
        Me._Label1_34.BackColor = System.Drawing.Color.Transparent
        Me._Label1_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.SetIndex(Me._Label1_34, CType(34, Short))
        Me._Label1_34.Location = New System.Drawing.Point(661, 226)
        Me._Label1_34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._Label1_34.Name = "_Label1_34"
        Me._Label1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_34.Size = New System.Drawing.Size(91, 113)
        Me._Label1_34.TabIndex = 4
        Me._Label1_34.Text = "Chambre Agriculture"
        Me._Label1_34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(128, 91)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(91, 83)
        Me.Label3.TabIndex = 149
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(309, 91)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(91, 82)
        Me.Label4.TabIndex = 150
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(1, 68)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(127, 24)
        Me.Label6.TabIndex = 152
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(4, 97)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(47, 16)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "Bâti"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(491, 91)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(91, 82)
        Me.Label8.TabIndex = 154
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(303, -98)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(91, 54)
        Me.Label9.TabIndex = 155
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(128, 173)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(91, 55)
        Me.Label10.TabIndex = 156
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(219, 174)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(91, 55)
        Me.Label11.TabIndex = 157
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(309, 173)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(91, 55)
        Me.Label12.TabIndex = 158
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(672, 91)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(91, 82)
        Me.Label13.TabIndex = 159
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(491, 173)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(91, 55)
        Me.Label14.TabIndex = 160
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(581, 173)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(91, 55)
        Me.Label15.TabIndex = 161
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(763, 173)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(91, 55)
        Me.Label16.TabIndex = 162
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(1, 279)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(95, 62)
        Me.Label17.TabIndex = 163
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label5.Location = New System.Drawing.Point(191, 279)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(95, 60)
        Me.Label5.TabIndex = 164
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(380, 279)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(95, 60)
        Me.Label18.TabIndex = 165
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(762, 173)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(91, 26)
        Me.Label19.TabIndex = 166
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmCommuneAgregatTF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1084, 809)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.stotlissageg)
        Me.Controls.Add(Me.stotlissageh)
        Me.Controls.Add(Me.stotlissageom)
        Me.Controls.Add(Me.stotlissagegp)
        Me.Controls.Add(Me.stotlissagef)
        Me.Controls.Add(Me.Text14)
        Me.Controls.Add(Me.stotlissagec)
        Me.Controls.Add(Me.totlissageom)
        Me.Controls.Add(Me.stotlissages)
        Me.Controls.Add(Me.stotlissagei)
        Me.Controls.Add(Me.stotlissaged)
        Me.Controls.Add(Me.totlissageh)
        Me.Controls.Add(Me.totlissagec)
        Me.Controls.Add(Me.totlissages)
        Me.Controls.Add(Me.totlissagei)
        Me.Controls.Add(Me.totlissaged)
        Me.Controls.Add(Me.totlissagegp)
        Me.Controls.Add(Me.totlissagef)
        Me.Controls.Add(Me.totlissageg)
        Me.Controls.Add(Me.totBORE)
        Me.Controls.Add(Me.totCORE)
        Me.Controls.Add(Me.totbbh)
        Me.Controls.Add(Me.totcbh)
        Me.Controls.Add(Me.totbbg)
        Me.Controls.Add(Me.totcbg)
        Me.Controls.Add(Me.totbng)
        Me.Controls.Add(Me.totcng)
        Me.Controls.Add(Me.totcoteomi)
        Me.Controls.Add(Me.toptaxteomi)
        Me.Controls.Add(Me.totbntatfpnb)
        Me.Controls.Add(Me.totcntatfpnb)
        Me.Controls.Add(Me.cmd_UNBati)
        Me.Controls.Add(Me.totcotisun)
        Me.Controls.Add(Me.totBBF)
        Me.Controls.Add(Me.totCBF)
        Me.Controls.Add(Me.totBNF)
        Me.Controls.Add(Me.totCNF)
        Me.Controls.Add(Me.ccpper)
        Me.Controls.Add(Me.totDFCAAA)
        Me.Controls.Add(Me.totCNCAAA)
        Me.Controls.Add(Me.totCNCA)
        Me.Controls.Add(Me.totBNCAAA)
        Me.Controls.Add(Me.totBNCA)
        Me.Controls.Add(Me.totCORD)
        Me.Controls.Add(Me.totBORD)
        Me.Controls.Add(Me.totCORC)
        Me.Controls.Add(Me.totBORC)
        Me.Controls.Add(Me.totCORB)
        Me.Controls.Add(Me.totBORB)
        Me.Controls.Add(Me.totCOP)
        Me.Controls.Add(Me.totBOP)
        Me.Controls.Add(Me.totCORA)
        Me.Controls.Add(Me.totBORA)
        Me.Controls.Add(Me.totcntsegp)
        Me.Controls.Add(Me.totnbtsegp)
        Me.Controls.Add(Me.totCNE)
        Me.Controls.Add(Me.totBNE)
        Me.Controls.Add(Me.totCND)
        Me.Controls.Add(Me.totBND)
        Me.Controls.Add(Me.totCNI)
        Me.Controls.Add(Me.totBNI)
        Me.Controls.Add(Me.totCNS)
        Me.Controls.Add(Me.totBNS)
        Me.Controls.Add(Me.totCNC)
        Me.Controls.Add(Me.totBNC)
        Me.Controls.Add(Me.totcbtsegp)
        Me.Controls.Add(Me.totbbtsegp)
        Me.Controls.Add(Me.totCBE)
        Me.Controls.Add(Me.totBBE)
        Me.Controls.Add(Me.totCBD)
        Me.Controls.Add(Me.totBBD)
        Me.Controls.Add(Me.totCBI)
        Me.Controls.Add(Me.totBBI)
        Me.Controls.Add(Me.totCBS)
        Me.Controls.Add(Me.totBBS)
        Me.Controls.Add(Me.totCBC)
        Me.Controls.Add(Me.totBBC)
        Me.Controls.Add(Me.ccocom)
        Me.Controls.Add(Me.libcom)
        Me.Controls.Add(Me.serierole)
        Me.Controls.Add(Me.frmUN)
        Me.Controls.Add(Me.totDegECF)
        Me.Controls.Add(Me.totDegJAET)
        Me.Controls.Add(Me.totDegJACL)
        Me.Controls.Add(Me.totNV)
        Me.Controls.Add(Me.cotistotal)
        Me.Controls.Add(Me.totFrais)
        Me.Controls.Add(Me.totMER)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._Label1_14)
        Me.Controls.Add(Me._Label1_13)
        Me.Controls.Add(Me._Label1_11)
        Me.Controls.Add(Me._Label1_33)
        Me.Controls.Add(Me._Label1_30)
        Me.Controls.Add(Me._Label1_28)
        Me.Controls.Add(Me._Label1_31)
        Me.Controls.Add(Me._Label1_32)
        Me.Controls.Add(Me._Label1_42)
        Me.Controls.Add(Me._Label1_35)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._Label1_26)
        Me.Controls.Add(Me._Label1_24)
        Me.Controls.Add(Me._Label1_21)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_20)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.lblccocom)
        Me.Controls.Add(Me.lbllibcom)
        Me.Controls.Add(Me.lblnumrol)
        Me.Controls.Add(Me._Label1_6)
        Me.Controls.Add(Me._Label1_9)
        Me.Controls.Add(Me._Label1_10)
        Me.Controls.Add(Me._Label1_25)
        Me.Controls.Add(Me._Label1_23)
        Me.Controls.Add(Me._Label1_22)
        Me.Controls.Add(Me._Label1_19)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_12)
        Me.Controls.Add(Me._Label1_41)
        Me.Controls.Add(Me._Label1_34)
        Me.Controls.Add(Me._Label1_37)
        Me.Controls.Add(Me._Label1_44)
        Me.Controls.Add(Me.lbl_toptaxteomi)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label1_7)
        Me.Controls.Add(Me._Label1_8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCommuneAgregatTF"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Form1"
        Me.frmUN.ResumeLayout(False)
        Me.frmUN.PerformLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Surface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
